/*
 * Defines, for each event of a hosted control, a handler delegate taking (object sender, e) and an
 * argument class made only of public, writable fields that its single constructor fills from its
 * parameters. A raiser builds one instance from the values it has and invokes the delegate.
 * Handlers get a reference to that instance, so they can overwrite any field, as the LeaveCell
 * handler in Program.Main does with cancel. The Script-prefixed pairs repeat many events but type
 * some fields as object, so those values travel boxed. No type here validates, orders, clamps or
 * converts what it is given.
 */
namespace AxNorneTec {
    
    
    /// <summary>
    /// Every delegate in this file has this shape: the raiser as an untyped object, plus one args
    /// class. When a multicast instance is invoked, each handler in its invocation list receives
    /// the same e reference. A later handler therefore sees, and may overwrite, whatever an earlier
    /// one wrote.
    /// </summary>
    public delegate void _DSpreadEvents_AdvanceEventHandler(object sender, _DSpreadEvents_AdvanceEvent e);
    
    /// <summary>
    /// Holds a single writable flag that the constructor only seeds. A handler that assigns
    /// advanceNext changes what every other holder of this instance reads afterwards.
    /// </summary>
    public class _DSpreadEvents_AdvanceEvent {
        
        public bool advanceNext;
        
        public _DSpreadEvents_AdvanceEvent(bool advanceNext) {
            this.advanceNext = advanceNext;
        }
    }
    
    public delegate void _DSpreadEvents_BlockSelectedEventHandler(object sender, _DSpreadEvents_BlockSelectedEvent e);
    
    /// <summary>
    /// Keeps two column and two row values exactly as given, with no ordering. For example, (5, 1,
    /// 2, 9) stays blockCol 5 and blockCol2 2, so a handler that needs a low-to-high range must
    /// sort each pair itself.
    /// </summary>
    public class _DSpreadEvents_BlockSelectedEvent {
        
        public int blockCol;
        
        public int blockRow;
        
        public int blockCol2;
        
        public int blockRow2;
        
        /// <summary>
        /// The parameters follow the field order, and callers pass them positionally. Because all
        /// four are int, swapping two at a call site still compiles and silently transposes the
        /// block.
        /// </summary>
        public _DSpreadEvents_BlockSelectedEvent(int blockCol, int blockRow, int blockCol2, int blockRow2) {
            this.blockCol = blockCol;
            this.blockRow = blockRow;
            this.blockCol2 = blockCol2;
            this.blockRow2 = blockRow2;
        }
    }
    
    public delegate void _DSpreadEvents_ButtonClickedEventHandler(object sender, _DSpreadEvents_ButtonClickedEvent e);
    
    /// <summary>
    /// buttonDown is a short rather than a bool, so whatever number the raiser passes arrives
    /// unchanged. Handlers compare it as a number instead of testing it for truth.
    /// </summary>
    public class _DSpreadEvents_ButtonClickedEvent {
        
        public int col;
        
        public int row;
        
        public short buttonDown;
        
        public _DSpreadEvents_ButtonClickedEvent(int col, int row, short buttonDown) {
            this.col = col;
            this.row = row;
            this.buttonDown = buttonDown;
        }
    }
    
    public delegate void _DSpreadEvents_ChangeEventHandler(object sender, _DSpreadEvents_ChangeEvent e);
    
    /// <summary>
    /// This is the smallest shape in the file, a col and row pair. Constructing it with (3, 7)
    /// yields col 3 and row 7, and nothing checks that either is positive or within any range.
    /// </summary>
    public class _DSpreadEvents_ChangeEvent {
        
        public int col;
        
        public int row;
        
        public _DSpreadEvents_ChangeEvent(int col, int row) {
            this.col = col;
            this.row = row;
        }
    }
    
    public delegate void _DSpreadEvents_ClickEventHandler(object sender, _DSpreadEvents_ClickEvent e);
    
    /// <summary>
    /// Click, DblClick, Change, EditChange, ComboDropDown, ComboSelChange and UserFormulaEntered
    /// share this two-int layout, but each is a separate class.
    /// </summary>
    public class _DSpreadEvents_ClickEvent {
        
        public int col;
        
        public int row;
        
        public _DSpreadEvents_ClickEvent(int col, int row) {
            this.col = col;
            this.row = row;
        }
    }
    
    public delegate void _DSpreadEvents_ColWidthChangeEventHandler(object sender, _DSpreadEvents_ColWidthChangeEvent e);
    
    /// <summary>
    /// col1 and col2 are passed through untouched. Nothing requires col1 &lt;= col2 or that the two
    /// differ.
    /// </summary>
    public class _DSpreadEvents_ColWidthChangeEvent {
        
        public int col1;
        
        public int col2;
        
        public _DSpreadEvents_ColWidthChangeEvent(int col1, int col2) {
            this.col1 = col1;
            this.col2 = col2;
        }
    }
    
    public delegate void _DSpreadEvents_CustomFunctionEventHandler(object sender, _DSpreadEvents_CustomFunctionEvent e);
    
    /// <summary>
    /// functionName is stored as given, so it may be null or empty. parameterCnt and status are
    /// short, so a caller holding an int must narrow it before constructing the event.
    /// </summary>
    public class _DSpreadEvents_CustomFunctionEvent {
        
        public string functionName;
        
        public short parameterCnt;
        
        public int col;
        
        public int row;
        
        public short status;
        
        public _DSpreadEvents_CustomFunctionEvent(string functionName, short parameterCnt, int col, int row, short status) {
            this.functionName = functionName;
            this.parameterCnt = parameterCnt;
            this.col = col;
            this.row = row;
            this.status = status;
        }
    }
    
