/*
 * Hosts an ActiveX spreadsheet control on Windows Forms through a partial AxHost subclass, and
 * turns off the missing-XML-comment warning for public members until the restore at the end. Each
 * public method checks that the control interface in ocx has been attached, then passes its
 * arguments on unchanged and returns whatever the control returns, letting the control fill any
 * ref arguments. AxHost drives the setup and teardown: AttachInterfaces stores the interface in
 * ocx, CreateSink connects an event multicaster to the control's event interface, and DetachSink
 * cuts that connection. The internal RaiseOn methods hand an event object to the matching public
 * event and do nothing when no handler is attached.
 */
#pragma warning disable 1591

namespace AxNorneTec {
    public partial class AxfpSpread : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// Throws InvalidActiveXStateException, carrying this method's name and MethodInvoke, while
        /// ocx is null, which holds until AttachInterfaces has stored the control interface.
        /// Otherwise the six ref arguments go to the control, which can overwrite each of them, and
        /// its bool comes back as is. Because ref passes values both ways, whatever the caller's
        /// variables hold beforehand also reaches the control.
        /// </summary>
        public virtual bool GetTextTipAppearance(ref string fontName, ref short fontSize, ref bool fontBold, ref bool fontItalic, ref int backColor, ref int foreColor) {
            // Every wrapper from here through get_ColWidth opens with this same test, and each
            // passes its own name as the exception's first argument, so the exception tells which
            // call came before the interface was attached.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetTextTipAppearance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetTextTipAppearance(ref fontName, ref fontSize, ref fontBold, ref fontItalic, ref backColor, ref foreColor);
        }
        
