/*
 * Declares the events and method wrappers of the AxHost class for the grid control. AxHost uses
 * the class id in ClsidAttribute to create the control, and the designer treats Advance as the
 * default event. Each method checks that ocx is non-null, throws InvalidActiveXStateException with
 * MethodInvoke naming the method when it is null, and otherwise passes its arguments in the same
 * order to the matching ocx method (CtlRefresh maps to ocx.Refresh), returning the result
 * unchanged. No argument is validated or converted here, so indexes, ranges and file names reach
 * the control exactly as the caller gives them.
 */
namespace AxNorneTec {
    using NorneTec;
    using System.Windows.Forms;
    using System;
    using System.Runtime.InteropServices;
    using System.ComponentModel;
    
    
    /// <summary>
    ///A FarPoint Spread OCX can display and edit data, organized into rows and columns, as a planar grid.
    ///</summary>
    [AxHost.ClsidAttribute("{41f841c0-ae16-11d5-8817-0050da6ef5e5}")]
    [DefaultEvent("Advance")]
    [DesignTimeVisible(true)]
    public partial class AxfpSpread : AxHost {
        
        /// <summary>
        /// The six Script events each have a counterpart without the prefix further down
        /// (PrintAbort, LeaveRow, LeaveCell, DragDropBlock, DataFill, CustomFunction), with its own
        /// delegate type. A handler attached to one is not on the other's invocation list.
        /// </summary>
        public event _DSpreadEvents_ScriptPrintAbortEventHandler ScriptPrintAbort;
        
        public event _DSpreadEvents_ScriptLeaveRowEventHandler ScriptLeaveRow;
        
        public event _DSpreadEvents_ScriptLeaveCellEventHandler ScriptLeaveCell;
        
        public event _DSpreadEvents_ScriptDragDropBlockEventHandler ScriptDragDropBlock;
        
        public event _DSpreadEvents_ScriptDataFillEventHandler ScriptDataFill;
        
        public event _DSpreadEvents_ScriptCustomFunctionEventHandler ScriptCustomFunction;
        
        /// <summary>
        /// The Event suffix keeps this separate from the inherited Control.MouseUp event. The two
        /// have different delegate types and separate handler lists.
        /// </summary>
        public event _DSpreadEvents_MouseUpEventHandler MouseUpEvent;

        /// <summary>
        /// Returns nothing. Any effect comes from the control, and the wrapper only guards against
        /// a null ocx.
        /// </summary>
        public virtual void AboutBox() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("AboutBox", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AboutBox();
        }

