/*
 * Declares the dispatch-only COM interface through which a spreadsheet-style grid control reports
 * its events, so that a managed class can implement it and be connected as the event sink. Each
 * call reaches the sink through IDispatch::Invoke by dispatch identifier. The DispId attribute,
 * not the method name or its order, therefore decides which method handles an event. Parameters
 * passed by ref carry answers back to the object raising the event, such as cancel flags, row
 * counts, tip text, drag effects and key codes. Many of these events also have a Script variant
 * whose writable arguments are VARIANTs instead of typed values.
 */
namespace NorneTec
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// _DSpreadEvents
    /// </summary>
    [ComImport]
    [Guid("41F841C4-AE16-11D5-8817-0050DA6EF5E5")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _DSpreadEvents {
        
        /// <summary>
        /// DispId 1 is the number the event source passes to Invoke to reach this method. Changing
        /// any DispId in this interface routes that event to a different method or leaves it
        /// unhandled, so every value must match the source's numbering. PreserveSig keeps each
        /// signature exactly as declared instead of rewriting it around an HRESULT return.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Advance(bool AdvanceNext);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BlockSelected(int BlockCol, int BlockRow, int BlockCol2, int BlockRow2);
        
        /// <summary>
        /// ButtonDown is declared as a short, not a bool, so a handler should test it numerically
        /// rather than treating it as a flag.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ButtonClicked(int Col, int Row, short ButtonDown);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Change(int Col, int Row);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Click(int Col, int Row);
        
        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ColWidthChange(int Col1, int Col2);
        
        /// <summary>
        /// Status is passed by reference. Whatever the handler stores there is what the source
        /// reads after the call returns. FunctionName arrives as a BSTR that has already been
        /// converted to a managed string.
        /// </summary>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CustomFunction([MarshalAs(UnmanagedType.BStr)] string FunctionName, short ParameterCnt, int Col, int Row, ref short Status);
        
        [DispId(9)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DataColConfig(int Col, [MarshalAs(UnmanagedType.BStr)] string DataField, short DataType);
        
        /// <summary>
        /// Cancel here is a short passed by reference, whereas LeaveCell and QueryAdvance use a
        /// bool. Code shared between these handlers cannot assume one type.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DataFill(int Col, int Row, short DataType, short fGetData, ref short Cancel);
        
        [DispId(11)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DblClick(int Col, int Row);
        
        /// <summary>
        /// Col through Row2 describe the dragged block and NewCol through NewRow2 its destination,
        /// each as two corner pairs. Action, DataOnly and Cancel are the handler's by-ref replies,
        /// and Action is a short while the other two are bools.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DragDropBlock(int Col, int Row, int Col2, int Row2, int NewCol, int NewRow, int NewCol2, int NewRow2, bool Overwrite, ref short Action, ref bool DataOnly, ref bool Cancel);
        
        /// <summary>
        /// hDC is a handle carried as a plain int, tagged with the stdole OLE_HANDLE alias. Left,
        /// Top, Right and Bottom give the drawing rectangle as four separate ints.
        /// </summary>
        [DispId(13)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawItem(int Col, int Row, [ComAliasName("stdole.OLE_HANDLE")] int hDC, int Left, int Top, int Right, int Bottom, int Style);
        
        [DispId(14)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void EditError(int Col, int Row, short EditError);
        
        [DispId(15)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void EditMode(int Col, int Row, short Mode, bool ChangeMade);
        
        /// <summary>
        /// RowIsLast is an int, unlike the bool RowWasLast in LeaveRow. A handler should compare it
        /// with zero rather than cast it.
        /// </summary>
        [DispId(16)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void EnterRow(int Row, int RowIsLast);
        
        /// <summary>
        /// Setting Cancel writes the result back through the by-ref argument. The shown code does
        /// not decide what the source does with that value.
        /// </summary>
        [DispId(17)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void LeaveCell(int Col, int Row, int NewCol, int NewRow, ref bool Cancel);
        
        /// <summary>
        /// The row flags mix types: RowWasLast, RowChanged and AllCellsHaveData are bools, while
        /// NewRowIsLast is an int. Cancel is the only argument written back.
        /// </summary>
        [DispId(18)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void LeaveRow(int Row, bool RowWasLast, bool RowChanged, bool AllCellsHaveData, int NewRow, int NewRowIsLast, ref bool Cancel);
        
        [DispId(19)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PrintAbort(ref bool Abort);
        
        [DispId(20)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void QueryAdvance(bool AdvanceNext, ref bool Cancel);
        
        /// <summary>
        /// RowsLoaded, AtTop and AtBottom are outputs the handler fills in. For example, a handler
        /// asked for RowsNeeded 20 that can supply only 12 rows would store 12 in RowsLoaded.
        /// Direction arrives as a short with no meaning fixed in this interface.
        /// </summary>
        [DispId(21)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void QueryData(int Row, int RowsNeeded, ref int RowsLoaded, short Direction, ref bool AtTop, ref bool AtBottom);
        
        [DispId(22)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RightClick(short ClickType, int Col, int Row, int MouseX, int MouseY);
        
        [DispId(23)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RowHeightChange(int Row1, int Row2);
        
        [DispId(24)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SelChange(int BlockCol, int BlockRow, int BlockCol2, int BlockRow2, int CurCol, int CurRow);
        
        [DispId(25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void TopLeftChange(int OldLeft, int OldTop, int NewLeft, int NewTop);
        
        [DispId(26)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void UserFormulaEntered(int Col, int Row);
        
        [DispId(27)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void VirtualClearData(int Row, int RowsBeingCleared);
        
        /// <summary>
        /// Processed is the handler's by-ref reply. Text arrives as a BSTR converted to a managed
        /// string, and PrintID is an int identifier passed through unchanged.
        /// </summary>
        [DispId(28)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PrintMsgBox([MarshalAs(UnmanagedType.BStr)] string Text, int PrintID, bool OpenMsgBox, ref bool Processed);
        
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ComboCloseUp(int Col, int Row, short SelChange);
        
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ComboDropDown(int Col, int Row);
        
        [DispId(31)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ComboSelChange(int Col, int Row);
        
        /// <summary>
        /// MultiLine, TipWidth, TipText and ShowTip are all by-ref. Assigning a new string to
        /// TipText makes the marshaler return a fresh BSTR to the source in place of the one passed
        /// in.
        /// </summary>
        [DispId(32)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void TextTipFetch(int Col, int Row, ref short MultiLine, ref int TipWidth, [MarshalAs(UnmanagedType.BStr)] ref string TipText, ref bool ShowTip);
        
        [DispId(33)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void EditChange(int Col, int Row);
        
        [DispId(34)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLECompleteDrag([In, Out] ref int Effect);
        
        /// <summary>
        /// Every argument is marked In and Out, so the handler may change any of them, including
        /// the data object reference. The coordinates x and y are floats here, unlike the int pixel
        /// coordinates of the mouse events.
        /// </summary>
        [DispId(35)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLEDragDrop([In, Out, MarshalAs(UnmanagedType.Interface)] ref fpDataObject Data, [In, Out] ref int Effect, [In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float y);
        
        [DispId(36)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLEDragOver([In, Out, MarshalAs(UnmanagedType.Interface)] ref fpDataObject Data, [In, Out] ref int Effect, [In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float x, [In, Out] ref float y, [In, Out] ref short State);
        
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLEGiveFeedback([In, Out] ref int Effect, [In, Out] ref bool DefaultCursors);
        
        [DispId(38)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLESetData([In, Out, MarshalAs(UnmanagedType.Interface)] ref fpDataObject Data, [In, Out] ref short DataFormat);
        
        /// <summary>
        /// AllowedEffects is an int passed both ways, so the handler can narrow or change the set
        /// of effects the source sees after the call.
        /// </summary>
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLEStartDrag([In, Out, MarshalAs(UnmanagedType.Interface)] ref fpDataObject Data, [In, Out] ref int AllowedEffects);
        
        /// <summary>
        /// DefaultAction is an int the handler may overwrite. Col and State arrive by value and are
        /// only read.
        /// </summary>
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeUserSort(int Col, int State, ref int DefaultAction);
        
        [DispId(41)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AfterUserSort(int Col);
        
        /// <summary>
        /// The negative identifiers -602 through -607 are the standard OLE stock event DISPIDs for
        /// key down, key press, key up, mouse down, mouse move and mouse up. Containers recognise
        /// these numbers regardless of the method names.
        /// </summary>
        [DispId(-602)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyDown(ref short KeyCode, short Shift);
        
        /// <summary>
        /// KeyAscii is passed by reference, so a handler can replace the character code before the
        /// source reads it back.
        /// </summary>
        [DispId(-603)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyPress(ref short KeyAscii);
        
        [DispId(-604)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyUp(ref short KeyCode, short Shift);
        
        /// <summary>
        /// The OLE_XPOS_PIXELS and OLE_YPOS_PIXELS aliases mark x and y as pixel coordinates
        /// carried in ints. Button and Shift arrive as shorts.
        /// </summary>
        [DispId(-605)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseDown(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);
        
        [DispId(-606)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseMove(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);
        
        [DispId(-607)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseUp(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);
        
        /// <summary>
        /// MarshalAs Struct on an object parameter means a VARIANT, so Status arrives boxed. A
        /// handler should check its runtime type before unboxing. Storing an int sends back a
        /// 4-byte integer VARIANT, while the typed CustomFunction returns a short.
        /// </summary>
        [DispId(101)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptCustomFunction([MarshalAs(UnmanagedType.BStr)] string FunctionName, short ParameterCnt, int Col, int Row, [MarshalAs(UnmanagedType.Struct)] ref object Status);
        
        /// <summary>
        /// Cancel arrives as a boxed VARIANT, whereas DataFill passes a short. The type written
        /// back decides the VARIANT type the source receives.
        /// </summary>
        [DispId(102)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptDataFill(int Col, int Row, short DataType, short fGetData, [MarshalAs(UnmanagedType.Struct)] ref object Cancel);
        
        /// <summary>
        /// The eight coordinates and Overwrite keep the same types as in DragDropBlock. Only
        /// Action, DataOnly and Cancel become VARIANTs, so each must be unboxed by its actual
        /// runtime type.
        /// </summary>
        [DispId(103)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptDragDropBlock(int Col, int Row, int Col2, int Row2, int NewCol, int NewRow, int NewCol2, int NewRow2, bool Overwrite, [MarshalAs(UnmanagedType.Struct)] ref object Action, [MarshalAs(UnmanagedType.Struct)] ref object DataOnly, [MarshalAs(UnmanagedType.Struct)] ref object Cancel);
        
        [DispId(104)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptLeaveCell(int Col, int Row, int NewCol, int NewRow, [MarshalAs(UnmanagedType.Struct)] ref object Cancel);
        
        [DispId(105)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptLeaveRow(int Row, bool RowWasLast, bool RowChanged, bool AllCellsHaveData, int NewRow, int NewRowIsLast, [MarshalAs(UnmanagedType.Struct)] ref object Cancel);
        
        [DispId(106)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptPrintAbort([MarshalAs(UnmanagedType.Struct)] ref object Abort);
        
        [DispId(107)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptQueryAdvance(bool AdvanceNext, [MarshalAs(UnmanagedType.Struct)] ref object Cancel);
        
        /// <summary>
        /// RowsLoaded, AtTop and AtBottom become VARIANTs, while Row, RowsNeeded and Direction stay
        /// typed by-value inputs as in QueryData.
        /// </summary>
        [DispId(108)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptQueryData(int Row, int RowsNeeded, [MarshalAs(UnmanagedType.Struct)] ref object RowsLoaded, short Direction, [MarshalAs(UnmanagedType.Struct)] ref object AtTop, [MarshalAs(UnmanagedType.Struct)] ref object AtBottom);
        
        [DispId(109)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptPrintMsgBox([MarshalAs(UnmanagedType.BStr)] string Text, int PrintID, bool OpenMsgBox, [MarshalAs(UnmanagedType.Struct)] ref object Processed);
        
        /// <summary>
        /// All four outputs are VARIANTs. TipText comes back as whatever object the handler stores,
        /// so storing something other than a string changes the VARIANT type the source sees.
        /// </summary>
        [DispId(110)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptTextTipFetch(int Col, int Row, [MarshalAs(UnmanagedType.Struct)] ref object MultiLine, [MarshalAs(UnmanagedType.Struct)] ref object TipWidth, [MarshalAs(UnmanagedType.Struct)] ref object TipText, [MarshalAs(UnmanagedType.Struct)] ref object ShowTip);
        
        [DispId(111)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptOLECompleteDrag([In, Out, MarshalAs(UnmanagedType.Struct)] ref object Effect);
        
        /// <summary>
        /// Data is a VARIANT here rather than the fpDataObject interface used by OLEDragDrop. A
        /// handler must cast it before calling through it.
        /// </summary>
        [DispId(112)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptOLEDragDrop([In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Effect, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Button, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Shift, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y);
        
        [DispId(113)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptOLEDragOver([In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Effect, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Button, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Shift, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object State);
        
        [DispId(114)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptOLEGiveFeedback([In, Out, MarshalAs(UnmanagedType.Struct)] ref object Effect, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object DefaultCursors);
        
        [DispId(115)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptOLEStartDrag([In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object AllowedEffects);
        
        /// <summary>
        /// By-ref parameters marshal in both directions whether or not In and Out are written. The
        /// explicit attributes here therefore behave the same as the plain ref in ScriptKeyDown.
        /// </summary>
        [DispId(117)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptBeforeUserSort(int Col, int State, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object DefaultAction);
        
        /// <summary>
        /// Only KeyCode becomes a VARIANT. Shift stays a by-value short, exactly as in KeyDown.
        /// </summary>
        [DispId(118)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptKeyDown([MarshalAs(UnmanagedType.Struct)] ref object KeyCode, short Shift);
        
        [DispId(119)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptKeyPress([MarshalAs(UnmanagedType.Struct)] ref object KeyAscii);
        
        /// <summary>
        /// This mirrors KeyUp the same way ScriptKeyDown mirrors KeyDown: KeyCode may be rewritten
        /// as a boxed value, and Shift is read only.
        /// </summary>
        [DispId(120)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScriptKeyUp([MarshalAs(UnmanagedType.Struct)] ref object KeyCode, short Shift);
    }
}
