namespace AxNorneTec.Example {
    
    
    /// <summary>
    /// Plays the control's part and no more: one LeaveCell event goes through the multicaster,
    /// as the hosted control would send it, and the handler's answer comes back.
    /// </summary>
    internal static class Program {
        
        [System.STAThread]
        private static void Main() {
            AxfpSpread spread = new AxfpSpread();
            spread.LeaveCell += (sender, e) => {
                System.Console.WriteLine("LeaveCell from col {0}, row {1} to col {2}, row {3}", e.col, e.row, e.newCol, e.newRow);
                e.cancel = true;
            };
            bool cancel = false;
            new AxfpSpreadEventMulticaster(spread).LeaveCell(1, 2, 3, 4, ref cancel);
            System.Console.WriteLine("Cancel handed back to the control: {0}", cancel);
        }
    }
}
