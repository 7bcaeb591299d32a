/*
 * Exposes a block of settings of a hosted ActiveX spreadsheet control as .NET properties on a
 * Windows Forms AxHost wrapper, covering printing, selection colours, header layout, merging,
 * notes and the spin, combo-box and currency cell types. Every property follows one pattern. The
 * getter and the setter first check the ocx reference and throw InvalidActiveXStateException when
 * no control object is attached. Otherwise they forward the value to the same-named member of ocx.
 * Only the two selection colour properties transform data, converting between System.Drawing.Color
 * and OLE colour integers; nothing is cached, so each read goes to the control.
 */
namespace AxNorneTec
{
    public partial class AxfpSpread : System.Windows.Forms.AxHost
    {
        
        /// <summary>
        /// Hidden serialization visibility keeps the Windows Forms designer from writing this
        /// property into generated code, so a value meant to persist has to be assigned at run
        /// time. DispId 0x11a is the dispatch identifier COM uses to reach the member. In this
        /// block the identifiers mostly rise by one, with gaps at 0x124–0x13a, 0x13c, 0x142–0x149
        /// and 0x14b–0x14f.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x11a)]
        public virtual bool PrintSmartPrint {
            // The getter passes the control's bool straight back. Because nothing is stored on the
            // wrapper, two reads can differ if the control changed its value in between.
            get {
                // Before a control object is attached, or once ocx has been cleared, this guard
                // turns what would be a NullReferenceException into an AxHost-specific exception
                // that names the property.
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSmartPrint", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PrintSmartPrint;
            }
            // The setter mirrors the getter's guard but tags the exception with PropertySet, so a
            // caller can tell from the exception whether a read or a write hit the detached state.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSmartPrint", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PrintSmartPrint = value;
            }
        }
        