    public delegate void _DSpreadEvents_DataColConfigEventHandler(object sender, _DSpreadEvents_DataColConfigEvent e);
    
    /// <summary>
    /// Pairs a col with a dataField string and a short dataType, all stored unchanged. The string
    /// may be null.
    /// </summary>
    public class _DSpreadEvents_DataColConfigEvent {
        
        public int col;
        
        public string dataField;
        
        public short dataType;
        
        public _DSpreadEvents_DataColConfigEvent(int col, string dataField, short dataType) {
            this.col = col;
            this.dataField = dataField;
            this.dataType = dataType;
        }
    }
    
    public delegate void _DSpreadEvents_DataFillEventHandler(object sender, _DSpreadEvents_DataFillEvent e);
    
    /// <summary>
    /// Here cancel is a short, unlike the bool cancel of LeaveCell or LeaveRow, so a handler
    /// assigns a number rather than true. Copying a value between the two shapes needs an explicit
    /// conversion.
    /// </summary>
    public class _DSpreadEvents_DataFillEvent {
        
        public int col;
        
        public int row;
        
        public short dataType;
        
        public short fGetData;
        
        public short cancel;
        
        public _DSpreadEvents_DataFillEvent(int col, int row, short dataType, short fGetData, short cancel) {
            this.col = col;
            this.row = row;
            this.dataType = dataType;
            this.fGetData = fGetData;
            this.cancel = cancel;
        }
    }
    
    /// <summary>
    /// Because DblClickEvent is a distinct type from ClickEvent, a method written for one handler
    /// signature cannot subscribe to the other's delegate, even though the fields match.
    /// </summary>
    public delegate void _DSpreadEvents_DblClickEventHandler(object sender, _DSpreadEvents_DblClickEvent e);
    
    public class _DSpreadEvents_DblClickEvent {
        
        public int col;
        
        public int row;
        
        public _DSpreadEvents_DblClickEvent(int col, int row) {
            this.col = col;
            this.row = row;
        }
    }
    
    public delegate void _DSpreadEvents_DragDropBlockEventHandler(object sender, _DSpreadEvents_DragDropBlockEvent e);
    
    /// <summary>
    /// Carries a source block (col, row, col2, row2) and a target block (newCol, newRow, newCol2,
    /// newRow2), then overwrite, action, dataOnly and cancel. Eight of the twelve constructor
    /// parameters are int, so keep the constructor order identical to the field order when editing.
    /// </summary>
    public class _DSpreadEvents_DragDropBlockEvent {
        
        public int col;
        
        public int row;
        
        public int col2;
        
        public int row2;
        
        public int newCol;
        
        public int newRow;
        
        public int newCol2;
        
        public int newRow2;
        
        public bool overwrite;
        
        public short action;
        
        public bool dataOnly;
        
        public bool cancel;
        
        public _DSpreadEvents_DragDropBlockEvent(int col, int row, int col2, int row2, int newCol, int newRow, int newCol2, int newRow2, bool overwrite, short action, bool dataOnly, bool cancel) {
            this.col = col;
            this.row = row;
            this.col2 = col2;
            this.row2 = row2;
            this.newCol = newCol;
            this.newRow = newRow;
            this.newCol2 = newCol2;
            this.newRow2 = newRow2;
            this.overwrite = overwrite;
            this.action = action;
            this.dataOnly = dataOnly;
            this.cancel = cancel;
        }
    }
    
    public delegate void _DSpreadEvents_DrawItemEventHandler(object sender, _DSpreadEvents_DrawItemEvent e);
    
    /// <summary>
    /// Stores eight ints unchanged. No check keeps left &lt;= right or top &lt;= bottom, so a width
    /// computed as right - left can be zero or negative; for example, left 10 and right 4 gives -6.
    /// </summary>
    public class _DSpreadEvents_DrawItemEvent {
        
        public int col;
        
        public int row;
        
        public int hDC;
        
        public int left;
        
        public int top;
        
        public int right;
        
        public int bottom;
        
        public int style;
        
        public _DSpreadEvents_DrawItemEvent(int col, int row, int hDC, int left, int top, int right, int bottom, int style) {
            this.col = col;
            this.row = row;
            this.hDC = hDC;
            this.left = left;
            this.top = top;
            this.right = right;
            this.bottom = bottom;
            this.style = style;
        }
    }
    
    public delegate void _DSpreadEvents_EditErrorEventHandler(object sender, _DSpreadEvents_EditErrorEvent e);
    
    /// <summary>
    /// editError arrives as a short, and this type gives no meaning to any of its values.
    /// </summary>
    public class _DSpreadEvents_EditErrorEvent {
        
        public int col;
        
        public int row;
        
        public short editError;
        
        public _DSpreadEvents_EditErrorEvent(int col, int row, short editError) {
            this.col = col;
            this.row = row;
            this.editError = editError;
        }
    }
    
    public delegate void _DSpreadEvents_EditModeEventHandler(object sender, _DSpreadEvents_EditModeEvent e);
    
    /// <summary>
    /// mode is a short and changeMade a bool. The constructor seeds both, and a handler may
    /// reassign either one.
    /// </summary>
    public class _DSpreadEvents_EditModeEvent {
        
        public int col;
        
        public int row;
        
        public short mode;
        
        public bool changeMade;
        
        public _DSpreadEvents_EditModeEvent(int col, int row, short mode, bool changeMade) {
            this.col = col;
            this.row = row;
            this.mode = mode;
            this.changeMade = changeMade;
        }
    }
    