        /// <summary>
        ///<para>Causes a recalculation of all active cells in a FarPoint Spread OCX and a display update.</para>
        ///</summary>
        public virtual void CtlRefresh() {
            // The same null guard opens every method in this file, and reports MethodInvoke rather
            // than a property get or set.
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("CtlRefresh", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Calls the control's own Refresh under the name CtlRefresh, so the inherited
            // Control.Refresh() stays a separate method that repaints the host window and does not
            // reach this call.
            this.ocx.Refresh();
        }
        
        /// <summary>
        ///<para>Saves the contents of the control to a tab-delimited file.</para>
        ///</summary>
        public virtual bool SaveTabFileU(string fileName) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("SaveTabFileU", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The control's bool result comes back unchanged. A false result raises no exception,
            // so callers must test it themselves.
            return this.ocx.SaveTabFileU(fileName);
        }
        
        /// <summary>
        ///<para>Exports the contents of the entire spreadsheet to a text file.</para>
        ///</summary>
        public virtual bool ExportToTextFileU(string fileName, string cellDelim, string colDelim, string rowDelim, NorneTec.ExportToTextFileConstants flags, string logFile) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("ExportToTextFileU", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The six arguments are forwarded in the same order, with null strings passed as null.
            // The bool result is returned unchanged, with no exception on false.
            return this.ocx.ExportToTextFileU(fileName, cellDelim, colDelim, rowDelim, flags, logFile);
        }
        
        /// <summary>
        ///<para>Exports the contents of the specified cell range to a text file.</para>
        ///</summary>
        public virtual bool ExportRangeToTextFileU(int col, int row, int col2, int row2, string fileName, string cellDelim, string colDelim, string rowDelim, NorneTec.ExportRangeToTextFileConstants flags, string logFile) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("ExportRangeToTextFileU", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The range corners are not normalized. A call with col 5, row 2, col2 1, row2 8
            // reaches the control with exactly those four values.
            return this.ocx.ExportRangeToTextFileU(col, row, col2, row2, fileName, cellDelim, colDelim, rowDelim, flags, logFile);
        }
        
        /// <summary>
        /// The @ prefix lets the C# keyword event serve as a parameter name. This method and
        /// get_EventEnabled together act as a read and write pair keyed by an EVENTENABLEDConstants
        /// value.
        /// </summary>
        public virtual void set_EventEnabled(NorneTec.EVENTENABLEDConstants @event, bool value) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("set_EventEnabled", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_EventEnabled(@event, value);
        }
        
        public virtual bool get_EventEnabled(NorneTec.EVENTENABLEDConstants @event) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("get_EventEnabled", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Reads the flag for the given constant. Nothing here remembers earlier calls to
            // set_EventEnabled, so the answer comes only from the control.
            return this.ocx.get_EventEnabled(@event);
        }
        
        /// <summary>
        ///<para>Searches for text in a range of a row.</para>
        ///</summary>
        public virtual int SearchRow(int lRow, int lColStart, int lColEnd, string text, NorneTec.SearchFlagsConstants searchFlags) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("SearchRow", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The int result is returned as the control gives it. lColStart and lColEnd are not
            // swapped if given in reverse order.
            return this.ocx.SearchRow(lRow, lColStart, lColEnd, text, searchFlags);
        }
        
        /// <summary>
        ///<para>Searches for text in a range of a column.</para>
        ///</summary>
        public virtual int SearchCol(int lCol, int lRowStart, int lRowEnd, string text, NorneTec.SearchFlagsConstants searchFlags) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("SearchCol", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The column version of SearchRow. lRowStart and lRowEnd are passed in the order
            // given.
            return this.ocx.SearchCol(lCol, lRowStart, lRowEnd, text, searchFlags);
        }
        
        /// <summary>
        ///<para>Interchanges a range of rows with another specified range of rows (including data).</para>
        ///</summary>
        public virtual void SwapRowRange(int lRow, int lRow2, int lRowDest) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("SwapRowRange", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The source range lRow to lRow2 and the destination lRowDest are forwarded without
            // any overlap or bounds check.
            this.ocx.SwapRowRange(lRow, lRow2, lRowDest);
        }
        
        /// <summary>
        ///<para>Interchanges a range of columns with another specified range of columns (including data).</para>
        ///</summary>
        public virtual void SwapColRange(int lCol, int lCol2, int lColDest) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("SwapColRange", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The column version of SwapRowRange, with the same unchecked three ints.
            this.ocx.SwapColRange(lCol, lCol2, lColDest);
        }
        
        /// <summary>
        ///<para>Moves a range of rows to another specified range of rows.</para>
        ///</summary>
        public virtual void MoveRowRange(int lRow, int lRow2, int lRowDest) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MoveRowRange", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Like the swap methods, passes the source bounds and destination straight through.
            // Overlapping ranges are left to the control.
            this.ocx.MoveRowRange(lRow, lRow2, lRowDest);
        }
        
        /// <summary>
        ///<para>Moves a range of columns to another specified range of columns.</para>
        ///</summary>
        public virtual void MoveColRange(int lCol, int lCol2, int lColDest) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("MoveColRange", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The column version of MoveRowRange, forwarded unchanged.
            this.ocx.MoveColRange(lCol, lCol2, lColDest);
        }
        
        /// <summary>
        ///<para>Copies a range of rows to another specified range of rows.</para>
        ///</summary>
        public virtual void CopyRowRange(int lRow, int lRow2, int lRowDest) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("CopyRowRange", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The same three-int shape as MoveRowRange, sent to the control's copy operation
            // instead.
            this.ocx.CopyRowRange(lRow, lRow2, lRowDest);
        }
        
        /// <summary>
        ///<para>Copies a range of columns to another specified range of columns.</para>
        ///</summary>
        public virtual void CopyColRange(int lCol, int lCol2, int lColDest) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("CopyColRange", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The column version of CopyRowRange.
            this.ocx.CopyColRange(lCol, lCol2, lColDest);
        }
        