        /// <summary>
        /// The enum value crosses the boundary without a range check. Since a C# enum can hold any
        /// integer of its underlying type, a cast such as (NorneTec.PrintPageOrderConstants)99
        /// would reach the control unchanged, and only the control decides what happens then.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x11b)]
        public virtual NorneTec.PrintPageOrderConstants PrintPageOrder {
            // Reads the current ordering from the control on every call; there is no default on
            // the wrapper to fall back on when the control is detached, so the guard below throws
            // instead.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintPageOrder", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PrintPageOrder;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintPageOrder", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PrintPageOrder = value;
            }
        }
        
        /// <summary>
        /// The page count is exposed as a writable int, so the wrapper itself does not block
        /// writes. Whether the control accepts or ignores an assigned value is outside this code.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x11c)]
        public virtual int PrintPageCount {
            // Each read is a separate call across COM, so code that polls this in a loop pays that
            // cost on every iteration; copying it into a local once avoids the repeated calls.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintPageCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PrintPageCount;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintPageCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PrintPageCount = value;
            }
        }
        
        /// <summary>
        /// Plain int pass-through with no bounds check in the wrapper. A zero or negative number is
        /// forwarded unchanged, exactly like any positive one.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x11d)]
        public virtual int PrintFirstPageNumber {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintFirstPageNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PrintFirstPageNumber;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintFirstPageNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PrintFirstPageNumber = value;
            }
        }
        
        /// <summary>
        /// The column half of a pair with PrintNextPageBreakRow below. Each is fetched by its own
        /// call, so reading both costs two calls to the control and the two values are not read
        /// atomically.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x11e)]
        public virtual int PrintNextPageBreakCol {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintNextPageBreakCol", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PrintNextPageBreakCol;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintNextPageBreakCol", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PrintNextPageBreakCol = value;
            }
        }
        
        /// <summary>
        /// The row counterpart of PrintNextPageBreakCol, with the same guard and the same unchecked
        /// int forwarding in both directions.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x11f)]
        public virtual int PrintNextPageBreakRow {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintNextPageBreakRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PrintNextPageBreakRow;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintNextPageBreakRow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PrintNextPageBreakRow = value;
            }
        }
        
        /// <summary>
        /// The handle travels as a 32-bit int, not an IntPtr. Code that hands it to Windows Forms
        /// or platform APIs expecting IntPtr has to wrap it, for example new System.IntPtr(value).
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x120)]
        public virtual int TypeComboBoxhWnd {
            // Nothing is checked about the returned handle; zero or any other integer is passed
            // back to the caller as the control reports it.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeComboBoxhWnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeComboBoxhWnd;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeComboBoxhWnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeComboBoxhWnd = value;
            }
        }
        
        /// <summary>
        /// ComAliasName records that the COM side of this property is an unsigned 32-bit OLE
        /// colour, while the .NET side is System.Drawing.Color. The accessors below convert in both
        /// directions so that callers never handle the raw integer.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x121)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        public virtual System.Drawing.Color SelBackColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SelBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // An OLE colour stores red in the low byte, in the layout 0x00BBGGRR. A control
                // value of 0x000000FF therefore comes back as a Color with R=255, G=0, B=0.
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.SelBackColor);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SelBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The conversion packs the colour back into OLE form. Color.Blue (R=0, G=0, B=255)
                // becomes 0x00FF0000. The OLE value has no alpha channel, so a semi-transparent
                // Color reads back opaque, and known system colours are sent as system-colour
                // references rather than fixed RGB.
                this.ocx.SelBackColor = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        /// <summary>
        /// Same conversion scheme as SelBackColor, applied to the foreground colour; the two are
        /// independent calls, so setting both means two writes to the control.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x122)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.UInt32")]
        public virtual System.Drawing.Color SelForeColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SelForeColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // GetColorFromOleColor maps the returned integer to a Color. For example
                // 0x0000FF00 (green in the middle byte) yields R=0, G=255, B=0.
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.SelForeColor);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SelForeColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // A Color read from the getter and written straight back round-trips to the same
                // OLE integer, since both directions use the AxHost helper pair.
                this.ocx.SelForeColor = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }
        
        /// <summary>
        /// Declared as short, so only values from −32768 to 32767 can be expressed. An int from
        /// elsewhere needs an explicit cast, such as (short)year, and that cast silently wraps
        /// values outside the range.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x123)]
        public virtual short TwoDigitYearMax {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TwoDigitYearMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TwoDigitYearMax;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TwoDigitYearMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The short is forwarded as is; the wrapper does no range or plausibility check
                // before handing it to the control.
                this.ocx.TwoDigitYearMax = value;
            }
        }
        
        /// <summary>
        /// DispId 0x13b follows a gap after 0x123. Like the other enum properties, an undefined
        /// numeric value cast to OLEDropModeConstants is not filtered here.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x13b)]
        public virtual NorneTec.OLEDropModeConstants OLEDropMode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OLEDropMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OLEDropMode;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OLEDropMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OLEDropMode = value;
            }
        }
        
        /// <summary>
        /// String pass-through. Null, empty or whitespace strings reach the control untouched,
        /// since the wrapper neither trims nor validates.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x13d)]
        public virtual string DataMember {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataMember", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The returned string is whatever reference the interop call yields; callers that
                // compare it should handle null as well as empty.
                return this.ocx.DataMember;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataMember", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DataMember = value;
            }
        }
        
        /// <summary>
        /// Another unfiltered string. Note text of any length is sent in one call, so the control's
        /// own limits, if any, decide what is kept.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x13e)]
        public virtual string CellNote {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CellNote", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CellNote;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CellNote", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CellNote = value;
            }
        }
        
        /// <summary>
        /// DispId 0x13f directly precedes ShowScrollTips, whose identifier is written in decimal as
        /// 320, which is 0x140, so the sequence continues without a gap there.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x13f)]
        public virtual NorneTec.UserColActionConstants UserColAction {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UserColAction", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UserColAction;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UserColAction", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UserColAction = value;
            }
        }
        
        /// <summary>
        /// 320 in decimal equals 0x140, so this id sits between UserColAction (0x13f) and
        /// CellNoteIndicator (0x141) in the same run as its neighbours.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(320)]
        public virtual NorneTec.ShowScrollTipsConstants ShowScrollTips {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowScrollTips", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowScrollTips;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowScrollTips", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowScrollTips = value;
            }
        }
        
        /// <summary>
        /// Enum forwarded in both directions without translation or validation, the same as
        /// PrintPageOrder and OLEDropMode.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x141)]
        public virtual NorneTec.CellNoteIndicatorConstants CellNoteIndicator {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CellNoteIndicator", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CellNoteIndicator;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CellNoteIndicator", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CellNoteIndicator = value;
            }
        }
        
        /// <summary>
        /// Boolean flag for the type settings, read and written directly. A false read can mean
        /// either an explicit false or the control's own default; the wrapper cannot tell them
        /// apart.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x14a)]
        public virtual bool TypeEllipses {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeEllipses", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeEllipses;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeEllipses", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeEllipses = value;
            }
        }
        
        /// <summary>
        /// Its DispId 0x150 comes after a gap from 0x14b to 0x14f. Plain bool forwarding under the
        /// usual null guard.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x150)]
        public virtual bool ScriptEnhanced {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptEnhanced", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ScriptEnhanced;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScriptEnhanced", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ScriptEnhanced = value;
            }
        }
        
        /// <summary>
        /// ColMerge and RowMerge share one enum type, MergeConstants, so the same set of values
        /// applies to both axes and one value can be copied from one property to the other.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x151)]
        public virtual NorneTec.MergeConstants ColMerge {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColMerge", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ColMerge;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColMerge", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ColMerge = value;
            }
        }
        
        /// <summary>
        /// The row counterpart of ColMerge. Setting both is two separate calls, and between them
        /// the control sees the new column setting with the old row setting.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x152)]
        public virtual NorneTec.MergeConstants RowMerge {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RowMerge", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RowMerge;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RowMerge", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.RowMerge = value;
            }
        }
        
        /// <summary>
        /// String identifier forwarded as is. The wrapper does not check for duplicates across
        /// columns or for null; any such rule lives in the control.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x153)]
        public virtual string ColID {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColID", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ColID;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColID", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ColID = value;
            }
        }
        
        /// <summary>
        /// 340 in decimal is 0x154, which keeps this id in line between ColID (0x153) and
        /// RowHeadersAutoTextIndex (0x155).
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(340)]
        public virtual int RowHeaderCols {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RowHeaderCols", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The count comes straight from the control; it is an int, and nothing in the
                // wrapper keeps it non-negative.
                return this.ocx.RowHeaderCols;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RowHeaderCols", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.RowHeaderCols = value;
            }
        }
        
        /// <summary>
        /// The index is forwarded without any bound check against RowHeaderCols. Keeping it within
        /// the header columns that exist is left to the caller or the control.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x155)]
        public virtual int RowHeadersAutoTextIndex {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RowHeadersAutoTextIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RowHeadersAutoTextIndex;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RowHeadersAutoTextIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.RowHeadersAutoTextIndex = value;
            }
        }
        
        /// <summary>
        /// The column-header counterpart of RowHeaderCols. It uses the same int forwarding, and the
        /// two are not linked on this side.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x156)]
        public virtual int ColHeaderRows {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColHeaderRows", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ColHeaderRows;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColHeaderRows", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ColHeaderRows = value;
            }
        }
        
        /// <summary>
        /// As with RowHeadersAutoTextIndex, nothing here relates this index to ColHeaderRows.
        /// Setting the index before or after changing ColHeaderRows sends the same value either
        /// way.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x157)]
        public virtual int ColHeadersAutoTextIndex {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColHeadersAutoTextIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ColHeadersAutoTextIndex;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColHeadersAutoTextIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ColHeadersAutoTextIndex = value;
            }
        }
        
        /// <summary>
        /// A second index into the column header rows, independent of ColHeadersAutoTextIndex. Both
        /// can be set to the same number, and the wrapper does not object.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x158)]
        public virtual int ColHeadersUserSortIndex {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColHeadersUserSortIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ColHeadersUserSortIndex;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColHeadersUserSortIndex", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ColHeadersUserSortIndex = value;
            }
        }
        
        /// <summary>
        /// Enum pass-through. Its DispId 0x159 continues the run that starts at 0x150 without gaps
        /// up to 0x164.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x159)]
        public virtual NorneTec.TypeComboAutoSearchConstants TypeComboBoxAutoSearch {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeComboBoxAutoSearch", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeComboBoxAutoSearch;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeComboBoxAutoSearch", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeComboBoxAutoSearch = value;
            }
        }
        
        /// <summary>
        /// The increment is a double and is sent without rounding. A value such as 0.1 is not
        /// exactly representable in binary, so repeated stepping by it can accumulate tiny errors,
        /// depending on how the control applies it.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x15a)]
        public virtual double TypeSpinInc {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeSpinInc", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeSpinInc;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeSpinInc", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeSpinInc = value;
            }
        }
        
        /// <summary>
        /// Bool forwarded directly. Its effect is only meaningful together with the spin settings,
        /// but the wrapper sets it independently of TypeSpinInc.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x15b)]
        public virtual bool TypeSpinWrap {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeSpinWrap", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeSpinWrap;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeSpinWrap", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeSpinWrap = value;
            }
        }
        
        /// <summary>
        /// Boolean display flag, read and written with no translation. It belongs to the same run
        /// of type settings as the spin and currency properties around it.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x15c)]
        public virtual bool TypeNegRed {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeNegRed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeNegRed;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeNegRed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeNegRed = value;
            }
        }
        
        /// <summary>
        /// The minimum and TypeCurrencyMax are separate calls, and the wrapper never compares them,
        /// so setting a minimum above the current maximum is not rejected here.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x15d)]
        public virtual double TypeCurrencyMin {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeCurrencyMin;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwarded as a double; NaN or infinity would also pass through the wrapper
                // unchanged.
                this.ocx.TypeCurrencyMin = value;
            }
        }
        
        /// <summary>
        /// 350 in decimal is 0x15e, between TypeCurrencyMin (0x15d) and TypeCurrencyDecimal
        /// (0x15f). When both bounds change, the control sees one new and one old bound between the
        /// two calls, so the order of assignment can matter.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(350)]
        public virtual double TypeCurrencyMax {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeCurrencyMax;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeCurrencyMax = value;
            }
        }
        
        /// <summary>
        /// Separator characters are passed as full strings, not chars. A multi-character or empty
        /// string is forwarded as given, and the wrapper does not check its length.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x15f)]
        public virtual string TypeCurrencyDecimal {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyDecimal", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeCurrencyDecimal;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyDecimal", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeCurrencyDecimal = value;
            }
        }
        
        /// <summary>
        /// Same unchecked string forwarding as TypeCurrencyDecimal. Nothing here stops the two
        /// separators from being set to the same text.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x160)]
        public virtual string TypeCurrencySeparator {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencySeparator", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeCurrencySeparator;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencySeparator", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeCurrencySeparator = value;
            }
        }
        
        /// <summary>
        /// The symbol string goes through unchanged, including null; no culture defaults are
        /// applied on the .NET side.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x161)]
        public virtual string TypeCurrencySymbol {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencySymbol", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeCurrencySymbol;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencySymbol", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeCurrencySymbol = value;
            }
        }
        
        /// <summary>
        /// Enum forwarded unchanged. Like the other currency settings, it takes effect only through
        /// the control, since the wrapper keeps no formatting state of its own.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x162)]
        public virtual NorneTec.TypeLeadingZeroConstants TypeCurrencyLeadingZero {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyLeadingZero", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeCurrencyLeadingZero;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyLeadingZero", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeCurrencyLeadingZero = value;
            }
        }
        
        /// <summary>
        /// Short-typed, so an int count must be cast explicitly. A negative value fits the type and
        /// is not rejected by the wrapper.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x163)]
        public virtual short TypeCurrencyDecPlaces {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyDecPlaces", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeCurrencyDecPlaces;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyDecPlaces", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeCurrencyDecPlaces = value;
            }
        }
        
        /// <summary>
        /// Last property of the block, at DispId 0x164. Enum pass-through with the same guard:
        /// reading or writing it before a control object is attached throws
        /// InvalidActiveXStateException tagged with the access kind.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x164)]
        public virtual NorneTec.TypeCurrencyNegStyleConstants TypeCurrencyNegStyle {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyNegStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeCurrencyNegStyle;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TypeCurrencyNegStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeCurrencyNegStyle = value;
            }
        }
    }
}