    public delegate void _DSpreadEvents_EnterRowEventHandler(object sender, _DSpreadEvents_EnterRowEvent e);
    
    /// <summary>
    /// rowIsLast is an int, not a bool. This matches the int newRowIsLast of LeaveRow but not its
    /// bool rowWasLast, so handlers must compare these fields by their actual types.
    /// </summary>
    public class _DSpreadEvents_EnterRowEvent {
        
        public int row;
        
        public int rowIsLast;
        
        public _DSpreadEvents_EnterRowEvent(int row, int rowIsLast) {
            this.row = row;
            this.rowIsLast = rowIsLast;
        }
    }
    
    public delegate void _DSpreadEvents_LeaveCellEventHandler(object sender, _DSpreadEvents_LeaveCellEvent e);
    
    /// <summary>
    /// This is the shape Program.Main drives. It holds the col and row being left, the target
    /// newCol and newRow, and a bool cancel seeded from the caller's value. In the example the seed
    /// is false, and the handler sets e.cancel to true on the instance it receives.
    /// </summary>
    public class _DSpreadEvents_LeaveCellEvent {
        
        public int col;
        
        public int row;
        
        public int newCol;
        
        public int newRow;
        
        /// <summary>
        /// Each write lands on the one shared instance, so with two handlers the last assignment
        /// wins. If the first sets true and the second sets false, any reader afterwards sees
        /// false.
        /// </summary>
        public bool cancel;
        
        public _DSpreadEvents_LeaveCellEvent(int col, int row, int newCol, int newRow, bool cancel) {
            this.col = col;
            this.row = row;
            this.newCol = newCol;
            this.newRow = newRow;
            this.cancel = cancel;
        }
    }
    
    public delegate void _DSpreadEvents_LeaveRowEventHandler(object sender, _DSpreadEvents_LeaveRowEvent e);
    
    /// <summary>
    /// Mixes a bool rowWasLast with an int newRowIsLast. Neither indicator is derived from row or
    /// newRow; both are stored exactly as passed.
    /// </summary>
    public class _DSpreadEvents_LeaveRowEvent {
        
        public int row;
        
        public bool rowWasLast;
        
        public bool rowChanged;
        
        public bool allCellsHaveData;
        
        public int newRow;
        
        public int newRowIsLast;
        
        public bool cancel;
        
        public _DSpreadEvents_LeaveRowEvent(int row, bool rowWasLast, bool rowChanged, bool allCellsHaveData, int newRow, int newRowIsLast, bool cancel) {
            this.row = row;
            this.rowWasLast = rowWasLast;
            this.rowChanged = rowChanged;
            this.allCellsHaveData = allCellsHaveData;
            this.newRow = newRow;
            this.newRowIsLast = newRowIsLast;
            this.cancel = cancel;
        }
    }
    
    public delegate void _DSpreadEvents_PrintAbortEventHandler(object sender, _DSpreadEvents_PrintAbortEvent e);
    
    /// <summary>
    /// abort is a single writable bool. Any assignment by a handler replaces the caller's seed, so
    /// a handler that wants to leave the decision alone must not assign it.
    /// </summary>
    public class _DSpreadEvents_PrintAbortEvent {
        
        public bool abort;
        
        public _DSpreadEvents_PrintAbortEvent(bool abort) {
            this.abort = abort;
        }
    }
    
    public delegate void _DSpreadEvents_QueryAdvanceEventHandler(object sender, _DSpreadEvents_QueryAdvanceEvent e);
    
    /// <summary>
    /// advanceNext and cancel are set independently, and nothing ties them together, so both may be
    /// true at once.
    /// </summary>
    public class _DSpreadEvents_QueryAdvanceEvent {
        
        public bool advanceNext;
        
        public bool cancel;
        
        public _DSpreadEvents_QueryAdvanceEvent(bool advanceNext, bool cancel) {
            this.advanceNext = advanceNext;
            this.cancel = cancel;
        }
    }
    
    public delegate void _DSpreadEvents_QueryDataEventHandler(object sender, _DSpreadEvents_QueryDataEvent e);
    
    /// <summary>
    /// The counts are plain, unchecked ints. rowsLoaded may be negative or exceed rowsNeeded, and
    /// atTop and atBottom may both be true. A handler that assigns rowsLoaded, atTop or atBottom
    /// changes the instance the raiser still holds.
    /// </summary>
    public class _DSpreadEvents_QueryDataEvent {
        
        public int row;
        
        public int rowsNeeded;
        
        public int rowsLoaded;
        
        public short direction;
        
        public bool atTop;
        
        public bool atBottom;
        
        public _DSpreadEvents_QueryDataEvent(int row, int rowsNeeded, int rowsLoaded, short direction, bool atTop, bool atBottom) {
            this.row = row;
            this.rowsNeeded = rowsNeeded;
            this.rowsLoaded = rowsLoaded;
            this.direction = direction;
            this.atTop = atTop;
            this.atBottom = atBottom;
        }
    }
    
    public delegate void _DSpreadEvents_RightClickEventHandler(object sender, _DSpreadEvents_RightClickEvent e);
    
    /// <summary>
    /// Unlike the col-first classes here, the short clickType comes first, then col and row, then
    /// mouseX and mouseY. Callers must follow this order, because three adjacent int positions
    /// would accept a swap silently.
    /// </summary>
    public class _DSpreadEvents_RightClickEvent {
        
        public short clickType;
        
        public int col;
        
        public int row;
        
        public int mouseX;
        
        public int mouseY;
        
