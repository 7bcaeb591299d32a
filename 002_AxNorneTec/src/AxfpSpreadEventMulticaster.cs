/*
 * Bridges a spreadsheet control's COM event interface to the .NET events of the AxfpSpread
 * wrapper. Each callback from the control lands in one method here, which builds a new event
 * object from its arguments and hands it, with the wrapper as sender, to the wrapper's RaiseOn
 * method for that callback. The only shared state is the parent reference fixed at construction,
 * and no method keeps data between calls. Callbacks with by-reference parameters depend on a
 * strict order: arguments go into the event object, the wrapper is called, and the fields are read
 * back only afterwards. Script-prefixed callbacks mirror typed ones but carry their by-reference
 * values as object.
 */
namespace AxNorneTec {
    
    
    /// <summary>
    /// The sink that CreateSink connects to the control's event source. Each event method wraps
    /// its arguments in the event object, raises the matching event of the parent, then copies
    /// every by-reference value back, so a handler that changed one answers the control.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxfpSpreadEventMulticaster : NorneTec._DSpreadEvents {
        
        /// <summary>
        /// Wrapper control that every callback reports to and passes as sender. It is set once in
        /// the constructor and never reassigned here, so every event from this sink goes to the
        /// same wrapper.
        /// </summary>
        private AxfpSpread parent;
        
        /// <summary>
        /// There is no null check here. A null parent lets construction succeed, but the first
        /// callback then throws NullReferenceException when it dereferences parent.
        /// </summary>
        public AxfpSpreadEventMulticaster(AxfpSpread parent) {
            this.parent = parent;
        }
        
        /// <summary>
        /// Pattern for callbacks whose arguments are all by value: the event object is built,
        /// passed on, then dropped, so nothing a handler writes into it reaches the control. The
        /// methods are virtual, so a derived sink can intercept a callback before or instead of the
        /// wrapper.
        /// </summary>
        public virtual void Advance(bool advanceNext) {
            _DSpreadEvents_AdvanceEvent advanceEvent = new _DSpreadEvents_AdvanceEvent(advanceNext);
            this.parent.RaiseOnAdvance(this.parent, advanceEvent);
        }
        
        /// <summary>
        /// The two corners are forwarded in the order the control gives them. No ordering or range
        /// check is made here, so a block with blockCol2 less than blockCol reaches handlers as is.
        /// </summary>
        public virtual void BlockSelected(int blockCol, int blockRow, int blockCol2, int blockRow2) {
            _DSpreadEvents_BlockSelectedEvent blockSelectedEvent = new _DSpreadEvents_BlockSelectedEvent(blockCol, blockRow, blockCol2, blockRow2);
            this.parent.RaiseOnBlockSelected(this.parent, blockSelectedEvent);
        }
        
        /// <summary>
        /// buttonDown is a short passed in only, and no answer goes back to the control.
        /// </summary>
        public virtual void ButtonClicked(int col, int row, short buttonDown) {
            _DSpreadEvents_ButtonClickedEvent buttonClickedEvent = new _DSpreadEvents_ButtonClickedEvent(col, row, buttonDown);
            this.parent.RaiseOnButtonClicked(this.parent, buttonClickedEvent);
        }
        
        public virtual void Change(int col, int row) {
            _DSpreadEvents_ChangeEvent changeEvent = new _DSpreadEvents_ChangeEvent(col, row);
            this.parent.RaiseOnChange(this.parent, changeEvent);
        }
        
        public virtual void Click(int col, int row) {
            _DSpreadEvents_ClickEvent clickEvent = new _DSpreadEvents_ClickEvent(col, row);
            // The wrapper-side method is RaiseOnClickEvent rather than RaiseOnClick. The arguments
            // pass through unchanged either way.
            this.parent.RaiseOnClickEvent(this.parent, clickEvent);
        }
        
        public virtual void ColWidthChange(int col1, int col2) {
            _DSpreadEvents_ColWidthChangeEvent colWidthChangeEvent = new _DSpreadEvents_ColWidthChangeEvent(col1, col2);
            this.parent.RaiseOnColWidthChange(this.parent, colWidthChangeEvent);
        }
        
        /// <summary>
        /// The event is seeded with the control's status, so a handler that leaves it alone hands
        /// back the same value.
        /// </summary>
        public virtual void CustomFunction(string functionName, short parameterCnt, int col, int row, ref short status) {
            _DSpreadEvents_CustomFunctionEvent customFunctionEvent = new _DSpreadEvents_CustomFunctionEvent(functionName, parameterCnt, col, row, status);
            this.parent.RaiseOnCustomFunction(this.parent, customFunctionEvent);
            // This is read back only after the raise returns. For example, if the control sends
            // status 0 and a handler sets it to 1, the control receives 1. Moving this line above
            // the raise would return 0 and drop the handler's answer.
            status = customFunctionEvent.status;
        }
        
