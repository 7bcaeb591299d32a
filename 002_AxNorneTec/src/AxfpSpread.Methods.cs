/*
 * Exposes the spreadsheet ActiveX control's methods on the AxfpSpread host as ordinary .NET
 * methods. Every method follows one path: it checks the shared ocx field and throws
 * AxHost.InvalidActiveXStateException, named after itself, when that field is null. Otherwise it
 * passes its arguments unchanged to the member of the same name on the wrapped interface and
 * returns that member's result, where there is one, as is. No method validates, reorders or
 * converts arguments, so ranges, counts, flags and file names reach the control exactly as the
 * caller gave them. Ref parameters pass through as refs, so values the control writes end up in
 * the caller's variables. The only state these methods share is ocx, which must be non-null before
 * any of them is called.
 */
namespace AxNorneTec
{
    public partial class AxfpSpread : System.Windows.Forms.AxHost
    {
        /// <summary>
        /// Interface of the running control that every method below forwards to. Each method reads
        /// it twice, once for the null check and once for the call, and none of the methods here
        /// assigns it. While it is null, every call in this region throws instead of reaching the
        /// control.
        /// </summary>
        private NorneTec._DSpreadSheet ocx;

        #region Methods
        /// <summary>
        /// Column, row and position enum are forwarded untouched. For example, ShowCell(3, 10, p)
        /// made while ocx is null throws InvalidActiveXStateException carrying the name "ShowCell"
        /// and the MethodInvoke kind, and the control is never called.
        /// </summary>
        public virtual void ShowCell(int lCol, int lRow, NorneTec.PositionConstants nPosition)
        {
            // This guard is shared by every method in this region. Without it, the call below
            // would fail with a NullReferenceException instead of the AxHost exception that names
            // the member.
            if ((this.ocx == null))
            {
                // The string names the member in the exception, and MethodInvoke marks the failure
                // as a method call rather than a property get or set. Each copy of this line
                // repeats its own method's name, so renaming a method means changing its string as
                // well.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ShowCell(lCol, lRow, nPosition);
        }

        /// <summary>
        /// Corners are passed in the order given, with no swap: SetSelection(5, 9, 2, 3) reaches
        /// the control as 5, 9, 2, 3. This wrapper does no normalization of the rectangle.
        /// </summary>
        public virtual void SetSelection(int lCol, int lRow, int lCol2, int lRow2)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetSelection", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetSelection(lCol, lRow, lCol2, lRow2);
        }

        /// <summary>
        /// crColor is a uint here, while SetTextTipAppearance takes its colors as int, so code that
        /// reuses one color value for both must cast between them. nIndex is a short, so a caller
        /// holding an int must narrow it before the call.
        /// </summary>
        public virtual void SetCellBorder(int lCol, int lRow, int lCol2, int lRow2, short nIndex, uint crColor, NorneTec.CellBorderStyleConstants nStyle)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCellBorder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetCellBorder(lCol, lRow, lCol2, lRow2, nIndex, crColor, nStyle);
        }