        public _DSpreadEvents_RightClickEvent(short clickType, int col, int row, int mouseX, int mouseY) {
            this.clickType = clickType;
            this.col = col;
            this.row = row;
            this.mouseX = mouseX;
            this.mouseY = mouseY;
        }
    }
    
    public delegate void _DSpreadEvents_RowHeightChangeEventHandler(object sender, _DSpreadEvents_RowHeightChangeEvent e);
    
    /// <summary>
    /// Mirrors ColWidthChange with row1 and row2, and likewise enforces no ordering between them.
    /// </summary>
    public class _DSpreadEvents_RowHeightChangeEvent {
        
        public int row1;
        
        public int row2;
        
        public _DSpreadEvents_RowHeightChangeEvent(int row1, int row2) {
            this.row1 = row1;
            this.row2 = row2;
        }
    }
    
    public delegate void _DSpreadEvents_SelChangeEventHandler(object sender, _DSpreadEvents_SelChangeEvent e);
    
    /// <summary>
    /// Adds curCol and curRow to the four block values of BlockSelected. Nothing requires the
    /// current position to lie inside the block.
    /// </summary>
    public class _DSpreadEvents_SelChangeEvent {
        
        public int blockCol;
        
        public int blockRow;
        
        public int blockCol2;
        
        public int blockRow2;
        
        public int curCol;
        
        public int curRow;
        
        public _DSpreadEvents_SelChangeEvent(int blockCol, int blockRow, int blockCol2, int blockRow2, int curCol, int curRow) {
            this.blockCol = blockCol;
            this.blockRow = blockRow;
            this.blockCol2 = blockCol2;
            this.blockRow2 = blockRow2;
            this.curCol = curCol;
            this.curRow = curRow;
        }
    }
    
    public delegate void _DSpreadEvents_TopLeftChangeEventHandler(object sender, _DSpreadEvents_TopLeftChangeEvent e);
    
    /// <summary>
    /// Keeps both old and new values so a handler can compute the shift. For example, oldLeft 4 and
    /// newLeft 9 give a move of 5, and an unchanged newTop gives 0. The constructor does not
    /// require the values to differ.
    /// </summary>
    public class _DSpreadEvents_TopLeftChangeEvent {
        
        public int oldLeft;
        
        public int oldTop;
        
        public int newLeft;
        
        public int newTop;
        
        public _DSpreadEvents_TopLeftChangeEvent(int oldLeft, int oldTop, int newLeft, int newTop) {
            this.oldLeft = oldLeft;
            this.oldTop = oldTop;
            this.newLeft = newLeft;
            this.newTop = newTop;
        }
    }
    
    public delegate void _DSpreadEvents_UserFormulaEnteredEventHandler(object sender, _DSpreadEvents_UserFormulaEnteredEvent e);
    
    public class _DSpreadEvents_UserFormulaEnteredEvent {
        
        public int col;
        
        public int row;
        
        public _DSpreadEvents_UserFormulaEnteredEvent(int col, int row) {
            this.col = col;
            this.row = row;
        }
    }
    
    public delegate void _DSpreadEvents_VirtualClearDataEventHandler(object sender, _DSpreadEvents_VirtualClearDataEvent e);
    
    /// <summary>
    /// The type does no arithmetic on row or rowsBeingCleared. It accepts zero or negative counts
    /// as given.
    /// </summary>
    public class _DSpreadEvents_VirtualClearDataEvent {
        
        public int row;
        
        public int rowsBeingCleared;
        
        public _DSpreadEvents_VirtualClearDataEvent(int row, int rowsBeingCleared) {
            this.row = row;
            this.rowsBeingCleared = rowsBeingCleared;
        }
    }
    
    public delegate void _DSpreadEvents_PrintMsgBoxEventHandler(object sender, _DSpreadEvents_PrintMsgBoxEvent e);
    
    /// <summary>
    /// text may be null and printID is stored unchanged. openMsgBox and processed are independent
    /// writable bools.
    /// </summary>
    public class _DSpreadEvents_PrintMsgBoxEvent {
        
        public string text;
        
        public int printID;
        
        public bool openMsgBox;
        
        public bool processed;
        
        public _DSpreadEvents_PrintMsgBoxEvent(string text, int printID, bool openMsgBox, bool processed) {
            this.text = text;
            this.printID = printID;
            this.openMsgBox = openMsgBox;
            this.processed = processed;
        }
    }
    
    public delegate void _DSpreadEvents_ComboCloseUpEventHandler(object sender, _DSpreadEvents_ComboCloseUpEvent e);
    
    /// <summary>
    /// selChange is a short rather than a bool, so it can hold any value in the short range.
    /// </summary>
    public class _DSpreadEvents_ComboCloseUpEvent {
        
        public int col;
        
        public int row;
        
        public short selChange;
        
        public _DSpreadEvents_ComboCloseUpEvent(int col, int row, short selChange) {
            this.col = col;
            this.row = row;
            this.selChange = selChange;
        }
    }
    
    public delegate void _DSpreadEvents_ComboDropDownEventHandler(object sender, _DSpreadEvents_ComboDropDownEvent e);
    
    public class _DSpreadEvents_ComboDropDownEvent {
        
        public int col;
        
        public int row;
        
        public _DSpreadEvents_ComboDropDownEvent(int col, int row) {
            this.col = col;
            this.row = row;
        }
    }
    
    public delegate void _DSpreadEvents_ComboSelChangeEventHandler(object sender, _DSpreadEvents_ComboSelChangeEvent e);
    
    public class _DSpreadEvents_ComboSelChangeEvent {
        
        public int col;
        
        public int row;
        
        public _DSpreadEvents_ComboSelChangeEvent(int col, int row) {
            this.col = col;
            this.row = row;
        }
    }
    