        public virtual void DataColConfig(int col, string dataField, short dataType) {
            _DSpreadEvents_DataColConfigEvent dataColConfigEvent = new _DSpreadEvents_DataColConfigEvent(col, dataField, dataType);
            this.parent.RaiseOnDataColConfig(this.parent, dataColConfigEvent);
        }
        
        /// <summary>
        /// dataType and fGetData are inputs only. cancel is the single value that flows back.
        /// </summary>
        public virtual void DataFill(int col, int row, short dataType, short fGetData, ref short cancel) {
            _DSpreadEvents_DataFillEvent dataFillEvent = new _DSpreadEvents_DataFillEvent(col, row, dataType, fGetData, cancel);
            this.parent.RaiseOnDataFill(this.parent, dataFillEvent);
            cancel = dataFillEvent.cancel;
        }
        
        public virtual void DblClick(int col, int row) {
            _DSpreadEvents_DblClickEvent dblClickEvent = new _DSpreadEvents_DblClickEvent(col, row);
            this.parent.RaiseOnDblClick(this.parent, dblClickEvent);
        }
        
        /// <summary>
        /// overwrite and the eight coordinates are by value, so only action, dataOnly and cancel
        /// are copied back.
        /// </summary>
        public virtual void DragDropBlock(int col, int row, int col2, int row2, int newCol, int newRow, int newCol2, int newRow2, bool overwrite, ref short action, ref bool dataOnly, ref bool cancel) {
            _DSpreadEvents_DragDropBlockEvent dragDropBlockEvent = new _DSpreadEvents_DragDropBlockEvent(col, row, col2, row2, newCol, newRow, newCol2, newRow2, overwrite, action, dataOnly, cancel);
            this.parent.RaiseOnDragDropBlock(this.parent, dragDropBlockEvent);
            // Each of the three copy-backs reads a separate field of the same event object, so
            // their order among themselves does not matter. They must follow the raise, though.
            action = dragDropBlockEvent.action;
            dataOnly = dragDropBlockEvent.dataOnly;
            cancel = dragDropBlockEvent.cancel;
        }
        
        /// <summary>
        /// hDC arrives as a 32-bit int and is forwarded untouched, and no handle object is made
        /// from it here.
        /// </summary>
        public virtual void DrawItem(int col, int row, int hDC, int left, int top, int right, int bottom, int style) {
            _DSpreadEvents_DrawItemEvent drawItemEvent = new _DSpreadEvents_DrawItemEvent(col, row, hDC, left, top, right, bottom, style);
            this.parent.RaiseOnDrawItem(this.parent, drawItemEvent);
        }
        
        public virtual void EditError(int col, int row, short editError) {
            _DSpreadEvents_EditErrorEvent editErrorEvent = new _DSpreadEvents_EditErrorEvent(col, row, editError);
            this.parent.RaiseOnEditError(this.parent, editErrorEvent);
        }
        
        public virtual void EditMode(int col, int row, short mode, bool changeMade) {
            _DSpreadEvents_EditModeEvent editModeEvent = new _DSpreadEvents_EditModeEvent(col, row, mode, changeMade);
            // The wrapper-side method carries an Event suffix here, and so do the typed key and
            // mouse callbacks below.
            this.parent.RaiseOnEditModeEvent(this.parent, editModeEvent);
        }
        
        /// <summary>
        /// rowIsLast is an int, unlike the bool rowWasLast in LeaveRow, and it is passed through
        /// without conversion.
        /// </summary>
        public virtual void EnterRow(int row, int rowIsLast) {
            _DSpreadEvents_EnterRowEvent enterRowEvent = new _DSpreadEvents_EnterRowEvent(row, rowIsLast);
            this.parent.RaiseOnEnterRow(this.parent, enterRowEvent);
        }
        
        /// <summary>
        /// The control's own cancel value seeds the event. Whatever the event object holds once
        /// RaiseOnLeaveCell returns is written back, so the last write before return wins.
        /// </summary>
        public virtual void LeaveCell(int col, int row, int newCol, int newRow, ref bool cancel) {
            _DSpreadEvents_LeaveCellEvent leaveCellEvent = new _DSpreadEvents_LeaveCellEvent(col, row, newCol, newRow, cancel);
            this.parent.RaiseOnLeaveCell(this.parent, leaveCellEvent);
            cancel = leaveCellEvent.cancel;
        }
        