        /// <summary>
        /// All six strings go to the control in one call and nothing is returned. The wrapper
        /// therefore reports no result, and how each string is read is left entirely to the
        /// control.
        /// </summary>
        public virtual void SetCalText(string shortDays, string longDays, string shortMonths, string longMonths, string okText, string cancelText) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCalText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetCalText(shortDays, longDays, shortMonths, longMonths, okText, cancelText);
        }
        
        /// <summary>
        /// Cells are addressed column first, then row, and that col, row order holds for every cell
        /// method in this file, including the ref outputs of GetCellFromScreenCoord and
        /// CFGetCellParam. The control's bool is returned unchanged.
        /// </summary>
        public virtual bool SetInteger(int col, int row, int value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetInteger", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetInteger(col, row, value);
        }
        
        /// <summary>
        /// The caller supplies a variable through ref, and the control writes the cell's integer
        /// into it. The variable's earlier content is also passed in, and the bool result is the
        /// control's own.
        /// </summary>
        public virtual bool GetInteger(int col, int row, ref int value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetInteger", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetInteger(col, row, ref value);
        }
        
        /// <summary>
        /// This is the double counterpart of SetInteger, with the same col, row addressing and a
        /// pass-through bool.
        /// </summary>
        public virtual bool SetFloat(int col, int row, double value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetFloat", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetFloat(col, row, value);
        }
        
        /// <summary>
        /// It reads a cell as a double into the ref argument, in the same way as GetInteger.
        /// </summary>
        public virtual bool GetFloat(int col, int row, ref double value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetFloat", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetFloat(col, row, ref value);
        }
        
        /// <summary>
        /// The four int colours go to the control in odd-back, odd-fore, even-back, even-fore
        /// order. GetOddEvenRowColor returns them through ref arguments in that same order, so
        /// swapping arguments in either call swaps the matching colours.
        /// </summary>
        public virtual bool SetOddEvenRowColor(int clrBackOdd, int clrForeOdd, int clrBackEven, int clrForeEven) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetOddEvenRowColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetOddEvenRowColor(clrBackOdd, clrForeOdd, clrBackEven, clrForeEven);
        }
        
        /// <summary>
        /// All four values come back through ref, and only the bool is the method result.
        /// </summary>
        public virtual bool GetOddEvenRowColor(ref int clrBackOdd, ref int clrForeOdd, ref int clrBackEven, ref int clrForeEven) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetOddEvenRowColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetOddEvenRowColor(ref clrBackOdd, ref clrForeOdd, ref clrBackEven, ref clrForeEven);
        }
        
        /// <summary>
        /// The two modifier flags sit between the short action and the short key. GetActionKey
        /// takes the action by value and returns the flags and key through ref in the same order as
        /// here.
        /// </summary>
        public virtual bool SetActionKey(short action, bool fShift, bool fCtrl, short key) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetActionKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetActionKey(action, fShift, fCtrl, key);
        }
        
        public virtual bool GetActionKey(short action, ref bool fShift, ref bool fCtrl, ref short key) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetActionKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetActionKey(action, ref fShift, ref fCtrl, ref key);
        }
        
        /// <summary>
        /// Twips are 1/1440 inch, so 1440 twips is one inch. This call converts a twip length for
        /// the given row into the control's row-height unit and writes the result into rowHeight.
        /// Unlike TwipsToColWidth it also passes a row, and RowHeightToTwips does the reverse with
        /// an int result.
        /// </summary>
        public virtual void TwipsToRowHeight(int row, int twips, ref float rowHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TwipsToRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.TwipsToRowHeight(row, twips, ref rowHeight);
        }
        
        /// <summary>
        /// This is the column counterpart and takes no column index. The float result arrives in
        /// colWidth, and ColWidthToTwips converts back to an int.
        /// </summary>
        public virtual void TwipsToColWidth(int twips, ref float colWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TwipsToColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.TwipsToColWidth(twips, ref colWidth);
        }
        
        public virtual void SetText(int col, int row, object @var) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetText(col, row, @var);
        }
        
        /// <summary>
        /// It stores an int against a row, and GetRowItemData takes the same row and returns an int
        /// from the control.
        /// </summary>
        public virtual void SetRowItemData(int row, int value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetRowItemData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetRowItemData(row, value);
        }
        
        /// <summary>
        /// The short goes straight to the control, and GetRefStyle returns the control's short for
        /// the same setting.
        /// </summary>
        public virtual void SetRefStyle(short refStyle) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetRefStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetRefStyle(refStyle);
        }
        
        /// <summary>
        /// A flag, a short limit and a double go in one call. GetIteration returns only the short
        /// and the double through ref, and its bool result takes the place of the flag parameter.
        /// </summary>
        public virtual void SetIteration(bool iteration, short maxIterations, double maxChange) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetIteration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetIteration(iteration, maxIterations, maxChange);
        }
        
        /// <summary>
        /// This call takes one int with no row or column, unlike SetRowItemData and SetColItemData.
        /// GetItemData takes no argument and returns an int.
        /// </summary>
        public virtual void SetItemData(int value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetItemData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetItemData(value);
        }
        
        public virtual bool SetDataFillData(object @var) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetDataFillData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetDataFillData(var);
        }
        
        /// <summary>
        /// Both strings reach the control, and its bool is returned. GetCustomName and
        /// QueryCustomName each take a name and return a string.
        /// </summary>
        public virtual bool SetCustomName(string name, string value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCustomName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetCustomName(name, value);
        }
        
        /// <summary>
        /// This is the column counterpart of SetRowItemData, and GetColItemData reads it by column.
        /// </summary>
        public virtual void SetColItemData(int col, int value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetColItemData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetColItemData(col, value);
        }
        
        /// <summary>
        /// It pairs with GetCellDirtyFlag, which returns the flag as its bool result instead of
        /// through a ref argument.
        /// </summary>
        public virtual bool SetCellDirtyFlag(int col, int row, bool dirty) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCellDirtyFlag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetCellDirtyFlag(col, row, dirty);
        }
        
        /// <summary>
        /// The file name and the dataOnly flag are handed to the control, and the wrapper opens no
        /// file itself. Path handling and any I/O failure therefore happen inside the control,
        /// whose bool is returned. LoadFromFile takes only the name.
        /// </summary>
        public virtual bool SaveToFile(string fileName, bool dataOnly) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveToFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveToFile(fileName, dataOnly);
        }
        
        /// <summary>
        /// It pairs with LoadTabFile. Both take only a file name and return the control's bool.
        /// </summary>
        public virtual bool SaveTabFile(string fileName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveTabFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveTabFile(fileName);
        }
        
        /// <summary>
        /// This is the inverse of TwipsToRowHeight: a row and a float height go in, and the twip
        /// count comes out through the ref int.
        /// </summary>
        public virtual void RowHeightToTwips(int row, float height, ref int twips) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RowHeightToTwips", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.RowHeightToTwips(row, height, ref twips);
        }
        
        /// <summary>
        /// The control reads the file, and this wrapper adds nothing beyond the null check.
        /// </summary>
        public virtual bool LoadTabFile(string fileName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LoadTabFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LoadTabFile(fileName);
        }
        
        /// <summary>
        /// It is the loading side of SaveToFile, but has no dataOnly argument.
        /// </summary>
        public virtual bool LoadFromFile(string fileName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LoadFromFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LoadFromFile(fileName);
        }
        
        public virtual bool IsVisible(int col, int row, bool @partial) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsVisible(col, row, @partial);
        }
        
        /// <summary>
        /// The formula string is checked by the control, and its bool is returned without change.
        /// </summary>
        public virtual bool IsFormulaValid(string formula) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsFormulaValid", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsFormulaValid(formula);
        }
        
        /// <summary>
        /// It returns the control's bool for a single col, row cell.
        /// </summary>
        public virtual bool IsCellSelected(int col, int row) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsCellSelected", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsCellSelected(col, row);
        }
        
        public virtual bool GetText(int col, int row, ref object @var) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetText(col, row, ref var);
        }
        
        /// <summary>
        /// It returns the int held for the row, the read side of SetRowItemData.
        /// </summary>
        public virtual int GetRowItemData(int row) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRowItemData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetRowItemData(row);
        }
        
        /// <summary>
        /// It takes no argument and returns the short that SetRefStyle sends.
        /// </summary>
        public virtual short GetRefStyle() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRefStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetRefStyle();
        }
        
        /// <summary>
        /// An int goes in and an int comes out, both handled by the control. The wrapper keeps no
        /// state between calls.
        /// </summary>
        public virtual int GetMultiSelItem(int selPrev) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMultiSelItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetMultiSelItem(selPrev);
        }
        
        /// <summary>
        /// Both cell coordinates come back through ref, col first. The method is void, so it gives
        /// no success flag.
        /// </summary>
        public virtual void GetLastValidCell(ref int col, ref int row) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLastValidCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetLastValidCell(ref col, ref row);
        }
        
        /// <summary>
        /// The limit and change values come back through ref, while the bool result stands in for
        /// the flag that SetIteration takes.
        /// </summary>
        public virtual bool GetIteration(ref short maxIterations, ref double maxChange) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetIteration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetIteration(ref maxIterations, ref maxChange);
        }
        
        /// <summary>
        /// It reads the single int that SetItemData writes, with no row or column.
        /// </summary>
        public virtual int GetItemData() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetItemData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetItemData();
        }
        
        /// <summary>
        /// It matches GetLastValidCell, filling col and row through ref with no result value.
        /// </summary>
        public virtual void GetFirstValidCell(ref int col, ref int row) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetFirstValidCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetFirstValidCell(ref col, ref row);
        }
        
        /// <summary>
        /// The short varType is passed by value after the ref object, which the control fills, and
        /// the bool is returned.
        /// </summary>
        public virtual bool GetDataFillData(ref object @var, short varType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDataFillData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetDataFillData(ref var, varType);
        }
        
        /// <summary>
        /// It returns the control's string for the name. QueryCustomName below has the same
        /// signature.
        /// </summary>
        public virtual string GetCustomName(string name) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCustomName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetCustomName(name);
        }
        
        /// <summary>
        /// It has the same shape as GetCustomName, and either call passes the name straight to the
        /// control.
        /// </summary>
        public virtual string QueryCustomName(string name) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("QueryCustomName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.QueryCustomName(name);
        }
        
        /// <summary>
        /// It returns the int stored for a column, the read side of SetColItemData.
        /// </summary>
        public virtual int GetColItemData(int col) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetColItemData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetColItemData(col);
        }
        
        /// <summary>
        /// Width and height are written into the ref ints, and the units are the control's.
        /// </summary>
        public virtual void GetClientArea(ref int width, ref int height) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetClientArea", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetClientArea(ref width, ref height);
        }
        
        /// <summary>
        /// The cell goes in by value, and position and size come back through four ref ints, with a
        /// bool result.
        /// </summary>
        public virtual bool GetCellPos(int col, int row, ref int x, ref int y, ref int width, ref int height) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCellPos", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetCellPos(col, row, ref x, ref y, ref width, ref height);
        }
        
        /// <summary>
        /// Here the ref outputs col and row come first and the x, y inputs last. In GetCellPos it
        /// is the other way round, with the cell inputs first, so arguments can't be moved between
        /// the two calls by position.
        /// </summary>
        public virtual void GetCellFromScreenCoord(ref int col, ref int row, int x, int y) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCellFromScreenCoord", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetCellFromScreenCoord(ref col, ref row, x, y);
        }
        
        /// <summary>
        /// It returns the flag that SetCellDirtyFlag sets, as a bool result.
        /// </summary>
        public virtual bool GetCellDirtyFlag(int col, int row) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCellDirtyFlag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetCellDirtyFlag(col, row);
        }
        
        /// <summary>
        /// It fills col and row through ref and returns nothing, like GetFirstValidCell.
        /// </summary>
        public virtual void GetBottomRightCell(ref int col, ref int row) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetBottomRightCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetBottomRightCell(ref col, ref row);
        }
        
        /// <summary>
        /// This is the inverse of TwipsToColWidth: a float width goes in, and the twip count is
        /// written to the ref int.
        /// </summary>
        public virtual void ColWidthToTwips(float width, ref int twips) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColWidthToTwips", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColWidthToTwips(width, ref twips);
        }
        
        /// <summary>
        /// The int goes in and the control's string for it is returned unchanged.
        /// </summary>
        public virtual string ColNumberToLetter(int headerNumber) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColNumberToLetter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColNumberToLetter(headerNumber);
        }
        
        /// <summary>
        /// The value is passed as object, and so as a VARIANT, with no conversion in the wrapper.
        /// The other CF methods below each take a short param index and return a string, int,
        /// double, cell or range.
        /// </summary>
        public virtual void CFSetResult(object @var) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CFSetResult", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CFSetResult(@var);
        }
        
        /// <summary>
        /// It returns the control's string for the parameter at the given index.
        /// </summary>
        public virtual string CFGetStringParam(short param) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CFGetStringParam", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CFGetStringParam(param);
        }
        
        /// <summary>
        /// The range comes back as two corners, col, row then col2, row2, through four ref ints.
        /// </summary>
        public virtual void CFGetRangeParam(short param, ref int col, ref int row, ref int col2, ref int row2) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CFGetRangeParam", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CFGetRangeParam(param, ref col, ref row, ref col2, ref row2);
        }
        
        /// <summary>
        /// The type and status come back as shorts through ref, and the control's bool is the
        /// result.
        /// </summary>
        public virtual bool CFGetParamInfo(short param, ref short type, ref short status) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CFGetParamInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CFGetParamInfo(param, ref type, ref status);
        }
        
        /// <summary>
        /// It returns the parameter at the given index as an int.
        /// </summary>
        public virtual int CFGetLongParam(short param) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CFGetLongParam", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CFGetLongParam(param);
        }
        
        /// <summary>
        /// Unlike CFGetDoubleParam, this returns a double and also writes one into paramValue
        /// through ref.
        /// </summary>
        public virtual double CFGetDoubleParamExt(short param, ref double paramValue) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CFGetDoubleParamExt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CFGetDoubleParamExt(param, ref paramValue);
        }
        
        /// <summary>
        /// It returns the parameter at the given index as a double, with no ref output.
        /// </summary>
        public virtual double CFGetDoubleParam(short param) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CFGetDoubleParam", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CFGetDoubleParam(param);
        }
        
        /// <summary>
        /// It fills a single cell's col and row through ref for the given index.
        /// </summary>
        public virtual void CFGetCellParam(short param, ref int col, ref int row) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CFGetCellParam", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CFGetCellParam(param, ref col, ref row);
        }
        
        /// <summary>
        /// It passes a minimum and a maximum count and an int flags value, where AddCustomFunction
        /// passes a single count. Both return the control's bool.
        /// </summary>
        public virtual bool AddCustomFunctionExt(string functionName, short minParamCnt, short maxParamCnt, int flags) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddCustomFunctionExt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddCustomFunctionExt(functionName, minParamCnt, maxParamCnt, flags);
        }
        
        /// <summary>
        /// The name and one short count go to the control, and its bool is returned.
        /// </summary>
        public virtual bool AddCustomFunction(string functionName, short parameterCnt) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddCustomFunction", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddCustomFunction(functionName, parameterCnt);
        }
        
        /// <summary>
        /// C# has no named indexed properties, so each indexed property of the control appears as a
        /// get_/set_ pair that takes the index first. This setter takes a stdole.StdPicture, but
        /// the getter returns System.Drawing.Image, so a caller holding an Image has to turn it
        /// into a COM picture before setting it.
        /// </summary>
        public virtual void set_TypeCheckPicture(short index, stdole.StdPicture value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("set_TypeCheckPicture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_TypeCheckPicture(index, value);
        }
        
        /// <summary>
        /// AxHost.GetPictureFromIPicture turns the COM picture from the control into a
        /// System.Drawing.Image before it is returned.
        /// </summary>
        public virtual System.Drawing.Image get_TypeCheckPicture(short index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_TypeCheckPicture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return System.Windows.Forms.AxHost.GetPictureFromIPicture(this.ocx.get_TypeCheckPicture(index));
        }
        
        /// <summary>
        /// The enum value goes to the control for the key at nIndex with no check in the wrapper.
        /// </summary>
        public virtual void set_SortKeyOrder(short nIndex, NorneTec.SortKeyOrderConstants value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("set_SortKeyOrder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_SortKeyOrder(nIndex, value);
        }
        
        /// <summary>
        /// It returns the enum value stored for the key at nIndex.
        /// </summary>
        public virtual NorneTec.SortKeyOrderConstants get_SortKeyOrder(short nIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_SortKeyOrder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_SortKeyOrder(nIndex);
        }
        
        /// <summary>
        /// It sets the int for the key at nIndex, the partner of get_SortKey.
        /// </summary>
        public virtual void set_SortKey(short nIndex, int value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("set_SortKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_SortKey(nIndex, value);
        }
        
        /// <summary>
        /// It returns the int for the key at nIndex.
        /// </summary>
        public virtual int get_SortKey(short nIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_SortKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_SortKey(nIndex);
        }
        
        /// <summary>
        /// The row index comes first and the value last, as in every setter pair here. Heights are
        /// doubles, whereas the twip conversions above use float.
        /// </summary>
        public virtual void set_RowHeight(int lRow, double value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("set_RowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_RowHeight(lRow, value);
        }
        
        /// <summary>
        /// It returns the row's height as the control reports it.
        /// </summary>
        public virtual double get_RowHeight(int lRow) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_RowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_RowHeight(lRow);
        }
        
        /// <summary>
        /// It has the same shape as set_RowHeight, with a row index and a double value.
        /// </summary>
        public virtual void set_MaxTextRowHeight(int lRow, double value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("set_MaxTextRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_MaxTextRowHeight(lRow, value);
        }
        
        /// <summary>
        /// It returns the double for the row.
        /// </summary>
        public virtual double get_MaxTextRowHeight(int lRow) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_MaxTextRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_MaxTextRowHeight(lRow);
        }
        
        /// <summary>
        /// It is the column counterpart of set_MaxTextRowHeight.
        /// </summary>
        public virtual void set_MaxTextColWidth(int lCol, double value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("set_MaxTextColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_MaxTextColWidth(lCol, value);
        }
        
        /// <summary>
        /// It returns the double for the column.
        /// </summary>
        public virtual double get_MaxTextColWidth(int lCol) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_MaxTextColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_MaxTextColWidth(lCol);
        }
        
        /// <summary>
        /// It has the same index-then-value shape as set_RowHeight, but for a column.
        /// </summary>
        public virtual void set_ColWidth(int lCol, double value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("set_ColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_ColWidth(lCol, value);
        }
        
        /// <summary>
        /// It returns the column's width as a double.
        /// </summary>
        public virtual double get_ColWidth(int lCol) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_ColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_ColWidth(lCol);
        }
        
        /// <summary>
        /// CreateSink creates this with the host and uses it as the sink object for the control's
        /// events.
        /// </summary>
        private AxfpSpreadEventMulticaster eventMulticaster;
        
        /// <summary>
        /// This is the connection made in CreateSink and is used by DetachSink to disconnect. It
        /// stays null if CreateSink failed before it was assigned.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
        
        private msdatasrc.DataSource axDataSource;
        
        /// <summary>
        /// The class identifier string is passed to AxHost, which uses it to create the ActiveX
        /// instance. The body is empty because the instance is created later inside AxHost.
        /// </summary>
        public AxfpSpread() : 
                base("41f841c0-ae16-11d5-8817-0050da6ef5e5") {
        }
        
        /// <summary>
        /// AxHost calls this once the control exists. The multicaster is built with this host and
        /// then connected to the control's connection point for the _DSpreadEvents interface. Any
        /// exception is discarded, which leaves the control usable but with no events delivered and
        /// cookie left null.
        /// </summary>
        protected override void CreateSink() {
            try {
                this.eventMulticaster = new AxfpSpreadEventMulticaster(this);
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(NorneTec._DSpreadEvents));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Disconnect ends the connection that CreateSink made. Any exception is swallowed,
        /// including the one raised when cookie is null after a failed CreateSink, so the host's
        /// release continues.
        /// </summary>
        protected override void DetachSink() {
            try {
                this.cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// GetOcx returns the underlying object, and the cast gives the interface that every
        /// wrapper calls. If the cast throws, the exception is swallowed and ocx stays null, so
        /// each wrapper then throws InvalidActiveXStateException.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                this.ocx = ((NorneTec._DSpreadSheet)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }
        
        /// <summary>
        /// Every RaiseOn method below has this shape: it checks for handlers and then invokes them
        /// with sender and e unchanged. With no handler attached the call does nothing, and
        /// attached handlers run on the calling thread in the order they were added.
        /// </summary>
        internal void RaiseOnScriptKeyUp(object sender, _DSpreadEvents_ScriptKeyUpEvent e) {
            if ((this.ScriptKeyUpEvent != null)) {
                this.ScriptKeyUpEvent(sender, e);
            }
        }
        
        /// <summary>
        /// It follows the same pattern for key presses, with its own event argument type separate
        /// from KeyPressEvent's.
        /// </summary>
        internal void RaiseOnScriptKeyPress(object sender, _DSpreadEvents_ScriptKeyPressEvent e) {
            if ((this.ScriptKeyPressEvent != null)) {
                this.ScriptKeyPressEvent(sender, e);
            }
        }
        
        internal void RaiseOnScriptKeyDown(object sender, _DSpreadEvents_ScriptKeyDownEvent e) {
            if ((this.ScriptKeyDownEvent != null)) {
                this.ScriptKeyDownEvent(sender, e);
            }
        }
        
        /// <summary>
        /// The Script-prefixed events use argument types separate from their plain counterparts,
        /// for example ScriptBeforeUserSort and BeforeUserSort.
        /// </summary>
        internal void RaiseOnScriptBeforeUserSort(object sender, _DSpreadEvents_ScriptBeforeUserSortEvent e) {
            if ((this.ScriptBeforeUserSortEvent != null)) {
                this.ScriptBeforeUserSortEvent(sender, e);
            }
        }
        
        internal void RaiseOnScriptOLEStartDrag(object sender, _DSpreadEvents_ScriptOLEStartDragEvent e) {
            if ((this.ScriptOLEStartDragEvent != null)) {
                this.ScriptOLEStartDragEvent(sender, e);
            }
        }
        
        internal void RaiseOnScriptOLEGiveFeedback(object sender, _DSpreadEvents_ScriptOLEGiveFeedbackEvent e) {
            if ((this.ScriptOLEGiveFeedbackEvent != null)) {
                this.ScriptOLEGiveFeedbackEvent(sender, e);
            }
        }
        
        internal void RaiseOnScriptOLEDragOver(object sender, _DSpreadEvents_ScriptOLEDragOverEvent e) {
            if ((this.ScriptOLEDragOverEvent != null)) {
                this.ScriptOLEDragOverEvent(sender, e);
            }
        }
        
        internal void RaiseOnScriptOLEDragDrop(object sender, _DSpreadEvents_ScriptOLEDragDropEvent e) {
            if ((this.ScriptOLEDragDropEvent != null)) {
                this.ScriptOLEDragDropEvent(sender, e);
            }
        }
        
        internal void RaiseOnScriptOLECompleteDrag(object sender, _DSpreadEvents_ScriptOLECompleteDragEvent e) {
            if ((this.ScriptOLECompleteDragEvent != null)) {
                this.ScriptOLECompleteDragEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Handlers receive the ScriptTextTipFetch argument object, which is separate from the one
        /// used by TextTipFetch further down.
        /// </summary>
        internal void RaiseOnScriptTextTipFetch(object sender, _DSpreadEvents_ScriptTextTipFetchEvent e) {
            if ((this.ScriptTextTipFetchEvent != null)) {
                this.ScriptTextTipFetchEvent(sender, e);
            }
        }
        
        internal void RaiseOnScriptPrintMsgBox(object sender, _DSpreadEvents_ScriptPrintMsgBoxEvent e) {
            if ((this.ScriptPrintMsgBoxEvent != null)) {
                this.ScriptPrintMsgBoxEvent(sender, e);
            }
        }
        
        internal void RaiseOnScriptQueryData(object sender, _DSpreadEvents_ScriptQueryDataEvent e) {
            if ((this.ScriptQueryDataEvent != null)) {
                this.ScriptQueryDataEvent(sender, e);
            }
        }
        
        internal void RaiseOnScriptQueryAdvance(object sender, _DSpreadEvents_ScriptQueryAdvanceEvent e) {
            if ((this.ScriptQueryAdvanceEvent != null)) {
                this.ScriptQueryAdvanceEvent(sender, e);
            }
        }
        
        /// <summary>
        /// From here on, the Script events are named without the Event suffix, for example
        /// ScriptPrintAbort, while ScriptPrintMsgBoxEvent above keeps it. Subscribers must use the
        /// names exactly as declared.
        /// </summary>
        internal void RaiseOnScriptPrintAbort(object sender, _DSpreadEvents_ScriptPrintAbortEvent e) {
            if ((this.ScriptPrintAbort != null)) {
                this.ScriptPrintAbort(sender, e);
            }
        }
        
        internal void RaiseOnScriptLeaveRow(object sender, _DSpreadEvents_ScriptLeaveRowEvent e) {
            if ((this.ScriptLeaveRow != null)) {
                this.ScriptLeaveRow(sender, e);
            }
        }
        
        internal void RaiseOnScriptLeaveCell(object sender, _DSpreadEvents_ScriptLeaveCellEvent e) {
            if ((this.ScriptLeaveCell != null)) {
                this.ScriptLeaveCell(sender, e);
            }
        }
        
        internal void RaiseOnScriptDragDropBlock(object sender, _DSpreadEvents_ScriptDragDropBlockEvent e) {
            if ((this.ScriptDragDropBlock != null)) {
                this.ScriptDragDropBlock(sender, e);
            }
        }
        
        internal void RaiseOnScriptDataFill(object sender, _DSpreadEvents_ScriptDataFillEvent e) {
            if ((this.ScriptDataFill != null)) {
                this.ScriptDataFill(sender, e);
            }
        }
        
        /// <summary>
        /// Handlers receive the ScriptCustomFunction argument object, which is separate from
        /// CustomFunction's.
        /// </summary>
        internal void RaiseOnScriptCustomFunction(object sender, _DSpreadEvents_ScriptCustomFunctionEvent e) {
            if ((this.ScriptCustomFunction != null)) {
                this.ScriptCustomFunction(sender, e);
            }
        }
        
        /// <summary>
        /// MouseUpEvent, MouseMoveEvent, MouseDownEvent, KeyUpEvent, KeyPressEvent, KeyDownEvent
        /// and ClickEvent carry an Event suffix. This keeps them apart from the MouseUp, MouseMove,
        /// MouseDown, KeyUp, KeyPress, KeyDown and Click events that Control already defines.
        /// </summary>
        internal void RaiseOnMouseUpEvent(object sender, _DSpreadEvents_MouseUpEvent e) {
            if ((this.MouseUpEvent != null)) {
                this.MouseUpEvent(sender, e);
            }
        }
        
        internal void RaiseOnMouseMoveEvent(object sender, _DSpreadEvents_MouseMoveEvent e) {
            if ((this.MouseMoveEvent != null)) {
                this.MouseMoveEvent(sender, e);
            }
        }
        
        internal void RaiseOnMouseDownEvent(object sender, _DSpreadEvents_MouseDownEvent e) {
            if ((this.MouseDownEvent != null)) {
                this.MouseDownEvent(sender, e);
            }
        }
        
        internal void RaiseOnKeyUpEvent(object sender, _DSpreadEvents_KeyUpEvent e) {
            if ((this.KeyUpEvent != null)) {
                this.KeyUpEvent(sender, e);
            }
        }
        
        internal void RaiseOnKeyPressEvent(object sender, _DSpreadEvents_KeyPressEvent e) {
            if ((this.KeyPressEvent != null)) {
                this.KeyPressEvent(sender, e);
            }
        }
        
        internal void RaiseOnKeyDownEvent(object sender, _DSpreadEvents_KeyDownEvent e) {
            if ((this.KeyDownEvent != null)) {
                this.KeyDownEvent(sender, e);
            }
        }
        
        /// <summary>
        /// AfterUserSort and BeforeUserSort are separate events with separate argument types, and
        /// each is raised only by its own RaiseOn method.
        /// </summary>
        internal void RaiseOnAfterUserSort(object sender, _DSpreadEvents_AfterUserSortEvent e) {
            if ((this.AfterUserSort != null)) {
                this.AfterUserSort(sender, e);
            }
        }
        
        internal void RaiseOnBeforeUserSort(object sender, _DSpreadEvents_BeforeUserSortEvent e) {
            if ((this.BeforeUserSort != null)) {
                this.BeforeUserSort(sender, e);
            }
        }
        
        /// <summary>
        /// The OLE events from here each forward to a separate public event, with no shared handler
        /// list among them.
        /// </summary>
        internal void RaiseOnOLEStartDrag(object sender, _DSpreadEvents_OLEStartDragEvent e) {
            if ((this.OLEStartDrag != null)) {
                this.OLEStartDrag(sender, e);
            }
        }
        
        internal void RaiseOnOLESetData(object sender, _DSpreadEvents_OLESetDataEvent e) {
            if ((this.OLESetData != null)) {
                this.OLESetData(sender, e);
            }
        }
        
        internal void RaiseOnOLEGiveFeedback(object sender, _DSpreadEvents_OLEGiveFeedbackEvent e) {
            if ((this.OLEGiveFeedback != null)) {
                this.OLEGiveFeedback(sender, e);
            }
        }
        
        internal void RaiseOnOLEDragOver(object sender, _DSpreadEvents_OLEDragOverEvent e) {
            if ((this.OLEDragOver != null)) {
                this.OLEDragOver(sender, e);
            }
        }
        
        internal void RaiseOnAdvance(object sender, _DSpreadEvents_AdvanceEvent e) {
            if ((this.Advance != null)) {
                this.Advance(sender, e);
            }
        }
        
        internal void RaiseOnBlockSelected(object sender, _DSpreadEvents_BlockSelectedEvent e) {
            if ((this.BlockSelected != null)) {
                this.BlockSelected(sender, e);
            }
        }
        
        internal void RaiseOnButtonClicked(object sender, _DSpreadEvents_ButtonClickedEvent e) {
            if ((this.ButtonClicked != null)) {
                this.ButtonClicked(sender, e);
            }
        }
        
        /// <summary>
        /// Change has no suffix because Control defines no event by that name.
        /// </summary>
        internal void RaiseOnChange(object sender, _DSpreadEvents_ChangeEvent e) {
            if ((this.Change != null)) {
                this.Change(sender, e);
            }
        }
        
        internal void RaiseOnClickEvent(object sender, _DSpreadEvents_ClickEvent e) {
            if ((this.ClickEvent != null)) {
                this.ClickEvent(sender, e);
            }
        }
        
        internal void RaiseOnColWidthChange(object sender, _DSpreadEvents_ColWidthChangeEvent e) {
            if ((this.ColWidthChange != null)) {
                this.ColWidthChange(sender, e);
            }
        }
        
        internal void RaiseOnCustomFunction(object sender, _DSpreadEvents_CustomFunctionEvent e) {
            if ((this.CustomFunction != null)) {
                this.CustomFunction(sender, e);
            }
        }
        
        internal void RaiseOnDataColConfig(object sender, _DSpreadEvents_DataColConfigEvent e) {
            if ((this.DataColConfig != null)) {
                this.DataColConfig(sender, e);
            }
        }
        
        internal void RaiseOnDataFill(object sender, _DSpreadEvents_DataFillEvent e) {
            if ((this.DataFill != null)) {
                this.DataFill(sender, e);
            }
        }
        
        /// <summary>
        /// It is named DblClick, so it sits beside Control's DoubleClick without replacing it.
        /// </summary>
        internal void RaiseOnDblClick(object sender, _DSpreadEvents_DblClickEvent e) {
            if ((this.DblClick != null)) {
                this.DblClick(sender, e);
            }
        }
        
        internal void RaiseOnDragDropBlock(object sender, _DSpreadEvents_DragDropBlockEvent e) {
            if ((this.DragDropBlock != null)) {
                this.DragDropBlock(sender, e);
            }
        }
        
        internal void RaiseOnDrawItem(object sender, _DSpreadEvents_DrawItemEvent e) {
            if ((this.DrawItem != null)) {
                this.DrawItem(sender, e);
            }
        }
        
        internal void RaiseOnEditError(object sender, _DSpreadEvents_EditErrorEvent e) {
            if ((this.EditError != null)) {
                this.EditError(sender, e);
            }
        }
        
        /// <summary>
        /// EditModeEvent keeps the suffix even though Control has no EditMode member, so
        /// subscribers must use this exact name.
        /// </summary>
        internal void RaiseOnEditModeEvent(object sender, _DSpreadEvents_EditModeEvent e) {
            if ((this.EditModeEvent != null)) {
                this.EditModeEvent(sender, e);
            }
        }
        
        internal void RaiseOnEnterRow(object sender, _DSpreadEvents_EnterRowEvent e) {
            if ((this.EnterRow != null)) {
                this.EnterRow(sender, e);
            }
        }
        
        internal void RaiseOnLeaveCell(object sender, _DSpreadEvents_LeaveCellEvent e) {
            if ((this.LeaveCell != null)) {
                this.LeaveCell(sender, e);
            }
        }
        
        internal void RaiseOnLeaveRow(object sender, _DSpreadEvents_LeaveRowEvent e) {
            if ((this.LeaveRow != null)) {
                this.LeaveRow(sender, e);
            }
        }
        
        internal void RaiseOnPrintAbort(object sender, _DSpreadEvents_PrintAbortEvent e) {
            if ((this.PrintAbort != null)) {
                this.PrintAbort(sender, e);
            }
        }
        
        internal void RaiseOnQueryAdvance(object sender, _DSpreadEvents_QueryAdvanceEvent e) {
            if ((this.QueryAdvance != null)) {
                this.QueryAdvance(sender, e);
            }
        }
        
        /// <summary>
        /// Like every other RaiseOn method, it passes e on unchanged, so handlers see the object as
        /// it was given.
        /// </summary>
        internal void RaiseOnQueryData(object sender, _DSpreadEvents_QueryDataEvent e) {
            if ((this.QueryData != null)) {
                this.QueryData(sender, e);
            }
        }
        
        internal void RaiseOnRightClick(object sender, _DSpreadEvents_RightClickEvent e) {
            if ((this.RightClick != null)) {
                this.RightClick(sender, e);
            }
        }
        
        internal void RaiseOnRowHeightChange(object sender, _DSpreadEvents_RowHeightChangeEvent e) {
            if ((this.RowHeightChange != null)) {
                this.RowHeightChange(sender, e);
            }
        }
        
        internal void RaiseOnSelChange(object sender, _DSpreadEvents_SelChangeEvent e) {
            if ((this.SelChange != null)) {
                this.SelChange(sender, e);
            }
        }
        
        internal void RaiseOnTopLeftChange(object sender, _DSpreadEvents_TopLeftChangeEvent e) {
            if ((this.TopLeftChange != null)) {
                this.TopLeftChange(sender, e);
            }
        }
        
        internal void RaiseOnUserFormulaEntered(object sender, _DSpreadEvents_UserFormulaEnteredEvent e) {
            if ((this.UserFormulaEntered != null)) {
                this.UserFormulaEntered(sender, e);
            }
        }
        
        /// <summary>
        /// It has the same check-then-invoke shape as the rest, with no extra logic.
        /// </summary>
        internal void RaiseOnVirtualClearData(object sender, _DSpreadEvents_VirtualClearDataEvent e) {
            if ((this.VirtualClearData != null)) {
                this.VirtualClearData(sender, e);
            }
        }
        
        internal void RaiseOnPrintMsgBox(object sender, _DSpreadEvents_PrintMsgBoxEvent e) {
            if ((this.PrintMsgBox != null)) {
                this.PrintMsgBox(sender, e);
            }
        }
        
        internal void RaiseOnComboCloseUp(object sender, _DSpreadEvents_ComboCloseUpEvent e) {
            if ((this.ComboCloseUp != null)) {
                this.ComboCloseUp(sender, e);
            }
        }
        
        internal void RaiseOnComboDropDown(object sender, _DSpreadEvents_ComboDropDownEvent e) {
            if ((this.ComboDropDown != null)) {
                this.ComboDropDown(sender, e);
            }
        }
        
        internal void RaiseOnComboSelChange(object sender, _DSpreadEvents_ComboSelChangeEvent e) {
            if ((this.ComboSelChange != null)) {
                this.ComboSelChange(sender, e);
            }
        }
        
        /// <summary>
        /// This forwards to TextTipFetch, which is separate from ScriptTextTipFetchEvent above.
        /// </summary>
        internal void RaiseOnTextTipFetch(object sender, _DSpreadEvents_TextTipFetchEvent e) {
            if ((this.TextTipFetch != null)) {
                this.TextTipFetch(sender, e);
            }
        }
        
        internal void RaiseOnEditChange(object sender, _DSpreadEvents_EditChangeEvent e) {
            if ((this.EditChange != null)) {
                this.EditChange(sender, e);
            }
        }
        
        internal void RaiseOnOLECompleteDrag(object sender, _DSpreadEvents_OLECompleteDragEvent e) {
            if ((this.OLECompleteDrag != null)) {
                this.OLECompleteDrag(sender, e);
            }
        }
        
        /// <summary>
        /// This is the last RaiseOn method and, like the others, does nothing unless OLEDragDrop
        /// has a handler.
        /// </summary>
        internal void RaiseOnOLEDragDrop(object sender, _DSpreadEvents_OLEDragDropEvent e) {
            if ((this.OLEDragDrop != null)) {
                this.OLEDragDrop(sender, e);
            }
        }
    }
}
#pragma warning restore 1591
