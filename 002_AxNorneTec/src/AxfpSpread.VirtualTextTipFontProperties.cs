/*
 * Exposes a group of settings of a hosted ActiveX spreadsheet control to .NET code as typed
 * properties. Each property forwards its get and set to the same ocx field, and none keeps state
 * of its own. The settings cover virtual rows, visible counts, scrolling, cell typing, text tips,
 * time entry, units, resizing, the cell value and font flags. Every accessor first checks that ocx
 * is set and throws InvalidActiveXStateException when it is not, so none of these can be read or
 * written before the control is attached. Only CursorIcon converts its value, between a .NET Image
 * and a COM picture; all others pass values straight through.
 */
namespace AxNorneTec
{
    using System.ComponentModel;
    using System.Drawing;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;

    public partial class AxfpSpread : AxHost
    {
        /// <summary>
        /// DispId 200 is decimal and equals 0xc8, just below VirtualRows at 0xc9. The dispatch ID,
        /// not the property name or its place in the file, picks the member on the COM side, so
        /// changing the number routes calls to a different member. Hidden serialization stops the
        /// forms designer from writing an assignment for the property into generated code, so its
        /// value lives only in the running control. The same pair of attributes appears on every
        /// property here.
        /// </summary>
        [DispId(200), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int VirtualOverlap
        {
            get
            {
                // The guard runs before any use of ocx. An unattached control then fails with an
                // exception that names the property, not with a NullReferenceException from inside
                // the call.
                if (this.ocx == null)
                {
                    // The string literal is what the exception reports. Renaming the property
                    // without changing this literal leaves errors naming the old name. The same
                    // applies to every accessor below.
                    throw new InvalidActiveXStateException("VirtualOverlap", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // No value is cached in the wrapper, so each read is a fresh call to the COM
                // object and reflects whatever the control holds at that moment.
                return this.ocx.VirtualOverlap;
            }
            set
            {
                if (this.ocx == null)
                {
                    // The setter passes PropertySet instead of PropertyGet, so the exception tells
                    // whether a read or a write hit the unattached control.
                    throw new InvalidActiveXStateException("VirtualOverlap", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Any int, including zero and negatives, is forwarded unchanged; the wrapper
                // itself enforces no range.
                this.ocx.VirtualOverlap = value;
            }
        }

        /// <summary>
        /// 0xc9 is 201. Declaration order does not follow DispId order here, which is harmless
        /// because dispatch goes by the attribute.
        /// </summary>
        [DispId(0xc9), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int VirtualRows
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualRows", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VirtualRows;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualRows", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VirtualRows = value;
            }
        }

        /// <summary>
        /// 0xca is 202. A bool property: the .NET true or false is handed to the interop property
        /// as is, with no conversion in this wrapper.
        /// </summary>
        [DispId(0xca), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool VirtualScrollBuffer
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualScrollBuffer", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VirtualScrollBuffer;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualScrollBuffer", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VirtualScrollBuffer = value;
            }
        }

        /// <summary>
        /// VisibleCols (0xcb, 203) and VisibleRows (0xcc, 204) are separate int properties. Setting
        /// both takes two calls, each with its own attachment check.
        /// </summary>
        [DispId(0xcb), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int VisibleCols
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VisibleCols", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VisibleCols;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VisibleCols", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VisibleCols = value;
            }
        }

        /// <summary>
        /// 0xcc is 204. Like the other int setters, the value is not compared against any column or
        /// row count before it is forwarded.
        /// </summary>
        [DispId(0xcc), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int VisibleRows
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VisibleRows", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VisibleRows;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VisibleRows", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VisibleRows = value;
            }
        }

        /// <summary>
        /// DispId 0xce is 206; 0xcd, which sits between VisibleRows and this property, belongs to
        /// VScrollSpecial further down the file. The property is a short, so a caller holding an
        /// int must cast. An unchecked cast of 40000 becomes -25536 before it reaches this setter,
        /// and the wrapper forwards that value as is.
        /// </summary>
        [DispId(0xce), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short VScrollSpecialType
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VScrollSpecialType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VScrollSpecialType;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VScrollSpecialType", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VScrollSpecialType = value;
            }
        }