        /// <summary>
        ///<para>Returns the column index of a column using the column ID.</para>
        ///</summary>
        public virtual int GetColFromID(string colID) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("GetColFromID", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The colID string is forwarded as given, including null, and the int result is
            // returned unchanged.
            return this.ocx.GetColFromID(colID);
        }
        
        /// <summary>
        ///<para>Removes the spanning from the specified cell.</para>
        ///</summary>
        public virtual void RemoveCellSpan(int lCol, int lRow) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("RemoveCellSpan", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Takes the column first and then the row, the same order as the other cell methods
            // here.
            this.ocx.RemoveCellSpan(lCol, lRow);
        }
        
        /// <summary>
        ///<para>Gets the span of the specified cell.</para>
        ///</summary>
        public virtual NorneTec.GetCellSpanConstants GetCellSpan(int lCol, int lRow, ref object pvColAnchor, ref object pvRowAnchor, ref object pvNumCols, ref object pvNumRows) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("GetCellSpan", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The four ref object arguments are passed through by reference, so whatever the
            // control writes into them reaches the caller's variables. Those values arrive as
            // object and must be cast to their actual type before use.
            return this.ocx.GetCellSpan(lCol, lRow, ref pvColAnchor, ref pvRowAnchor, ref pvNumCols, ref pvNumRows);
        }
        
        /// <summary>
        ///<para>Spans cell references in a Spread control.</para>
        ///</summary>
        public virtual bool AddCellSpan(int lCol, int lRow, int lNumCols, int lNumRows) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("AddCellSpan", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The bool result from the control is returned. The span size arguments are not
            // checked for zero or negative values here.
            return this.ocx.AddCellSpan(lCol, lRow, lNumCols, lNumRows);
        }
        