    public delegate void _DSpreadEvents_TextTipFetchEventHandler(object sender, _DSpreadEvents_TextTipFetchEvent e);
    
    /// <summary>
    /// multiLine, tipWidth, tipText and showTip are all seeded from the caller, and a handler may
    /// replace any of them. tipText may be null.
    /// </summary>
    public class _DSpreadEvents_TextTipFetchEvent {
        
        public int col;
        
        public int row;
        
        public short multiLine;
        
        public int tipWidth;
        
        public string tipText;
        
        public bool showTip;
        
        public _DSpreadEvents_TextTipFetchEvent(int col, int row, short multiLine, int tipWidth, string tipText, bool showTip) {
            this.col = col;
            this.row = row;
            this.multiLine = multiLine;
            this.tipWidth = tipWidth;
            this.tipText = tipText;
            this.showTip = showTip;
        }
    }
    
    public delegate void _DSpreadEvents_EditChangeEventHandler(object sender, _DSpreadEvents_EditChangeEvent e);
    
    public class _DSpreadEvents_EditChangeEvent {
        
        public int col;
        
        public int row;
        
        public _DSpreadEvents_EditChangeEvent(int col, int row) {
            this.col = col;
            this.row = row;
        }
    }
    
    public delegate void _DSpreadEvents_OLECompleteDragEventHandler(object sender, _DSpreadEvents_OLECompleteDragEvent e);
    
    /// <summary>
    /// effect is an int here but an object in ScriptOLECompleteDragEvent. Code serving both shapes
    /// must unbox or convert the Script one.
    /// </summary>
    public class _DSpreadEvents_OLECompleteDragEvent {
        
        public int effect;
        
        public _DSpreadEvents_OLECompleteDragEvent(int effect) {
            this.effect = effect;
        }
    }
    
    public delegate void _DSpreadEvents_OLEDragDropEventHandler(object sender, _DSpreadEvents_OLEDragDropEvent e);
    
    /// <summary>
    /// data is stored exactly as the caller passes it. x and y are float, unlike the int
    /// coordinates of the mouse classes, so casting to int truncates; for example, 12.7f becomes
    /// 12.
    /// </summary>
    public class _DSpreadEvents_OLEDragDropEvent {
        
        public NorneTec.fpDataObject data;
        
        public int effect;
        
        public short button;
        
        public short shift;
        
        public float x;
        
        public float y;
        
        public _DSpreadEvents_OLEDragDropEvent(NorneTec.fpDataObject data, int effect, short button, short shift, float x, float y) {
            this.data = data;
            this.effect = effect;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }
    
    public delegate void _DSpreadEvents_OLEDragOverEventHandler(object sender, _DSpreadEvents_OLEDragOverEvent e);
    
    /// <summary>
    /// Has the same six fields as OLEDragDrop, plus a short state appended last. The first six
    /// constructor parameters therefore keep the DragDrop order.
    /// </summary>
    public class _DSpreadEvents_OLEDragOverEvent {
        
        public NorneTec.fpDataObject data;
        
        public int effect;
        
        public short button;
        
        public short shift;
        
        public float x;
        
        public float y;
        
        public short state;
        
        public _DSpreadEvents_OLEDragOverEvent(NorneTec.fpDataObject data, int effect, short button, short shift, float x, float y, short state) {
            this.data = data;
            this.effect = effect;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
            this.state = state;
        }
    }
    
    public delegate void _DSpreadEvents_OLEGiveFeedbackEventHandler(object sender, _DSpreadEvents_OLEGiveFeedbackEvent e);
    
    /// <summary>
    /// effect and defaultCursors are independent, and the constructor derives neither from the
    /// other.
    /// </summary>
    public class _DSpreadEvents_OLEGiveFeedbackEvent {
        
        public int effect;
        
        public bool defaultCursors;
        
        public _DSpreadEvents_OLEGiveFeedbackEvent(int effect, bool defaultCursors) {
            this.effect = effect;
            this.defaultCursors = defaultCursors;
        }
    }
    
    public delegate void _DSpreadEvents_OLESetDataEventHandler(object sender, _DSpreadEvents_OLESetDataEvent e);
    
    /// <summary>
    /// Pairs the data value with a short dataFormat, both stored as passed.
    /// </summary>
    public class _DSpreadEvents_OLESetDataEvent {
        
        public NorneTec.fpDataObject data;
        
        public short dataFormat;
        
        public _DSpreadEvents_OLESetDataEvent(NorneTec.fpDataObject data, short dataFormat) {
            this.data = data;
            this.dataFormat = dataFormat;
        }
    }
    
    public delegate void _DSpreadEvents_OLEStartDragEventHandler(object sender, _DSpreadEvents_OLEStartDragEvent e);
    
    /// <summary>
    /// allowedEffects is a plain int, seeded by the caller and writable by any handler that
    /// receives this instance.
    /// </summary>
    public class _DSpreadEvents_OLEStartDragEvent {
        
        public NorneTec.fpDataObject data;
        
        public int allowedEffects;
        
        public _DSpreadEvents_OLEStartDragEvent(NorneTec.fpDataObject data, int allowedEffects) {
            this.data = data;
            this.allowedEffects = allowedEffects;
        }
    }
    
    public delegate void _DSpreadEvents_BeforeUserSortEventHandler(object sender, _DSpreadEvents_BeforeUserSortEvent e);
    
    /// <summary>
    /// All three fields are int here, while the Script variant turns defaultAction into an object.
    /// state and defaultAction are stored without interpretation.
    /// </summary>
    public class _DSpreadEvents_BeforeUserSortEvent {
        