        /// <summary>
        /// ComAliasName marks the COM type of the value as stdole.StdPicture while .NET callers see
        /// an Image. DispId 0xd5 is 213.
        /// </summary>
        [ComAliasName("stdole.StdPicture"), DispId(0xd5), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual Image CursorIcon
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("CursorIcon", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The COM picture read from ocx is turned into a .NET image by the AxHost helper,
                // and the result is cast to Image for callers.
                return (Image) AxHost.GetPictureFromIPicture(this.ocx.CursorIcon);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("CursorIcon", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The reverse conversion: the Image is turned into a COM picture and cast to
                // stdole.StdPicture before assignment. This is the only setter in the group that
                // transforms its argument instead of forwarding it directly.
                this.ocx.CursorIcon = (stdole.StdPicture) AxHost.GetIPictureFromPicture(value);
            }
        }

        /// <summary>
        /// Enum-typed properties use the constants from the NorneTec interop assembly. A C# enum
        /// variable can hold any underlying integer, for example
        /// (NorneTec.PrintOrientationConstants)99, and the setter forwards it without checking.
        /// </summary>
        [DispId(0xd6), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.PrintOrientationConstants PrintOrientation
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("PrintOrientation", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PrintOrientation;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("PrintOrientation", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PrintOrientation = value;
            }
        }

        /// <summary>
        /// 0xd7 is 215. The getter returns whatever the control reports, typed as the enum, even if
        /// the underlying number has no named constant.
        /// </summary>
        [DispId(0xd7), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.BackColorStyleConstants BackColorStyle
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("BackColorStyle", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BackColorStyle;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("BackColorStyle", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BackColorStyle = value;
            }
        }

        /// <summary>
        /// 0xd8 is 216, the highest ID in the run that starts at 0xc8. The next property jumps to
        /// 0x110.
        /// </summary>
        [DispId(0xd8), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool FormulaSync
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FormulaSync", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FormulaSync;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FormulaSync", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FormulaSync = value;
            }
        }

        /// <summary>
        /// 0x110 is 272. It opens a run of consecutive IDs through 0x119 (281) that ends with
        /// ClipboardOptions.
        /// </summary>
        [DispId(0x110), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.TypeCheckTypeConstants TypeCheckType
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeCheckType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeCheckType;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeCheckType", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeCheckType = value;
            }
        }

        /// <summary>
        /// 0x111 is 273. The enum type comes from the interop assembly, so the getter's result can
        /// be compared with its named constants directly, without a cast.
        /// </summary>
        [DispId(0x111), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.AppearanceConstants Appearance
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("Appearance", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Appearance;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("Appearance", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Appearance = value;
            }
        }

        /// <summary>
        /// 0x112 is 274. A short setter, so values outside -32768 to 32767 cannot be passed without
        /// an explicit cast by the caller, as with VScrollSpecialType.
        /// </summary>
        [DispId(0x112), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short TypeComboBoxMaxDrop
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeComboBoxMaxDrop", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeComboBoxMaxDrop;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeComboBoxMaxDrop", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeComboBoxMaxDrop = value;
            }
        }

        /// <summary>
        /// 0x113 is 275. The length is forwarded without a check against zero or negatives.
        /// </summary>
        [DispId(0x113), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short TypeMaxEditLen
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeMaxEditLen", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeMaxEditLen;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeMaxEditLen", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeMaxEditLen = value;
            }
        }

        /// <summary>
        /// 0x114 is 276. The width is a short passed straight through, in whatever unit the control
        /// applies.
        /// </summary>
        [DispId(0x114), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short TypeComboBoxWidth
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeComboBoxWidth", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeComboBoxWidth;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeComboBoxWidth", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeComboBoxWidth = value;
            }
        }