        /// <summary>
        ///<para>Updates the display of a virtual control.</para>
        ///</summary>
        public virtual void VirtualRefresh() {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("VirtualRefresh", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Takes no arguments and returns nothing, so the caller gets no result to check.
            this.ocx.VirtualRefresh();
        }
        
        /// <summary>
        ///<para>Allows you to remove one item from a type combo box.</para>
        ///</summary>
        public virtual void TypeComboBoxRemoveItem(int lCol, int lRow, short nIndex) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("TypeComboBoxRemoveItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // nIndex is a short, so an int index needs an explicit cast, which wraps silently in
            // unchecked code above 32767.
            this.ocx.TypeComboBoxRemoveItem(lCol, lRow, nIndex);
        }
        
        /// <summary>
        ///<para>Allows you to clear all items from a type combo box.</para>
        ///</summary>
        public virtual void TypeComboBoxClear(int lCol, int lRow) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("TypeComboBoxClear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Clears by cell position alone, column first and then row.
            this.ocx.TypeComboBoxClear(lCol, lRow);
        }
        
        /// <summary>
        ///<para>Swaps a range of cells with another specified range of cells (including data).</para>
        ///</summary>
        public virtual void SwapRange(int lCol, int lRow, int lCol2, int lRow2, int lColDest, int lRowDest) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("SwapRange", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Takes six ints: two corners of the source range and the destination's column and
            // row, all forwarded without reordering.
            this.ocx.SwapRange(lCol, lRow, lCol2, lRow2, lColDest, lRowDest);
        }
        
        /// <summary>
        ///<para>This method allows you to sort multiple keys.</para>
        ///</summary>
        public virtual bool Sort(int lCol, int lRow, int lCol2, int lRow2, NorneTec.SortByConstants nSortBy, [Optional] ref object sortKeys, [Optional] ref object sortKeyOrders) {
            if ((this.ocx == null)) {
                throw new AxHost.InvalidActiveXStateException("Sort", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // sortKeys and sortKeyOrders are passed by reference, so any value the control writes
            // back into them is visible to the caller after the call.
            return this.ocx.Sort(lCol, lRow, lCol2, lRow2, nSortBy, ref sortKeys, ref sortKeyOrders);
        }
        
        /// <summary>
        /// The same Event suffix as MouseUpEvent keeps MouseMoveEvent, MouseDownEvent and the three
        /// key events separate from Control's own mouse and keyboard events.
        /// </summary>
        public event _DSpreadEvents_MouseMoveEventHandler MouseMoveEvent;
        
        public event _DSpreadEvents_MouseDownEventHandler MouseDownEvent;
        
        public event _DSpreadEvents_KeyUpEventHandler KeyUpEvent;
        
        public event _DSpreadEvents_KeyPressEventHandler KeyPressEvent;
        
        public event _DSpreadEvents_KeyDownEventHandler KeyDownEvent;
        
        public event _DSpreadEvents_AfterUserSortEventHandler AfterUserSort;
        
        public event _DSpreadEvents_BeforeUserSortEventHandler BeforeUserSort;
        
        public event _DSpreadEvents_OLEStartDragEventHandler OLEStartDrag;
        
        public event _DSpreadEvents_OLESetDataEventHandler OLESetData;
        
        public event _DSpreadEvents_OLEGiveFeedbackEventHandler OLEGiveFeedback;
        
        public event _DSpreadEvents_OLEDragOverEventHandler OLEDragOver;
        
        public event _DSpreadEvents_OLEDragDropEventHandler OLEDragDrop;
        
        public event _DSpreadEvents_OLECompleteDragEventHandler OLECompleteDrag;
        
        public event _DSpreadEvents_EditChangeEventHandler EditChange;
        
        public event _DSpreadEvents_TextTipFetchEventHandler TextTipFetch;
        
        public event _DSpreadEvents_ComboSelChangeEventHandler ComboSelChange;
        
        public event _DSpreadEvents_ComboDropDownEventHandler ComboDropDown;
        
        public event _DSpreadEvents_ComboCloseUpEventHandler ComboCloseUp;
        
        public event _DSpreadEvents_PrintMsgBoxEventHandler PrintMsgBox;
        
        public event _DSpreadEvents_VirtualClearDataEventHandler VirtualClearData;
        
        public event _DSpreadEvents_UserFormulaEnteredEventHandler UserFormulaEntered;
        
        public event _DSpreadEvents_TopLeftChangeEventHandler TopLeftChange;
        
        public event _DSpreadEvents_SelChangeEventHandler SelChange;
        
        public event _DSpreadEvents_RowHeightChangeEventHandler RowHeightChange;
        
        public event _DSpreadEvents_RightClickEventHandler RightClick;
        
        public event _DSpreadEvents_QueryDataEventHandler QueryData;
        
        public event _DSpreadEvents_QueryAdvanceEventHandler QueryAdvance;
        
        public event _DSpreadEvents_PrintAbortEventHandler PrintAbort;
        
        public event _DSpreadEvents_LeaveRowEventHandler LeaveRow;
        
        public event _DSpreadEvents_LeaveCellEventHandler LeaveCell;
        
        public event _DSpreadEvents_EnterRowEventHandler EnterRow;
        
        /// <summary>
        /// Named EditModeEvent, which is separate from the CtlEditMode property. Neither name
        /// collides with the other.
        /// </summary>
        public event _DSpreadEvents_EditModeEventHandler EditModeEvent;
        
        public event _DSpreadEvents_EditErrorEventHandler EditError;
        
        public event _DSpreadEvents_DrawItemEventHandler DrawItem;
        
        public event _DSpreadEvents_DragDropBlockEventHandler DragDropBlock;
        
        public event _DSpreadEvents_DblClickEventHandler DblClick;
        
        public event _DSpreadEvents_DataFillEventHandler DataFill;
        
        public event _DSpreadEvents_DataColConfigEventHandler DataColConfig;
        
        public event _DSpreadEvents_CustomFunctionEventHandler CustomFunction;
        
        public event _DSpreadEvents_ColWidthChangeEventHandler ColWidthChange;
        
        /// <summary>
        /// Separate from the inherited Control.Click. A handler added to Click does not receive
        /// these notifications.
        /// </summary>
        public event _DSpreadEvents_ClickEventHandler ClickEvent;
        
        public event _DSpreadEvents_ChangeEventHandler Change;
        
        public event _DSpreadEvents_ButtonClickedEventHandler ButtonClicked;
        
        public event _DSpreadEvents_BlockSelectedEventHandler BlockSelected;
        
        /// <summary>
        /// Advance is the event named in DefaultEventAttribute, so double-clicking the control in
        /// the designer creates a handler for it.
        /// </summary>
        public event _DSpreadEvents_AdvanceEventHandler Advance;
    }
}