        /// <summary>
        /// rowWasLast is a bool while newRowIsLast is an int. Both go in by value, and only cancel
        /// goes back.
        /// </summary>
        public virtual void LeaveRow(int row, bool rowWasLast, bool rowChanged, bool allCellsHaveData, int newRow, int newRowIsLast, ref bool cancel) {
            _DSpreadEvents_LeaveRowEvent leaveRowEvent = new _DSpreadEvents_LeaveRowEvent(row, rowWasLast, rowChanged, allCellsHaveData, newRow, newRowIsLast, cancel);
            this.parent.RaiseOnLeaveRow(this.parent, leaveRowEvent);
            cancel = leaveRowEvent.cancel;
        }
        
        /// <summary>
        /// The event is built from abort alone, so it starts with the control's value. A handler
        /// that sets abort to true causes true to be written back when the raise returns.
        /// </summary>
        public virtual void PrintAbort(ref bool abort) {
            _DSpreadEvents_PrintAbortEvent printAbortEvent = new _DSpreadEvents_PrintAbortEvent(abort);
            this.parent.RaiseOnPrintAbort(this.parent, printAbortEvent);
            abort = printAbortEvent.abort;
        }
        
        /// <summary>
        /// Unlike Advance above, which has no output, this callback returns cancel to the control.
        /// </summary>
        public virtual void QueryAdvance(bool advanceNext, ref bool cancel) {
            _DSpreadEvents_QueryAdvanceEvent queryAdvanceEvent = new _DSpreadEvents_QueryAdvanceEvent(advanceNext, cancel);
            this.parent.RaiseOnQueryAdvance(this.parent, queryAdvanceEvent);
            cancel = queryAdvanceEvent.cancel;
        }
        
        /// <summary>
        /// row, rowsNeeded and direction are inputs only, while rowsLoaded, atTop and atBottom
        /// travel both ways. For example, suppose the control sends rowsNeeded 20 with rowsLoaded
        /// 0, and a handler sets rowsLoaded to 12 and atBottom to true. The control then gets 12
        /// and true back, and atTop keeps the value it sent.
        /// </summary>
        public virtual void QueryData(int row, int rowsNeeded, ref int rowsLoaded, short direction, ref bool atTop, ref bool atBottom) {
            _DSpreadEvents_QueryDataEvent queryDataEvent = new _DSpreadEvents_QueryDataEvent(row, rowsNeeded, rowsLoaded, direction, atTop, atBottom);
            this.parent.RaiseOnQueryData(this.parent, queryDataEvent);
            rowsLoaded = queryDataEvent.rowsLoaded;
            atTop = queryDataEvent.atTop;
            atBottom = queryDataEvent.atBottom;
        }
        
        /// <summary>
        /// The mouse position comes as two ints next to the clicked cell. Nothing is returned.
        /// </summary>
        public virtual void RightClick(short clickType, int col, int row, int mouseX, int mouseY) {
            _DSpreadEvents_RightClickEvent rightClickEvent = new _DSpreadEvents_RightClickEvent(clickType, col, row, mouseX, mouseY);
            this.parent.RaiseOnRightClick(this.parent, rightClickEvent);
        }
        
        public virtual void RowHeightChange(int row1, int row2) {
            _DSpreadEvents_RowHeightChangeEvent rowHeightChangeEvent = new _DSpreadEvents_RowHeightChangeEvent(row1, row2);
            this.parent.RaiseOnRowHeightChange(this.parent, rowHeightChangeEvent);
        }
        
        /// <summary>
        /// The block corners and the current cell make six separate ints, all carried by the event,
        /// with no output.
        /// </summary>
        public virtual void SelChange(int blockCol, int blockRow, int blockCol2, int blockRow2, int curCol, int curRow) {
            _DSpreadEvents_SelChangeEvent selChangeEvent = new _DSpreadEvents_SelChangeEvent(blockCol, blockRow, blockCol2, blockRow2, curCol, curRow);
            this.parent.RaiseOnSelChange(this.parent, selChangeEvent);
        }
        
        /// <summary>
        /// Old and new top-left positions are forwarded together so a handler can compare them.
        /// Nothing is returned.
        /// </summary>
        public virtual void TopLeftChange(int oldLeft, int oldTop, int newLeft, int newTop) {
            _DSpreadEvents_TopLeftChangeEvent topLeftChangeEvent = new _DSpreadEvents_TopLeftChangeEvent(oldLeft, oldTop, newLeft, newTop);
            this.parent.RaiseOnTopLeftChange(this.parent, topLeftChangeEvent);
        }
        
        public virtual void UserFormulaEntered(int col, int row) {
            _DSpreadEvents_UserFormulaEnteredEvent userFormulaEnteredEvent = new _DSpreadEvents_UserFormulaEnteredEvent(col, row);
            this.parent.RaiseOnUserFormulaEntered(this.parent, userFormulaEnteredEvent);
        }
        