        /// <summary>
        /// 0x115 is 277. Reading returns the control's current enum value; writing sends the chosen
        /// constant with no check in the wrapper.
        /// </summary>
        [DispId(0x115), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.TextTipConstants TextTip
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TextTip", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TextTip;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TextTip", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TextTip = value;
            }
        }

        /// <summary>
        /// 0x116 is 278. An int with no range applied here, so zero and negative values both reach
        /// the control.
        /// </summary>
        [DispId(0x116), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TextTipDelay
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TextTipDelay", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TextTipDelay;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TextTipDelay", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TextTipDelay = value;
            }
        }

        /// <summary>
        /// 0x117 is 279. It sits between TextTipDelay and TypeVAlign in both declaration order and
        /// ID.
        /// </summary>
        [DispId(0x117), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.ScrollBarTrackConstants ScrollBarTrack
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("ScrollBarTrack", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ScrollBarTrack;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("ScrollBarTrack", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ScrollBarTrack = value;
            }
        }

        /// <summary>
        /// DispId 280 is written in decimal and equals 0x118, so it sits between ScrollBarTrack at
        /// 0x117 and ClipboardOptions at 0x119 in the otherwise hexadecimal run.
        /// </summary>
        [DispId(280), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.TypeVAlignConstants TypeVAlign
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeVAlign", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeVAlign;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeVAlign", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeVAlign = value;
            }
        }

        /// <summary>
        /// 0x119 is 281, the last of that run. The short is forwarded whole, so any combination the
        /// caller builds arrives unchanged.
        /// </summary>
        [DispId(0x119), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short ClipboardOptions
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("ClipboardOptions", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ClipboardOptions;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("ClipboardOptions", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ClipboardOptions = value;
            }
        }

        /// <summary>
        /// 0xbc is 188, below every other ID in this part of the class. The string is forwarded
        /// verbatim, null included, so any parsing or validation of it happens in the control, not
        /// here.
        /// </summary>
        [DispId(0xbc), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string TypeTimeMin
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeTimeMin", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeTimeMin;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeTimeMin", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeTimeMin = value;
            }
        }

        /// <summary>
        /// 0xbd is 189. It is a separate bool, so switching it does not touch TypeTimeMin in the
        /// wrapper.
        /// </summary>
        [DispId(0xbd), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool TypeTimeSeconds
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeTimeSeconds", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeTimeSeconds;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeTimeSeconds", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeTimeSeconds = value;
            }
        }

        /// <summary>
        /// DispId 190 is decimal and equals 0xbe, between TypeTimeSeconds at 0xbd and UnitType at
        /// 0xbf. The property is typed as short.
        /// </summary>
        [DispId(190), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short TypeTimeSeparator
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeTimeSeparator", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TypeTimeSeparator;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("TypeTimeSeparator", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TypeTimeSeparator = value;
            }
        }

        /// <summary>
        /// 0xbf is 191. The enum value is passed through, so changing it affects only what the
        /// control does; nothing in this wrapper converts other properties' numbers.
        /// </summary>
        [DispId(0xbf), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.UnitTypeConstants UnitType
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("UnitType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UnitType;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("UnitType", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UnitType = value;
            }
        }

        /// <summary>
        /// 0xc0 is 192. It uses UserResizeConstants, while the two following properties use the
        /// separate UserResizeConstants2 type.
        /// </summary>
        [DispId(0xc0), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.UserResizeConstants UserResize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("UserResize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UserResize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("UserResize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UserResize = value;
            }
        }

        /// <summary>
        /// 0xc1 is 193. Because the enum type differs from UserResize's, a UserResizeConstants
        /// value cannot be assigned here without an explicit cast.
        /// </summary>
        [DispId(0xc1), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.UserResizeConstants2 UserResizeCol
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("UserResizeCol", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UserResizeCol;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("UserResizeCol", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UserResizeCol = value;
            }
        }

        /// <summary>
        /// 0xc2 is 194. It shares the UserResizeConstants2 type with UserResizeCol, so a value read
        /// from one can be assigned to the other directly.
        /// </summary>
        [DispId(0xc2), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual NorneTec.UserResizeConstants2 UserResizeRow
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("UserResizeRow", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UserResizeRow;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("UserResizeRow", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UserResizeRow = value;
            }
        }

        /// <summary>
        /// 0xc3 is 195. The value crosses as a string in both directions. An empty string or null
        /// is forwarded like any other text, and any conversion to numbers is left to the control.
        /// </summary>
        [DispId(0xc3), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Value
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("Value", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Value;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("Value", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Value = value;
            }
        }

        /// <summary>
        /// 0xc4 through 0xc7 (196 to 199) cover the four virtual-row properties that follow, before
        /// VirtualOverlap at 200.
        /// </summary>
        [DispId(0xc4), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int VirtualCurRowCount
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualCurRowCount", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VirtualCurRowCount;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualCurRowCount", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VirtualCurRowCount = value;
            }
        }

        /// <summary>
        /// 0xc5 is 197. Like the other int properties, it is settable with any int; the wrapper
        /// does not relate it to VirtualMaxRows or VirtualRows.
        /// </summary>
        [DispId(0xc5), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int VirtualCurTop
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualCurTop", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VirtualCurTop;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualCurTop", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VirtualCurTop = value;
            }
        }

        /// <summary>
        /// 0xc6 is 198. Writes go straight to the control with no check against VirtualCurRowCount
        /// or VirtualCurTop.
        /// </summary>
        [DispId(0xc6), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int VirtualMaxRows
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualMaxRows", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VirtualMaxRows;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualMaxRows", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VirtualMaxRows = value;
            }
        }

        /// <summary>
        /// 0xc7 is 199. Turning it on or off is a single forwarded assignment; this wrapper changes
        /// no other property as a result.
        /// </summary>
        [DispId(0xc7), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool VirtualMode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VirtualMode;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VirtualMode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VirtualMode = value;
            }
        }

        /// <summary>
        /// 0xcd is 205, filling the gap between VisibleRows at 0xcc and VScrollSpecialType at 0xce
        /// declared earlier in the file.
        /// </summary>
        [DispId(0xcd), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool VScrollSpecial
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VScrollSpecial", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VScrollSpecial;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("VScrollSpecial", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VScrollSpecial = value;
            }
        }

        /// <summary>
        /// The font properties take IDs 0xcf to 0xd4 (207 to 212). Each font attribute is a
        /// separate property, so changing several means several calls, each with its own attachment
        /// check.
        /// </summary>
        [DispId(0xcf), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool FontBold
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontBold", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FontBold;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontBold", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FontBold = value;
            }
        }

        /// <summary>
        /// 0xd0 is 208. It is independent of FontBold in the wrapper; setting one leaves the
        /// other's forwarded value alone.
        /// </summary>
        [DispId(0xd0), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool FontItalic
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontItalic", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FontItalic;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontItalic", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FontItalic = value;
            }
        }

        /// <summary>
        /// 0xd1 is 209. The name is forwarded as given, without checking that such a font exists or
        /// that the string is non-empty.
        /// </summary>
        [DispId(0xd1), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string FontName
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FontName;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontName", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FontName = value;
            }
        }

        /// <summary>
        /// DispId 210 is decimal and equals 0xd2, between FontName at 0xd1 and FontStrikethru at
        /// 0xd3. As a float it carries fractional sizes such as 9.5 to the control unchanged.
        /// </summary>
        [DispId(210), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float FontSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FontSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FontSize = value;
            }
        }

        /// <summary>
        /// 0xd3 is 211. A plain bool forwarded with no conversion.
        /// </summary>
        [DispId(0xd3), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool FontStrikethru
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontStrikethru", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FontStrikethru;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontStrikethru", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FontStrikethru = value;
            }
        }

        /// <summary>
        /// 0xd4 is 212, the last font flag. The setter only assigns; no change notification is
        /// raised by the wrapper itself.
        /// </summary>
        [DispId(0xd4), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool FontUnderline
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontUnderline", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FontUnderline;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new InvalidActiveXStateException("FontUnderline", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FontUnderline = value;
            }
        }
    }
}