        public int col;
        
        public int state;
        
        public int defaultAction;
        
        public _DSpreadEvents_BeforeUserSortEvent(int col, int state, int defaultAction) {
            this.col = col;
            this.state = state;
            this.defaultAction = defaultAction;
        }
    }
    
    public delegate void _DSpreadEvents_AfterUserSortEventHandler(object sender, _DSpreadEvents_AfterUserSortEvent e);
    
    public class _DSpreadEvents_AfterUserSortEvent {
        
        public int col;
        
        public _DSpreadEvents_AfterUserSortEvent(int col) {
            this.col = col;
        }
    }
    
    public delegate void _DSpreadEvents_KeyDownEventHandler(object sender, _DSpreadEvents_KeyDownEvent e);
    
    /// <summary>
    /// keyCode and shift are both short. ScriptKeyDownEvent keeps shift as a short but makes
    /// keyCode an object, so one routine cannot read keyCode the same way from both shapes.
    /// </summary>
    public class _DSpreadEvents_KeyDownEvent {
        
        public short keyCode;
        
        public short shift;
        
        public _DSpreadEvents_KeyDownEvent(short keyCode, short shift) {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }
    
    public delegate void _DSpreadEvents_KeyPressEventHandler(object sender, _DSpreadEvents_KeyPressEvent e);
    
    /// <summary>
    /// keyAscii is a short, so assigning an int variable to it needs an explicit (short) cast. In
    /// an unchecked context, 40000 wraps to -25536.
    /// </summary>
    public class _DSpreadEvents_KeyPressEvent {
        
        public short keyAscii;
        
        public _DSpreadEvents_KeyPressEvent(short keyAscii) {
            this.keyAscii = keyAscii;
        }
    }
    
    public delegate void _DSpreadEvents_KeyUpEventHandler(object sender, _DSpreadEvents_KeyUpEvent e);
    
    public class _DSpreadEvents_KeyUpEvent {
        
        public short keyCode;
        
        public short shift;
        
        public _DSpreadEvents_KeyUpEvent(short keyCode, short shift) {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }
    
    public delegate void _DSpreadEvents_MouseDownEventHandler(object sender, _DSpreadEvents_MouseDownEvent e);
    
    /// <summary>
    /// MouseDown, MouseMove and MouseUp share exactly this layout: short button and shift, int x
    /// and y. They are still separate classes, so an instance of one cannot be passed where another
    /// is expected.
    /// </summary>
    public class _DSpreadEvents_MouseDownEvent {
        
        public short button;
        
        public short shift;
        
        public int x;
        
        public int y;
        
        public _DSpreadEvents_MouseDownEvent(short button, short shift, int x, int y) {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }
    
    public delegate void _DSpreadEvents_MouseMoveEventHandler(object sender, _DSpreadEvents_MouseMoveEvent e);
    
    public class _DSpreadEvents_MouseMoveEvent {
        
        public short button;
        
        public short shift;
        
        public int x;
        
        public int y;
        
        public _DSpreadEvents_MouseMoveEvent(short button, short shift, int x, int y) {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }
    
    public delegate void _DSpreadEvents_MouseUpEventHandler(object sender, _DSpreadEvents_MouseUpEvent e);
    
    public class _DSpreadEvents_MouseUpEvent {
        
        public short button;
        
        public short shift;
        
        public int x;
        
        public int y;
        