        /// <summary>
        /// No value flows back to the control from this callback.
        /// </summary>
        public virtual void VirtualClearData(int row, int rowsBeingCleared) {
            _DSpreadEvents_VirtualClearDataEvent virtualClearDataEvent = new _DSpreadEvents_VirtualClearDataEvent(row, rowsBeingCleared);
            this.parent.RaiseOnVirtualClearData(this.parent, virtualClearDataEvent);
        }
        
        /// <summary>
        /// text, printID and openMsgBox are inputs, and processed is the only answer.
        /// </summary>
        public virtual void PrintMsgBox(string text, int printID, bool openMsgBox, ref bool processed) {
            _DSpreadEvents_PrintMsgBoxEvent printMsgBoxEvent = new _DSpreadEvents_PrintMsgBoxEvent(text, printID, openMsgBox, processed);
            this.parent.RaiseOnPrintMsgBox(this.parent, printMsgBoxEvent);
            processed = printMsgBoxEvent.processed;
        }
        
        /// <summary>
        /// selChange is a short passed in only.
        /// </summary>
        public virtual void ComboCloseUp(int col, int row, short selChange) {
            _DSpreadEvents_ComboCloseUpEvent comboCloseUpEvent = new _DSpreadEvents_ComboCloseUpEvent(col, row, selChange);
            this.parent.RaiseOnComboCloseUp(this.parent, comboCloseUpEvent);
        }
        
        public virtual void ComboDropDown(int col, int row) {
            _DSpreadEvents_ComboDropDownEvent comboDropDownEvent = new _DSpreadEvents_ComboDropDownEvent(col, row);
            this.parent.RaiseOnComboDropDown(this.parent, comboDropDownEvent);
        }
        
        public virtual void ComboSelChange(int col, int row) {
            _DSpreadEvents_ComboSelChangeEvent comboSelChangeEvent = new _DSpreadEvents_ComboSelChangeEvent(col, row);
            this.parent.RaiseOnComboSelChange(this.parent, comboSelChangeEvent);
        }
        
        /// <summary>
        /// All four tip values go both ways: the control's values seed the event and each is
        /// written back after the raise. A handler that sets only tipText therefore returns the
        /// control's multiLine, tipWidth and showTip unchanged.
        /// </summary>
        public virtual void TextTipFetch(int col, int row, ref short multiLine, ref int tipWidth, ref string tipText, ref bool showTip) {
            _DSpreadEvents_TextTipFetchEvent textTipFetchEvent = new _DSpreadEvents_TextTipFetchEvent(col, row, multiLine, tipWidth, tipText, showTip);
            this.parent.RaiseOnTextTipFetch(this.parent, textTipFetchEvent);
            multiLine = textTipFetchEvent.multiLine;
            tipWidth = textTipFetchEvent.tipWidth;
            // tipText is a string reference. Whatever the handler stored, null included, is handed
            // back without any check here.
            tipText = textTipFetchEvent.tipText;
            showTip = textTipFetchEvent.showTip;
        }
        
        public virtual void EditChange(int col, int row) {
            _DSpreadEvents_EditChangeEvent editChangeEvent = new _DSpreadEvents_EditChangeEvent(col, row);
            this.parent.RaiseOnEditChange(this.parent, editChangeEvent);
        }
        
        /// <summary>
        /// effect is the one value going both ways.
        /// </summary>
        public virtual void OLECompleteDrag(ref int effect) {
            _DSpreadEvents_OLECompleteDragEvent oLECompleteDragEvent = new _DSpreadEvents_OLECompleteDragEvent(effect);
            this.parent.RaiseOnOLECompleteDrag(this.parent, oLECompleteDragEvent);
            effect = oLECompleteDragEvent.effect;
        }
        
        /// <summary>
        /// Every parameter is by reference, so all six are copied back, x and y as floats. A
        /// handler may even replace the data object, and the control then receives the new
        /// reference.
        /// </summary>
        public virtual void OLEDragDrop(ref NorneTec.fpDataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y) {
            _DSpreadEvents_OLEDragDropEvent oLEDragDropEvent = new _DSpreadEvents_OLEDragDropEvent(data, effect, button, shift, x, y);
            this.parent.RaiseOnOLEDragDrop(this.parent, oLEDragDropEvent);
            data = oLEDragDropEvent.data;
            effect = oLEDragDropEvent.effect;
            button = oLEDragDropEvent.button;
            shift = oLEDragDropEvent.shift;
            x = oLEDragDropEvent.x;
            y = oLEDragDropEvent.y;
        }
        