        /// <summary>
        /// Only the column and row are forwarded; nothing here relates them to the current
        /// selection or clamps them to the sheet.
        /// </summary>
        public virtual void SetActiveCell(int lCol, int lRow)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetActiveCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetActiveCell(lCol, lRow);
        }

        public virtual void Reset()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Reset", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Reset();
        }

        /// <summary>
        /// Takes no range, so the guard is the only logic in this wrapper; ReCalcCell further down
        /// is the per-cell form and also returns a bool.
        /// </summary>
        public virtual void ReCalc()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReCalc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ReCalc();
        }

        /// <summary>
        /// The six coordinates go through in the order of the first corner, the second corner, then
        /// the destination. The wrapper does not check that the destination is inside the sheet or
        /// apart from the source.
        /// </summary>
        public virtual void MoveRange(int lCol, int lRow, int lCol2, int lRow2, int lColDest, int lRowDest)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MoveRange", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MoveRange(lCol, lRow, lCol2, lRow2, lColDest, lRowDest);
        }

        /// <summary>
        /// A zero or negative lNumRows is forwarded as is; whatever happens with it is decided by
        /// the control, not by this method.
        /// </summary>
        public virtual void InsertRows(int lRow, int lNumRows)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InsertRows", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.InsertRows(lRow, lNumRows);
        }

        /// <summary>
        /// Same shape as InsertRows with columns in place of rows; lCol and lNumCols are forwarded
        /// without bounds checks.
        /// </summary>
        public virtual void InsertCols(int lCol, int lNumCols)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InsertCols", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.InsertCols(lCol, lNumCols);
        }

        /// <summary>
        /// All four corners come back through ref object, so each arrives boxed, and callers must
        /// unbox or Convert it to int. lIndex is forwarded without a range check.
        /// </summary>
        public virtual void GetSelection(int lIndex, ref object plCol, ref object plRow, ref object plCol2, ref object plRow2)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSelection", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetSelection(lIndex, ref plCol, ref plRow, ref plCol2, ref plRow2);
        }

        /// <summary>
        /// Color and style are returned by ref as object, unlike SetCellBorder's typed uint and
        /// enum parameters, so a border read back here needs casts before it can be passed to
        /// SetCellBorder again.
        /// </summary>
        public virtual void GetCellBorder(int lCol, int lRow, short nIndex, ref object pcrColor, ref object pnStyle)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCellBorder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetCellBorder(lCol, lRow, nIndex, ref pcrColor, ref pnStyle);
        }

        public virtual void DataSave()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataSave", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DataSave();
        }

        /// <summary>
        /// Like InsertRows, it forwards lRow and lNumRows with no check on the count's sign or
        /// size.
        /// </summary>
        public virtual void DeleteRows(int lRow, int lNumRows)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DeleteRows", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DeleteRows(lRow, lNumRows);
        }

        public virtual void DeleteCols(int lCol, int lNumCols)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DeleteCols", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DeleteCols(lCol, lNumCols);
        }

        /// <summary>
        /// Same argument layout as MoveRange: two corners, then the destination, forwarded
        /// unchanged.
        /// </summary>
        public virtual void CopyRange(int lCol, int lRow, int lCol2, int lRow2, int lColDest, int lRowDest)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CopyRange", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CopyRange(lCol, lRow, lCol2, lRow2, lColDest, lRowDest);
        }

        /// <summary>
        /// None of the three clipboard wrappers touches System.Windows.Forms.Clipboard; each only
        /// forwards, so any clipboard access happens inside the control.
        /// </summary>
        public virtual void ClipboardPaste()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClipboardPaste", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ClipboardPaste();
        }

        public virtual void ClipboardCut()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClipboardCut", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ClipboardCut();
        }

        public virtual void ClipboardCopy()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClipboardCopy", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ClipboardCopy();
        }

        public virtual void ClearSelection()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClearSelection", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ClearSelection();
        }

        /// <summary>
        /// bDataOnly passes straight through as a bool. No default is supplied here, so every
        /// caller must choose a value.
        /// </summary>
        public virtual void ClearRange(int lCol, int lRow, int lCol2, int lRow2, bool bDataOnly)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClearRange", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ClearRange(lCol, lRow, lCol2, lRow2, bDataOnly);
        }

        /// <summary>
        /// Same four-coordinate shape as SetSelection and, like it, forwarded without reordering
        /// the corners.
        /// </summary>
        public virtual void AddSelection(int lCol, int lRow, int lCol2, int lRow2)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddSelection", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AddSelection(lCol, lRow, lCol2, lRow2);
        }

        /// <summary>
        /// flags is a ref object marked Optional in metadata. The wrapper forwards the same
        /// reference, so any value the control writes into it is visible to the caller afterwards.
        /// </summary>
        public virtual void PrintSheet([System.Runtime.InteropServices.Optional()] ref object flags)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSheet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PrintSheet(ref flags);
        }

        /// <summary>
        /// The Script-prefixed members take ref object where their plain counterparts use typed
        /// refs. GetCalTextOverride receives the same twelve values as string and short, while here
        /// each comes back boxed and must be cast before use.
        /// </summary>
        public virtual void ScriptGetCalTextOverride(ref object shortDays, ref object lenShortDays, ref object longDays, ref object lenLongDays, ref object shortMonths, ref object lenShortMonths, ref object longMonths, ref object lenLongMonths, ref object okText, ref object lenOkText, ref object cancelText, ref object lenCancelText)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetCalTextOverride", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptGetCalTextOverride(ref shortDays, ref lenShortDays, ref longDays, ref lenLongDays, ref shortMonths, ref lenShortMonths, ref longMonths, ref lenLongMonths, ref okText, ref lenOkText, ref cancelText, ref lenCancelText);
        }

        /// <summary>
        /// Returns int and writes the count into a boxed ref object. OwnerPrintPageCount instead
        /// returns bool and writes pageCount as ref short.
        /// </summary>
        public virtual int ScriptOwnerPrintPageCount(int hDC, int left, int top, int right, int bottom, ref object pageCount)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptOwnerPrintPageCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptOwnerPrintPageCount(hDC, left, top, right, bottom, ref pageCount);
        }

        /// <summary>
        /// buff is ref object, so the XML buffer comes back boxed; ExportRangeToXMLBuffer makes the
        /// same call with buff as ref string.
        /// </summary>
        public virtual bool ScriptExportRangeToXMLBuffer(int col, int row, int col2, int row2, string root, string collection, ref object buff, NorneTec.ExportToXMLConstants flags, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptExportRangeToXMLBuffer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptExportRangeToXMLBuffer(col, row, col2, row2, root, collection, ref buff, flags, logFile);
        }

        /// <summary>
        /// Whole-sheet form of the call above, with the same boxed buff and the same flags enum.
        /// </summary>
        public virtual bool ScriptExportToXMLBuffer(string root, string collection, ref object buff, NorneTec.ExportToXMLConstants flags, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptExportToXMLBuffer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptExportToXMLBuffer(root, collection, ref buff, flags, logFile);
        }

        /// <summary>
        /// minArgs, maxArgs and flags come back as objects; GetCustomFunction returns the same
        /// three as short, short and int.
        /// </summary>
        public virtual bool ScriptGetCustomFunction(string funcName, ref object minArgs, ref object maxArgs, ref object flags)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetCustomFunction", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptGetCustomFunction(funcName, ref minArgs, ref maxArgs, ref flags);
        }

        /// <summary>
        /// Boxed mirror of EnumCustomFunction: prevFuncName goes in by value and funcName comes
        /// back through a ref object instead of a ref string.
        /// </summary>
        public virtual bool ScriptEnumCustomFunction(string prevFuncName, ref object funcName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptEnumCustomFunction", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptEnumCustomFunction(prevFuncName, ref funcName);
        }

        /// <summary>
        /// listCount and workbookHandle are ref object here but ref short in GetExcelSheetList.
        /// varArray goes by value in both, so the wrapper hands no new array reference back.
        /// </summary>
        public virtual bool ScriptGetExcelSheetList(string fileName, object varArray, ref object listCount, string logFileName, ref object workbookHandle, bool replace)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetExcelSheetList", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptGetExcelSheetList(fileName, varArray, ref listCount, logFileName, ref workbookHandle, replace);
        }

        /// <summary>
        /// Returns the six appearance values boxed. SetTextTipAppearance takes them typed, in the
        /// same order, as string, short, two bools and two ints.
        /// </summary>
        public virtual bool ScriptGetTextTipAppearance(ref object fontName, ref object fontSize, ref object fontBold, ref object fontItalic, ref object backColor, ref object foreColor)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetTextTipAppearance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptGetTextTipAppearance(ref fontName, ref fontSize, ref fontBold, ref fontItalic, ref backColor, ref foreColor);
        }

        /// <summary>
        /// ScriptGetInteger and ScriptGetFloat share this shape and differ only in the control
        /// member they reach; both hand back value as object next to the bool result.
        /// </summary>
        public virtual bool ScriptGetInteger(int col, int row, ref object value)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetInteger", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptGetInteger(col, row, ref value);
        }

        public virtual bool ScriptGetFloat(int col, int row, ref object value)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetFloat", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptGetFloat(col, row, ref value);
        }

        /// <summary>
        /// The four colors come back boxed, in odd-back, odd-fore, even-back, even-fore order,
        /// matching the parameter order.
        /// </summary>
        public virtual bool ScriptGetOddEvenRowColor(ref object clrBackOdd, ref object clrForeOdd, ref object clrBackEven, ref object clrForeEven)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetOddEvenRowColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptGetOddEvenRowColor(ref clrBackOdd, ref clrForeOdd, ref clrBackEven, ref clrForeEven);
        }

        /// <summary>
        /// action is a short passed by value; the shift, control and key results are written back
        /// through the three ref objects.
        /// </summary>
        public virtual bool ScriptGetActionKey(short action, ref object fShift, ref object fCtrl, ref object key)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetActionKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptGetActionKey(action, ref fShift, ref fCtrl, ref key);
        }

        /// <summary>
        /// Takes a row, while ScriptTwipsToColWidth takes none. The row conversion can therefore
        /// vary by row, but the column conversion has no column to work from.
        /// </summary>
        public virtual void ScriptTwipsToRowHeight(int row, int twips, ref object rowHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptTwipsToRowHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptTwipsToRowHeight(row, twips, ref rowHeight);
        }

        /// <summary>
        /// Void, so the width result comes back only through the boxed colWidth, never as a return
        /// value.
        /// </summary>
        public virtual void ScriptTwipsToColWidth(int twips, ref object colWidth)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptTwipsToColWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptTwipsToColWidth(twips, ref colWidth);
        }

        /// <summary>
        /// Reverse direction, with height as a float. The twips result arrives in a ref object, so
        /// the caller converts it to a number itself.
        /// </summary>
        public virtual void ScriptRowHeightToTwips(int row, float height, ref object twips)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptRowHeightToTwips", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptRowHeightToTwips(row, height, ref twips);
        }

        /// <summary>
        /// Void: the only output is the column and row written into the two ref objects;
        /// ScriptGetFirstValidCell below has the same shape.
        /// </summary>
        public virtual void ScriptGetLastValidCell(ref object col, ref object row)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetLastValidCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptGetLastValidCell(ref col, ref row);
        }

        /// <summary>
        /// Both iteration settings come back boxed alongside the bool the control returns.
        /// </summary>
        public virtual bool ScriptGetIteration(ref object maxIterations, ref object maxChange)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetIteration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptGetIteration(ref maxIterations, ref maxChange);
        }

        public virtual void ScriptGetFirstValidCell(ref object col, ref object row)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetFirstValidCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptGetFirstValidCell(ref col, ref row);
        }

        /// <summary>
        /// Width and height come back as boxed objects, not as a Size, so callers build any Size
        /// themselves.
        /// </summary>
        public virtual void ScriptGetClientArea(ref object width, ref object height)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetClientArea", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptGetClientArea(ref width, ref height);
        }

        /// <summary>
        /// Returns a bool together with four boxed outputs, unlike ScriptGetCellFromScreenCoord,
        /// which is void.
        /// </summary>
        public virtual bool ScriptGetCellPos(int col, int row, ref object x, ref object y, ref object width, ref object height)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetCellPos", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptGetCellPos(col, row, ref x, ref y, ref width, ref height);
        }

        /// <summary>
        /// Parameter order differs from ScriptGetCellPos: the ref outputs col and row come first
        /// and the inputs x and y last, so positional calls must follow this order.
        /// </summary>
        public virtual void ScriptGetCellFromScreenCoord(ref object col, ref object row, int x, int y)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetCellFromScreenCoord", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptGetCellFromScreenCoord(ref col, ref row, x, y);
        }

        public virtual void ScriptGetBottomRightCell(ref object col, ref object row)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptGetBottomRightCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptGetBottomRightCell(ref col, ref row);
        }

        /// <summary>
        /// Column counterpart of ScriptRowHeightToTwips, but with no row or column argument, only
        /// the float width.
        /// </summary>
        public virtual void ScriptColWidthToTwips(float width, ref object twips)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptColWidthToTwips", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptColWidthToTwips(width, ref twips);
        }

        /// <summary>
        /// The four range bounds for the given param come back boxed. ScriptCFGetCellParam and
        /// ScriptCFGetDoubleParamExt take the same short param first.
        /// </summary>
        public virtual void ScriptCFGetRangeParam(short param, ref object col, ref object row, ref object col2, ref object row2)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptCFGetRangeParam", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptCFGetRangeParam(param, ref col, ref row, ref col2, ref row2);
        }

        /// <summary>
        /// type and status come back as objects together with the bool result; nothing here
        /// interprets them.
        /// </summary>
        public virtual bool ScriptCFGetParamInfo(short param, ref object type, ref object status)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptCFGetParamInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptCFGetParamInfo(param, ref type, ref status);
        }

        /// <summary>
        /// Both the double result and the boxed paramValue come from the control; the wrapper adds
        /// nothing between them.
        /// </summary>
        public virtual double ScriptCFGetDoubleParamExt(short param, ref object paramValue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptCFGetDoubleParamExt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScriptCFGetDoubleParamExt(param, ref paramValue);
        }

        /// <summary>
        /// Single-cell form of ScriptCFGetRangeParam: only col and row are written back.
        /// </summary>
        public virtual void ScriptCFGetCellParam(short param, ref object col, ref object row)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptCFGetCellParam", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ScriptCFGetCellParam(param, ref col, ref row);
        }

        /// <summary>
        /// Typed twin of ScriptGetCalTextOverride: six strings, each followed by a short, all
        /// passed by ref so the control's values land in the caller's variables.
        /// </summary>
        public virtual void GetCalTextOverride(ref string shortDays, ref short lenShortDays, ref string longDays, ref short lenLongDays, ref string shortMonths, ref short lenShortMonths, ref string longMonths, ref short lenLongMonths, ref string okText, ref short lenOkText, ref string cancelText, ref short lenCancelText)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCalTextOverride", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.GetCalTextOverride(ref shortDays, ref lenShortDays, ref longDays, ref lenLongDays, ref shortMonths, ref lenShortMonths, ref longMonths, ref lenLongMonths, ref okText, ref lenOkText, ref cancelText, ref lenCancelText);
        }

        /// <summary>
        /// Takes only the six strings, with no length arguments, unlike the getter's
        /// string-and-short pairs.
        /// </summary>
        public virtual void SetCalTextOverride(string shortDays, string longDays, string shortMonths, string longMonths, string okText, string cancelText)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCalTextOverride", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetCalTextOverride(shortDays, longDays, shortMonths, longMonths, okText, cancelText);
        }

        /// <summary>
        /// Three separate delimiter strings and a flags enum go through untouched; none of them is
        /// checked for null or empty here.
        /// </summary>
        public virtual bool LoadTextFile(string fileName, string cellDelim, string colDelim, string rowDelim, NorneTec.LoadTextFileConstants flags, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LoadTextFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LoadTextFile(fileName, cellDelim, colDelim, rowDelim, flags, logFile);
        }

        /// <summary>
        /// Same delimiter parameters as LoadTextFile, with its own flags enum type; the bool result
        /// comes straight from the control.
        /// </summary>
        public virtual bool ExportToTextFile(string fileName, string cellDelim, string colDelim, string rowDelim, NorneTec.ExportToTextFileConstants flags, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportToTextFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExportToTextFile(fileName, cellDelim, colDelim, rowDelim, flags, logFile);
        }

        /// <summary>
        /// Same argument list as ExportToTextFile with four range coordinates in front, and again
        /// its own flags enum type.
        /// </summary>
        public virtual bool ExportRangeToTextFile(int col, int row, int col2, int row2, string fileName, string cellDelim, string colDelim, string rowDelim, NorneTec.ExportRangeToTextFileConstants flags, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportRangeToTextFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExportRangeToTextFile(col, row, col2, row2, fileName, cellDelim, colDelim, rowDelim, flags, logFile);
        }

        /// <summary>
        /// hDC and the four bounds are plain ints forwarded unchanged. The count comes back as a
        /// short, the type OwnerPrintDraw takes for its page.
        /// </summary>
        public virtual bool OwnerPrintPageCount(int hDC, int left, int top, int right, int bottom, ref short pageCount)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OwnerPrintPageCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OwnerPrintPageCount(hDC, left, top, right, bottom, ref pageCount);
        }

        /// <summary>
        /// Takes the same five values as OwnerPrintPageCount plus a short page number, forwarded
        /// without any check against the count.
        /// </summary>
        public virtual bool OwnerPrintDraw(int hDC, int left, int top, int right, int bottom, short page)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OwnerPrintDraw", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OwnerPrintDraw(hDC, left, top, right, bottom, page);
        }

        /// <summary>
        /// XML export comes in four forms: into a ref string buffer or into a file, each for a
        /// range or for the whole sheet. All four take ExportToXMLConstants flags and a logFile
        /// string.
        /// </summary>
        public virtual bool ExportRangeToXMLBuffer(int col, int row, int col2, int row2, string root, string collection, ref string buff, NorneTec.ExportToXMLConstants flags, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportRangeToXMLBuffer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExportRangeToXMLBuffer(col, row, col2, row2, root, collection, ref buff, flags, logFile);
        }

        public virtual bool ExportToXMLBuffer(string root, string collection, ref string buff, NorneTec.ExportToXMLConstants flags, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportToXMLBuffer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExportToXMLBuffer(root, collection, ref buff, flags, logFile);
        }

        /// <summary>
        /// File form of the range export: fileName comes before root and collection here, while the
        /// buffer forms have no file name.
        /// </summary>
        public virtual bool ExportRangeToXML(int col, int row, int col2, int row2, string fileName, string root, string collection, NorneTec.ExportToXMLConstants flags, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportRangeToXML", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExportRangeToXML(col, row, col2, row2, fileName, root, collection, flags, logFile);
        }

        public virtual bool ExportToXML(string fileName, string root, string collection, NorneTec.ExportToXMLConstants flags, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportToXML", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExportToXML(fileName, root, collection, flags, logFile);
        }

        /// <summary>
        /// Takes no arguments and returns the control's bool unchanged.
        /// </summary>
        public virtual bool IsFetchCellNote()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsFetchCellNote", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsFetchCellNote();
        }

        /// <summary>
        /// Because it is indexed by column, the value is reached through separate set_ and get_
        /// methods, which C# needs for a parameterized property that is not an indexer. The guard
        /// still reports MethodInvoke, not PropertySet.
        /// </summary>
        public virtual void set_ColUserSortIndicator(int lCol, NorneTec.ColUserSortIndicatorConstants value)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("set_ColUserSortIndicator", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_ColUserSortIndicator(lCol, value);
        }

        /// <summary>
        /// Getter half of the pair above. Its exception also reports MethodInvoke rather than
        /// PropertyGet.
        /// </summary>
        public virtual NorneTec.ColUserSortIndicatorConstants get_ColUserSortIndicator(int lCol)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_ColUserSortIndicator", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_ColUserSortIndicator(lCol);
        }

        public virtual void OLEDrag()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OLEDrag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.OLEDrag();
        }

        /// <summary>
        /// Per-cell counterpart of ReCalc that also returns a bool; ReCalc returns nothing.
        /// </summary>
        public virtual bool ReCalcCell(int col, int row)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReCalcCell", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ReCalcCell(col, row);
        }

        /// <summary>
        /// Forwards only the function name; the bool result is the control's and is not checked
        /// here.
        /// </summary>
        public virtual bool RemoveCustomFunction(string funcName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveCustomFunction", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.RemoveCustomFunction(funcName);
        }

        /// <summary>
        /// Typed counterpart of ScriptGetCustomFunction: the argument bounds come back as shorts
        /// and the flags as an int.
        /// </summary>
        public virtual bool GetCustomFunction(string funcName, ref short minArgs, ref short maxArgs, ref int flags)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCustomFunction", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetCustomFunction(funcName, ref minArgs, ref maxArgs, ref flags);
        }

        /// <summary>
        /// prevFuncName goes in by value and funcName comes back by ref string, unboxed, unlike the
        /// Script version.
        /// </summary>
        public virtual bool EnumCustomFunction(string prevFuncName, ref string funcName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnumCustomFunction", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.EnumCustomFunction(prevFuncName, ref funcName);
        }

        /// <summary>
        /// The three strings are forwarded as given; no path or sheet name is checked here.
        /// </summary>
        public virtual bool ExportToExcel(string fileName, string sheetName, string logFileName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportToExcel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExportToExcel(fileName, sheetName, logFileName);
        }

        /// <summary>
        /// workbookHandle is a short, the same type GetExcelSheetList writes back, while sheet is a
        /// plain object forwarded as is.
        /// </summary>
        public virtual bool ImportExcelSheet(short workbookHandle, object sheet)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ImportExcelSheet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ImportExcelSheet(workbookHandle, sheet);
        }

        /// <summary>
        /// varArray is passed by value, so this wrapper returns no new array reference; only
        /// listCount and workbookHandle come back through refs.
        /// </summary>
        public virtual bool GetExcelSheetList(string fileName, object varArray, ref short listCount, string logFileName, ref short workbookHandle, bool replace)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetExcelSheetList", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetExcelSheetList(fileName, varArray, ref listCount, logFileName, ref workbookHandle, replace);
        }

        /// <summary>
        /// Returns a short, not a bool, and the wrapper does not map it, so callers interpret the
        /// number themselves.
        /// </summary>
        public virtual short IsExcelFile(string fileName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsExcelFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsExcelFile(fileName);
        }

        /// <summary>
        /// colLeft and rowTop place the array's top-left corner; varArray is forwarded as the
        /// object given.
        /// </summary>
        public virtual bool SetArray(int colLeft, int rowTop, object varArray)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetArray", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetArray(colLeft, rowTop, varArray);
        }

        /// <summary>
        /// Takes varArray by value, like SetArray. This wrapper hands back no replacement
        /// reference, so the only thing returned through it directly is the bool.
        /// </summary>
        public virtual bool GetArray(int colLeft, int rowTop, object varArray)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetArray", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetArray(colLeft, rowTop, varArray);
        }

        /// <summary>
        /// appendFlag passes through unchanged, and no default is chosen here, so every caller
        /// states whether to append.
        /// </summary>
        public virtual bool ExportRangeToHTML(int col, int row, int col2, int row2, string fileName, bool appendFlag, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportRangeToHTML", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExportRangeToHTML(col, row, col2, row2, fileName, appendFlag, logFile);
        }

        /// <summary>
        /// Whole-sheet form of ExportRangeToHTML with the same appendFlag and logFile.
        /// </summary>
        public virtual bool ExportToHTML(string fileName, bool appendFlag, string logFile)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportToHTML", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExportToHTML(fileName, appendFlag, logFile);
        }

        /// <summary>
        /// Parameters are spelled as global::System types, which are the same string, short, bool
        /// and int used elsewhere. backColor and foreColor are Int32, so a color held as a uint, as
        /// SetCellBorder takes, needs an unchecked cast once it exceeds int.MaxValue, for example
        /// 2147483648.
        /// </summary>
        public virtual bool SetTextTipAppearance(global::System.String fontName, global::System.Int16 fontSize, global::System.Boolean fontBold, global::System.Boolean fontItalic, global::System.Int32 backColor, global::System.Int32 foreColor)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetTextTipAppearance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetTextTipAppearance(fontName, fontSize, fontBold, fontItalic, backColor, foreColor);
        }
        #endregion
    }
}