        public _DSpreadEvents_MouseUpEvent(short button, short shift, int x, int y) {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptCustomFunctionEventHandler(object sender, _DSpreadEvents_ScriptCustomFunctionEvent e);
    
    /// <summary>
    /// Matches CustomFunctionEvent except that status is an object. If a handler sets e.status = 1,
    /// that stores a boxed int, and (short)e.status then throws InvalidCastException, because
    /// unboxing requires the exact type.
    /// </summary>
    public class _DSpreadEvents_ScriptCustomFunctionEvent {
        
        public string functionName;
        
        public short parameterCnt;
        
        public int col;
        
        public int row;
        
        public object status;
        
        public _DSpreadEvents_ScriptCustomFunctionEvent(string functionName, short parameterCnt, int col, int row, object status) {
            this.functionName = functionName;
            this.parameterCnt = parameterCnt;
            this.col = col;
            this.row = row;
            this.status = status;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptDataFillEventHandler(object sender, _DSpreadEvents_ScriptDataFillEvent e);
    
    /// <summary>
    /// cancel is an object, so it may hold a boxed short, a boxed bool or null, depending on what
    /// the caller and handlers store. Readers should test its type before unboxing.
    /// </summary>
    public class _DSpreadEvents_ScriptDataFillEvent {
        
        public int col;
        
        public int row;
        
        public short dataType;
        
        public short fGetData;
        
        public object cancel;
        
        public _DSpreadEvents_ScriptDataFillEvent(int col, int row, short dataType, short fGetData, object cancel) {
            this.col = col;
            this.row = row;
            this.dataType = dataType;
            this.fGetData = fGetData;
            this.cancel = cancel;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptDragDropBlockEventHandler(object sender, _DSpreadEvents_ScriptDragDropBlockEvent e);
    
    /// <summary>
    /// The eight int coordinates and the bool overwrite stay typed, while action, dataOnly and
    /// cancel become objects. All three start as whatever the caller passes, including null.
    /// </summary>
    public class _DSpreadEvents_ScriptDragDropBlockEvent {
        
        public int col;
        
        public int row;
        
        public int col2;
        
        public int row2;
        
        public int newCol;
        
        public int newRow;
        
        public int newCol2;
        
        public int newRow2;
        
        public bool overwrite;
        
        public object action;
        
        public object dataOnly;
        
        public object cancel;
        
        public _DSpreadEvents_ScriptDragDropBlockEvent(int col, int row, int col2, int row2, int newCol, int newRow, int newCol2, int newRow2, bool overwrite, object action, object dataOnly, object cancel) {
            this.col = col;
            this.row = row;
            this.col2 = col2;
            this.row2 = row2;
            this.newCol = newCol;
            this.newRow = newRow;
            this.newCol2 = newCol2;
            this.newRow2 = newRow2;
            this.overwrite = overwrite;
            this.action = action;
            this.dataOnly = dataOnly;
            this.cancel = cancel;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptLeaveCellEventHandler(object sender, _DSpreadEvents_ScriptLeaveCellEvent e);
    
    /// <summary>
    /// Here cancel is an object. A handler writing e.cancel = true stores a boxed bool, and
    /// (bool)e.cancel reads it back as true. If null is left there, that same cast throws
    /// NullReferenceException.
    /// </summary>
    public class _DSpreadEvents_ScriptLeaveCellEvent {
        
        public int col;
        
        public int row;
        
        public int newCol;
        
        public int newRow;
        
        public object cancel;
        
        public _DSpreadEvents_ScriptLeaveCellEvent(int col, int row, int newCol, int newRow, object cancel) {
            this.col = col;
            this.row = row;
            this.newCol = newCol;
            this.newRow = newRow;
            this.cancel = cancel;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptLeaveRowEventHandler(object sender, _DSpreadEvents_ScriptLeaveRowEvent e);
    
    /// <summary>
    /// Differs from LeaveRowEvent only in cancel, which becomes an object. The row fields keep
    /// their bool and int types.
    /// </summary>
    public class _DSpreadEvents_ScriptLeaveRowEvent {
        
        public int row;
        
        public bool rowWasLast;
        
        public bool rowChanged;
        
        public bool allCellsHaveData;
        
        public int newRow;
        
        public int newRowIsLast;
        
        public object cancel;
        
        public _DSpreadEvents_ScriptLeaveRowEvent(int row, bool rowWasLast, bool rowChanged, bool allCellsHaveData, int newRow, int newRowIsLast, object cancel) {
            this.row = row;
            this.rowWasLast = rowWasLast;
            this.rowChanged = rowChanged;
            this.allCellsHaveData = allCellsHaveData;
            this.newRow = newRow;
            this.newRowIsLast = newRowIsLast;
            this.cancel = cancel;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptPrintAbortEventHandler(object sender, _DSpreadEvents_ScriptPrintAbortEvent e);
    
    /// <summary>
    /// abort is an object and starts as whatever the caller passes, which may be null.
    /// </summary>
    public class _DSpreadEvents_ScriptPrintAbortEvent {
        
        public object abort;
        
        public _DSpreadEvents_ScriptPrintAbortEvent(object abort) {
            this.abort = abort;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptQueryAdvanceEventHandler(object sender, _DSpreadEvents_ScriptQueryAdvanceEvent e);
    
    /// <summary>
    /// advanceNext stays a bool while cancel is an object. A reader must therefore unbox only
    /// cancel.
    /// </summary>
    public class _DSpreadEvents_ScriptQueryAdvanceEvent {
        
        public bool advanceNext;
        
        public object cancel;
        
        public _DSpreadEvents_ScriptQueryAdvanceEvent(bool advanceNext, object cancel) {
            this.advanceNext = advanceNext;
            this.cancel = cancel;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptQueryDataEventHandler(object sender, _DSpreadEvents_ScriptQueryDataEvent e);
    
    /// <summary>
    /// row, rowsNeeded and direction stay typed, while rowsLoaded, atTop and atBottom become
    /// objects. If a handler writes rowsLoaded = 5, that stores a boxed int, which must be unboxed
    /// as int, not as long.
    /// </summary>
    public class _DSpreadEvents_ScriptQueryDataEvent {
        
        public int row;
        
        public int rowsNeeded;
        
        public object rowsLoaded;
        
        public short direction;
        
        public object atTop;
        
        public object atBottom;
        
        public _DSpreadEvents_ScriptQueryDataEvent(int row, int rowsNeeded, object rowsLoaded, short direction, object atTop, object atBottom) {
            this.row = row;
            this.rowsNeeded = rowsNeeded;
            this.rowsLoaded = rowsLoaded;
            this.direction = direction;
            this.atTop = atTop;
            this.atBottom = atBottom;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptPrintMsgBoxEventHandler(object sender, _DSpreadEvents_ScriptPrintMsgBoxEvent e);
    
    /// <summary>
    /// Only processed becomes an object; text, printID and openMsgBox keep the types of
    /// PrintMsgBoxEvent.
    /// </summary>
    public class _DSpreadEvents_ScriptPrintMsgBoxEvent {
        
        public string text;
        
        public int printID;
        
        public bool openMsgBox;
        
        public object processed;
        
        public _DSpreadEvents_ScriptPrintMsgBoxEvent(string text, int printID, bool openMsgBox, object processed) {
            this.text = text;
            this.printID = printID;
            this.openMsgBox = openMsgBox;
            this.processed = processed;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptTextTipFetchEventHandler(object sender, _DSpreadEvents_ScriptTextTipFetchEvent e);
    
    /// <summary>
    /// Every field after col and row is an object, so tipText may hold a non-string and tipWidth a
    /// non-int. Casting (string)e.tipText throws InvalidCastException on a boxed number, but yields
    /// null when the field is null.
    /// </summary>
    public class _DSpreadEvents_ScriptTextTipFetchEvent {
        
        public int col;
        
        public int row;
        
        public object multiLine;
        
        public object tipWidth;
        
        public object tipText;
        
        public object showTip;
        
        public _DSpreadEvents_ScriptTextTipFetchEvent(int col, int row, object multiLine, object tipWidth, object tipText, object showTip) {
            this.col = col;
            this.row = row;
            this.multiLine = multiLine;
            this.tipWidth = tipWidth;
            this.tipText = tipText;
            this.showTip = showTip;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptOLECompleteDragEventHandler(object sender, _DSpreadEvents_ScriptOLECompleteDragEvent e);
    
    /// <summary>
    /// The single effect value is an object, so it is unboxed by its stored type rather than read
    /// as an int.
    /// </summary>
    public class _DSpreadEvents_ScriptOLECompleteDragEvent {
        
        public object effect;
        
        public _DSpreadEvents_ScriptOLECompleteDragEvent(object effect) {
            this.effect = effect;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptOLEDragDropEventHandler(object sender, _DSpreadEvents_ScriptOLEDragDropEvent e);
    
    /// <summary>
    /// All six fields are objects, x and y included. If a float is stored and read back with (int),
    /// the unboxing throws InvalidCastException instead of truncating, so unbox as float first and
    /// then cast.
    /// </summary>
    public class _DSpreadEvents_ScriptOLEDragDropEvent {
        
        public object data;
        
        public object effect;
        
        public object button;
        
        public object shift;
        
        public object x;
        
        public object y;
        
        public _DSpreadEvents_ScriptOLEDragDropEvent(object data, object effect, object button, object shift, object x, object y) {
            this.data = data;
            this.effect = effect;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptOLEDragOverEventHandler(object sender, _DSpreadEvents_ScriptOLEDragOverEvent e);
    
    /// <summary>
    /// Like ScriptOLEDragDrop, with state appended last and also typed as an object.
    /// </summary>
    public class _DSpreadEvents_ScriptOLEDragOverEvent {
        
        public object data;
        
        public object effect;
        
        public object button;
        
        public object shift;
        
        public object x;
        
        public object y;
        
        public object state;
        
        public _DSpreadEvents_ScriptOLEDragOverEvent(object data, object effect, object button, object shift, object x, object y, object state) {
            this.data = data;
            this.effect = effect;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
            this.state = state;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptOLEGiveFeedbackEventHandler(object sender, _DSpreadEvents_ScriptOLEGiveFeedbackEvent e);
    
    /// <summary>
    /// effect and defaultCursors are both objects and are set independently of each other.
    /// </summary>
    public class _DSpreadEvents_ScriptOLEGiveFeedbackEvent {
        
        public object effect;
        
        public object defaultCursors;
        
        public _DSpreadEvents_ScriptOLEGiveFeedbackEvent(object effect, object defaultCursors) {
            this.effect = effect;
            this.defaultCursors = defaultCursors;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptOLEStartDragEventHandler(object sender, _DSpreadEvents_ScriptOLEStartDragEvent e);
    
    /// <summary>
    /// Both data and allowedEffects are objects, each stored exactly as passed.
    /// </summary>
    public class _DSpreadEvents_ScriptOLEStartDragEvent {
        
        public object data;
        
        public object allowedEffects;
        
        public _DSpreadEvents_ScriptOLEStartDragEvent(object data, object allowedEffects) {
            this.data = data;
            this.allowedEffects = allowedEffects;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptBeforeUserSortEventHandler(object sender, _DSpreadEvents_ScriptBeforeUserSortEvent e);
    
    /// <summary>
    /// col and state stay int; only defaultAction is an object.
    /// </summary>
    public class _DSpreadEvents_ScriptBeforeUserSortEvent {
        
        public int col;
        
        public int state;
        
        public object defaultAction;
        
        public _DSpreadEvents_ScriptBeforeUserSortEvent(int col, int state, object defaultAction) {
            this.col = col;
            this.state = state;
            this.defaultAction = defaultAction;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptKeyDownEventHandler(object sender, _DSpreadEvents_ScriptKeyDownEvent e);
    
    /// <summary>
    /// keyCode is an object while shift remains a short, matching the typed KeyDownEvent only in
    /// that one field.
    /// </summary>
    public class _DSpreadEvents_ScriptKeyDownEvent {
        
        public object keyCode;
        
        public short shift;
        
        public _DSpreadEvents_ScriptKeyDownEvent(object keyCode, short shift) {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptKeyPressEventHandler(object sender, _DSpreadEvents_ScriptKeyPressEvent e);
    
    /// <summary>
    /// keyAscii is an object. Assigning (short)0 stores a boxed short, while assigning 0 stores a
    /// boxed int, and each unboxes only as its own type.
    /// </summary>
    public class _DSpreadEvents_ScriptKeyPressEvent {
        
        public object keyAscii;
        
        public _DSpreadEvents_ScriptKeyPressEvent(object keyAscii) {
            this.keyAscii = keyAscii;
        }
    }
    
    public delegate void _DSpreadEvents_ScriptKeyUpEventHandler(object sender, _DSpreadEvents_ScriptKeyUpEvent e);
    
    /// <summary>
    /// Mirrors ScriptKeyDownEvent: an object keyCode and a short shift, in the same constructor
    /// order.
    /// </summary>
    public class _DSpreadEvents_ScriptKeyUpEvent {
        
        public object keyCode;
        
        public short shift;
        
        public _DSpreadEvents_ScriptKeyUpEvent(object keyCode, short shift) {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }
}