        /// <summary>
        /// This follows OLEDragDrop with state added as a seventh value copied back.
        /// </summary>
        public virtual void OLEDragOver(ref NorneTec.fpDataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y, ref short state) {
            _DSpreadEvents_OLEDragOverEvent oLEDragOverEvent = new _DSpreadEvents_OLEDragOverEvent(data, effect, button, shift, x, y, state);
            this.parent.RaiseOnOLEDragOver(this.parent, oLEDragOverEvent);
            data = oLEDragOverEvent.data;
            effect = oLEDragOverEvent.effect;
            button = oLEDragOverEvent.button;
            shift = oLEDragOverEvent.shift;
            x = oLEDragOverEvent.x;
            y = oLEDragOverEvent.y;
            state = oLEDragOverEvent.state;
        }
        
        /// <summary>
        /// effect and defaultCursors both go in and both come back.
        /// </summary>
        public virtual void OLEGiveFeedback(ref int effect, ref bool defaultCursors) {
            _DSpreadEvents_OLEGiveFeedbackEvent oLEGiveFeedbackEvent = new _DSpreadEvents_OLEGiveFeedbackEvent(effect, defaultCursors);
            this.parent.RaiseOnOLEGiveFeedback(this.parent, oLEGiveFeedbackEvent);
            effect = oLEGiveFeedbackEvent.effect;
            defaultCursors = oLEGiveFeedbackEvent.defaultCursors;
        }
        
        /// <summary>
        /// Both the data object and dataFormat are returned, so a handler may swap either.
        /// </summary>
        public virtual void OLESetData(ref NorneTec.fpDataObject data, ref short dataFormat) {
            _DSpreadEvents_OLESetDataEvent oLESetDataEvent = new _DSpreadEvents_OLESetDataEvent(data, dataFormat);
            this.parent.RaiseOnOLESetData(this.parent, oLESetDataEvent);
            data = oLESetDataEvent.data;
            dataFormat = oLESetDataEvent.dataFormat;
        }
        
        /// <summary>
        /// allowedEffects is seeded from the control and whatever a handler leaves in it is
        /// returned.
        /// </summary>
        public virtual void OLEStartDrag(ref NorneTec.fpDataObject data, ref int allowedEffects) {
            _DSpreadEvents_OLEStartDragEvent oLEStartDragEvent = new _DSpreadEvents_OLEStartDragEvent(data, allowedEffects);
            this.parent.RaiseOnOLEStartDrag(this.parent, oLEStartDragEvent);
            data = oLEStartDragEvent.data;
            allowedEffects = oLEStartDragEvent.allowedEffects;
        }
        
        /// <summary>
        /// col and state are inputs only. defaultAction is seeded from the control and read back
        /// after the raise.
        /// </summary>
        public virtual void BeforeUserSort(int col, int state, ref int defaultAction) {
            _DSpreadEvents_BeforeUserSortEvent beforeUserSortEvent = new _DSpreadEvents_BeforeUserSortEvent(col, state, defaultAction);
            this.parent.RaiseOnBeforeUserSort(this.parent, beforeUserSortEvent);
            defaultAction = beforeUserSortEvent.defaultAction;
        }
        
        /// <summary>
        /// No output, unlike BeforeUserSort.
        /// </summary>
        public virtual void AfterUserSort(int col) {
            _DSpreadEvents_AfterUserSortEvent afterUserSortEvent = new _DSpreadEvents_AfterUserSortEvent(col);
            this.parent.RaiseOnAfterUserSort(this.parent, afterUserSortEvent);
        }
        
        /// <summary>
        /// shift is by value, so only keyCode returns. For example, if a handler sets keyCode to 0,
        /// the control reads 0 on return.
        /// </summary>
        public virtual void KeyDown(ref short keyCode, short shift) {
            _DSpreadEvents_KeyDownEvent keyDownEvent = new _DSpreadEvents_KeyDownEvent(keyCode, shift);
            this.parent.RaiseOnKeyDownEvent(this.parent, keyDownEvent);
            keyCode = keyDownEvent.keyCode;
        }
        
        /// <summary>
        /// keyAscii is the single value, both in and out.
        /// </summary>
        public virtual void KeyPress(ref short keyAscii) {
            _DSpreadEvents_KeyPressEvent keyPressEvent = new _DSpreadEvents_KeyPressEvent(keyAscii);
            this.parent.RaiseOnKeyPressEvent(this.parent, keyPressEvent);
            keyAscii = keyPressEvent.keyAscii;
        }
        
        /// <summary>
        /// This matches KeyDown: shift goes in by value and keyCode comes back.
        /// </summary>
        public virtual void KeyUp(ref short keyCode, short shift) {
            _DSpreadEvents_KeyUpEvent keyUpEvent = new _DSpreadEvents_KeyUpEvent(keyCode, shift);
            this.parent.RaiseOnKeyUpEvent(this.parent, keyUpEvent);
            keyCode = keyUpEvent.keyCode;
        }
        
        /// <summary>
        /// The mouse callbacks have no outputs, and x and y are ints here while the OLE drag
        /// callbacks use floats.
        /// </summary>
        public virtual void MouseDown(short button, short shift, int x, int y) {
            _DSpreadEvents_MouseDownEvent mouseDownEvent = new _DSpreadEvents_MouseDownEvent(button, shift, x, y);
            this.parent.RaiseOnMouseDownEvent(this.parent, mouseDownEvent);
        }
        
        public virtual void MouseMove(short button, short shift, int x, int y) {
            _DSpreadEvents_MouseMoveEvent mouseMoveEvent = new _DSpreadEvents_MouseMoveEvent(button, shift, x, y);
            this.parent.RaiseOnMouseMoveEvent(this.parent, mouseMoveEvent);
        }
        
        public virtual void MouseUp(short button, short shift, int x, int y) {
            _DSpreadEvents_MouseUpEvent mouseUpEvent = new _DSpreadEvents_MouseUpEvent(button, shift, x, y);
            this.parent.RaiseOnMouseUpEvent(this.parent, mouseUpEvent);
        }
        
        /// <summary>
        /// Script twin of CustomFunction. Because status is object, the value the handler stored
        /// goes back with no cast or range check here.
        /// </summary>
        public virtual void ScriptCustomFunction(string functionName, short parameterCnt, int col, int row, ref object status) {
            _DSpreadEvents_ScriptCustomFunctionEvent scriptCustomFunctionEvent = new _DSpreadEvents_ScriptCustomFunctionEvent(functionName, parameterCnt, col, row, status);
            this.parent.RaiseOnScriptCustomFunction(this.parent, scriptCustomFunctionEvent);
            status = scriptCustomFunctionEvent.status;
        }
        
        /// <summary>
        /// cancel is an object here, so the type of what returns is whatever the handler put in the
        /// event.
        /// </summary>
        public virtual void ScriptDataFill(int col, int row, short dataType, short fGetData, ref object cancel) {
            _DSpreadEvents_ScriptDataFillEvent scriptDataFillEvent = new _DSpreadEvents_ScriptDataFillEvent(col, row, dataType, fGetData, cancel);
            this.parent.RaiseOnScriptDataFill(this.parent, scriptDataFillEvent);
            cancel = scriptDataFillEvent.cancel;
        }
        
        /// <summary>
        /// The coordinates and overwrite are by value. action, dataOnly and cancel are object and
        /// are copied back after the raise.
        /// </summary>
        public virtual void ScriptDragDropBlock(int col, int row, int col2, int row2, int newCol, int newRow, int newCol2, int newRow2, bool overwrite, ref object action, ref object dataOnly, ref object cancel) {
            _DSpreadEvents_ScriptDragDropBlockEvent scriptDragDropBlockEvent = new _DSpreadEvents_ScriptDragDropBlockEvent(col, row, col2, row2, newCol, newRow, newCol2, newRow2, overwrite, action, dataOnly, cancel);
            this.parent.RaiseOnScriptDragDropBlock(this.parent, scriptDragDropBlockEvent);
            action = scriptDragDropBlockEvent.action;
            dataOnly = scriptDragDropBlockEvent.dataOnly;
            cancel = scriptDragDropBlockEvent.cancel;
        }
        
        /// <summary>
        /// Same flow as LeaveCell, with cancel held as object.
        /// </summary>
        public virtual void ScriptLeaveCell(int col, int row, int newCol, int newRow, ref object cancel) {
            _DSpreadEvents_ScriptLeaveCellEvent scriptLeaveCellEvent = new _DSpreadEvents_ScriptLeaveCellEvent(col, row, newCol, newRow, cancel);
            this.parent.RaiseOnScriptLeaveCell(this.parent, scriptLeaveCellEvent);
            cancel = scriptLeaveCellEvent.cancel;
        }
        
        /// <summary>
        /// Same flow as LeaveRow: the row flags are inputs and only the object cancel comes back.
        /// </summary>
        public virtual void ScriptLeaveRow(int row, bool rowWasLast, bool rowChanged, bool allCellsHaveData, int newRow, int newRowIsLast, ref object cancel) {
            _DSpreadEvents_ScriptLeaveRowEvent scriptLeaveRowEvent = new _DSpreadEvents_ScriptLeaveRowEvent(row, rowWasLast, rowChanged, allCellsHaveData, newRow, newRowIsLast, cancel);
            this.parent.RaiseOnScriptLeaveRow(this.parent, scriptLeaveRowEvent);
            cancel = scriptLeaveRowEvent.cancel;
        }
        
        /// <summary>
        /// abort is an object here, and no conversion to bool happens in this method.
        /// </summary>
        public virtual void ScriptPrintAbort(ref object abort) {
            _DSpreadEvents_ScriptPrintAbortEvent scriptPrintAbortEvent = new _DSpreadEvents_ScriptPrintAbortEvent(abort);
            this.parent.RaiseOnScriptPrintAbort(this.parent, scriptPrintAbortEvent);
            abort = scriptPrintAbortEvent.abort;
        }
        
        /// <summary>
        /// advanceNext stays a typed bool input, and only cancel is object.
        /// </summary>
        public virtual void ScriptQueryAdvance(bool advanceNext, ref object cancel) {
            _DSpreadEvents_ScriptQueryAdvanceEvent scriptQueryAdvanceEvent = new _DSpreadEvents_ScriptQueryAdvanceEvent(advanceNext, cancel);
            this.parent.RaiseOnScriptQueryAdvance(this.parent, scriptQueryAdvanceEvent);
            cancel = scriptQueryAdvanceEvent.cancel;
        }
        
        /// <summary>
        /// The three outputs are copied back as objects, in the same order as QueryData.
        /// </summary>
        public virtual void ScriptQueryData(int row, int rowsNeeded, ref object rowsLoaded, short direction, ref object atTop, ref object atBottom) {
            _DSpreadEvents_ScriptQueryDataEvent scriptQueryDataEvent = new _DSpreadEvents_ScriptQueryDataEvent(row, rowsNeeded, rowsLoaded, direction, atTop, atBottom);
            this.parent.RaiseOnScriptQueryData(this.parent, scriptQueryDataEvent);
            rowsLoaded = scriptQueryDataEvent.rowsLoaded;
            atTop = scriptQueryDataEvent.atTop;
            atBottom = scriptQueryDataEvent.atBottom;
        }
        
        /// <summary>
        /// Only processed returns, as an object.
        /// </summary>
        public virtual void ScriptPrintMsgBox(string text, int printID, bool openMsgBox, ref object processed) {
            _DSpreadEvents_ScriptPrintMsgBoxEvent scriptPrintMsgBoxEvent = new _DSpreadEvents_ScriptPrintMsgBoxEvent(text, printID, openMsgBox, processed);
            this.parent.RaiseOnScriptPrintMsgBox(this.parent, scriptPrintMsgBoxEvent);
            processed = scriptPrintMsgBoxEvent.processed;
        }
        
        /// <summary>
        /// All four tip values are object here, so a handler could store a value of any type in
        /// tipWidth and it would be returned unchecked.
        /// </summary>
        public virtual void ScriptTextTipFetch(int col, int row, ref object multiLine, ref object tipWidth, ref object tipText, ref object showTip) {
            _DSpreadEvents_ScriptTextTipFetchEvent scriptTextTipFetchEvent = new _DSpreadEvents_ScriptTextTipFetchEvent(col, row, multiLine, tipWidth, tipText, showTip);
            this.parent.RaiseOnScriptTextTipFetch(this.parent, scriptTextTipFetchEvent);
            multiLine = scriptTextTipFetchEvent.multiLine;
            tipWidth = scriptTextTipFetchEvent.tipWidth;
            tipText = scriptTextTipFetchEvent.tipText;
            showTip = scriptTextTipFetchEvent.showTip;
        }
        
        /// <summary>
        /// effect is the sole value, both in and out.
        /// </summary>
        public virtual void ScriptOLECompleteDrag(ref object effect) {
            _DSpreadEvents_ScriptOLECompleteDragEvent scriptOLECompleteDragEvent = new _DSpreadEvents_ScriptOLECompleteDragEvent(effect);
            this.parent.RaiseOnScriptOLECompleteDrag(this.parent, scriptOLECompleteDragEvent);
            effect = scriptOLECompleteDragEvent.effect;
        }
        
        /// <summary>
        /// Even the coordinates are object here, and all six are written back after the raise.
        /// </summary>
        public virtual void ScriptOLEDragDrop(ref object data, ref object effect, ref object button, ref object shift, ref object x, ref object y) {
            _DSpreadEvents_ScriptOLEDragDropEvent scriptOLEDragDropEvent = new _DSpreadEvents_ScriptOLEDragDropEvent(data, effect, button, shift, x, y);
            this.parent.RaiseOnScriptOLEDragDrop(this.parent, scriptOLEDragDropEvent);
            data = scriptOLEDragDropEvent.data;
            effect = scriptOLEDragDropEvent.effect;
            button = scriptOLEDragDropEvent.button;
            shift = scriptOLEDragDropEvent.shift;
            x = scriptOLEDragDropEvent.x;
            y = scriptOLEDragDropEvent.y;
        }
        
        /// <summary>
        /// Seven object values are copied back, state included.
        /// </summary>
        public virtual void ScriptOLEDragOver(ref object data, ref object effect, ref object button, ref object shift, ref object x, ref object y, ref object state) {
            _DSpreadEvents_ScriptOLEDragOverEvent scriptOLEDragOverEvent = new _DSpreadEvents_ScriptOLEDragOverEvent(data, effect, button, shift, x, y, state);
            this.parent.RaiseOnScriptOLEDragOver(this.parent, scriptOLEDragOverEvent);
            data = scriptOLEDragOverEvent.data;
            effect = scriptOLEDragOverEvent.effect;
            button = scriptOLEDragOverEvent.button;
            shift = scriptOLEDragOverEvent.shift;
            x = scriptOLEDragOverEvent.x;
            y = scriptOLEDragOverEvent.y;
            state = scriptOLEDragOverEvent.state;
        }
        
        /// <summary>
        /// Both values return as objects.
        /// </summary>
        public virtual void ScriptOLEGiveFeedback(ref object effect, ref object defaultCursors) {
            _DSpreadEvents_ScriptOLEGiveFeedbackEvent scriptOLEGiveFeedbackEvent = new _DSpreadEvents_ScriptOLEGiveFeedbackEvent(effect, defaultCursors);
            this.parent.RaiseOnScriptOLEGiveFeedback(this.parent, scriptOLEGiveFeedbackEvent);
            effect = scriptOLEGiveFeedbackEvent.effect;
            defaultCursors = scriptOLEGiveFeedbackEvent.defaultCursors;
        }
        
        /// <summary>
        /// data and allowedEffects are seeded from the control and read back after the raise.
        /// </summary>
        public virtual void ScriptOLEStartDrag(ref object data, ref object allowedEffects) {
            _DSpreadEvents_ScriptOLEStartDragEvent scriptOLEStartDragEvent = new _DSpreadEvents_ScriptOLEStartDragEvent(data, allowedEffects);
            this.parent.RaiseOnScriptOLEStartDrag(this.parent, scriptOLEStartDragEvent);
            data = scriptOLEStartDragEvent.data;
            allowedEffects = scriptOLEStartDragEvent.allowedEffects;
        }
        
        /// <summary>
        /// col and state are typed inputs. defaultAction alone is object and comes back.
        /// </summary>
        public virtual void ScriptBeforeUserSort(int col, int state, ref object defaultAction) {
            _DSpreadEvents_ScriptBeforeUserSortEvent scriptBeforeUserSortEvent = new _DSpreadEvents_ScriptBeforeUserSortEvent(col, state, defaultAction);
            this.parent.RaiseOnScriptBeforeUserSort(this.parent, scriptBeforeUserSortEvent);
            defaultAction = scriptBeforeUserSortEvent.defaultAction;
        }
        
        /// <summary>
        /// shift stays a typed short passed by value, and only keyCode, held as object, comes back.
        /// </summary>
        public virtual void ScriptKeyDown(ref object keyCode, short shift) {
            _DSpreadEvents_ScriptKeyDownEvent scriptKeyDownEvent = new _DSpreadEvents_ScriptKeyDownEvent(keyCode, shift);
            this.parent.RaiseOnScriptKeyDown(this.parent, scriptKeyDownEvent);
            keyCode = scriptKeyDownEvent.keyCode;
        }
        
        /// <summary>
        /// keyAscii is object, so a handler's replacement is returned without conversion here.
        /// </summary>
        public virtual void ScriptKeyPress(ref object keyAscii) {
            _DSpreadEvents_ScriptKeyPressEvent scriptKeyPressEvent = new _DSpreadEvents_ScriptKeyPressEvent(keyAscii);
            this.parent.RaiseOnScriptKeyPress(this.parent, scriptKeyPressEvent);
            keyAscii = scriptKeyPressEvent.keyAscii;
        }
        
        /// <summary>
        /// This matches ScriptKeyDown: the object keyCode returns and shift does not.
        /// </summary>
        public virtual void ScriptKeyUp(ref object keyCode, short shift) {
            _DSpreadEvents_ScriptKeyUpEvent scriptKeyUpEvent = new _DSpreadEvents_ScriptKeyUpEvent(keyCode, shift);
            this.parent.RaiseOnScriptKeyUp(this.parent, scriptKeyUpEvent);
            keyCode = scriptKeyUpEvent.keyCode;
        }
    }
}
