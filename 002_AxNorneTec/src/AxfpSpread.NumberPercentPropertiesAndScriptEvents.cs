namespace AxNorneTec
{


    /// <summary>
    /// Represents the runtime instance of the ActiveX control. This type extends <see cref="System.Windows.Forms.AxHost"/> and wraps the ActiveX control functionality in a form enabled for Windows Forms.
    /// </summary>
    public partial class AxfpSpread : System.Windows.Forms.AxHost
    {

        /// <summary>
        /// Gets or sets a value that represents the currency format positive style in a cell.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 357 ) ]
        public virtual NorneTec.TypeCurrencyPosStyleConstants TypeCurrencyPosStyle
        {
            // The wrapped control reference is null until the ActiveX control has been created,
            // and is null again after it is released. Reading this before then throws instead of
            // returning a default value.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeCurrencyPosStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeCurrencyPosStyle; }
            // The value goes straight to the ActiveX control and nothing is cached here. A value
            // set before the control exists cannot be queued and throws instead.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeCurrencyPosStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeCurrencyPosStyle = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines whether the thousands separator is shown.
        /// </summary>
        [ System.Runtime.InteropServices.DispIdAttribute( 358 ) ]
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        public virtual bool TypeCurrencyShowSep
        {
            // This throws InvalidActiveXStateException rather than returning false when no control
            // is attached, so "not shown" and "not created yet" stay distinct.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeCurrencyShowSep", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeCurrencyShowSep; }
            // Nothing is stored here. The control keeps the only copy of the setting.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeCurrencyShowSep", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeCurrencyShowSep = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines whether the currency sign is shown.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 359 ) ]
        public virtual bool TypeCurrencyShowSymbol
        {
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeCurrencyShowSymbol", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeCurrencyShowSymbol; }
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeCurrencyShowSymbol", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeCurrencyShowSymbol = value; }
        }

        /// <summary>
        /// Gets or sets a value for the minimum value for number type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 360 ) ]
        public virtual double TypeNumberMin
        {
            // No range check is made here on the double, and any limits are enforced by the
            // control itself.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeNumberMin; }
            // This wrapper does not check that the minimum stays at or below TypeNumberMax.
            // Whatever ordering is required is left to the control.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeNumberMin = value; }
        }

        /// <summary>
        /// Gets or sets a value for the maximum value for number type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 361 ) ]
        public virtual double TypeNumberMax
        {
            // This getter follows the same rule as TypeNumberMin and throws while the control is
            // absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeNumberMax; }
            // No ordering check against TypeNumberMin is made here.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeNumberMax = value; }
        }

        /// <summary>
        /// Gets or sets a value that represents the decimal separator for a number type.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 362 ) ]
        public virtual string TypeNumberDecimal
        {
            // The string is passed through as given, with no length or null check in this wrapper.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberDecimal", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeNumberDecimal; }
            // Null or multi-character strings reach the control unchanged. How it treats them is
            // decided there.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberDecimal", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeNumberDecimal = value; }
        }

        /// <summary>
        /// Gets or sets a value for the thousands separator.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 363 ) ]
        public virtual string TypeNumberSeparator
        {
            // This getter follows the same rule as TypeNumberDecimal and throws when the control
            // is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberSeparator", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeNumberSeparator; }
            // The string is forwarded unchanged. This wrapper does nothing to stop the separator
            // from matching the decimal string.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberSeparator", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeNumberSeparator = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines how leading zeroes are displayed in a number type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 364 ) ]
        public virtual NorneTec.TypeLeadingZeroConstants TypeNumberLeadingZero
        {
            // The enum value is forwarded as is. An out-of-range cast value is not rejected here.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberLeadingZero", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeNumberLeadingZero; }
            // The enum value crosses the COM boundary without validation.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberLeadingZero", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeNumberLeadingZero = value; }
        }

        /// <summary>
        /// Gets or sets a value that represents the number of decimal places to display for a number type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 365 ) ]
        public virtual short TypeNumberDecPlaces
        {
            // The value is a 16-bit short, so values above 32767 cannot be expressed through this
            // property.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberDecPlaces", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeNumberDecPlaces; }
            // Negative counts are not rejected here. Only the control can refuse them.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberDecPlaces", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeNumberDecPlaces = value; }
        }

        /// <summary>
        ///  Gets or sets a value that indicates how negative numbers are displayed in a number type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 366 ) ]
        public virtual NorneTec.TypeNumberNegStyleConstants TypeNumberNegStyle
        {
            // This getter throws while the control is not attached, like the other formatting
            // properties.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberNegStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeNumberNegStyle; }
            // The enum value is forwarded unchecked.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberNegStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeNumberNegStyle = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines whether to show number separator.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 367 ) ]
        public virtual bool TypeNumberShowSep
        {
            // This getter throws rather than defaulting when the control is missing.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberShowSep", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeNumberShowSep; }
            // This setting is separate from TypeCurrencyShowSep. Each is forwarded to its own
            // dispatch member.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeNumberShowSep", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeNumberShowSep = value; }
        }

        /// <summary>
        /// Gets or sets a value for the minimum value for percent type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 368 ) ]
        public virtual double TypePercentMin
        {
            // This is the percent counterpart of TypeNumberMin and follows the same null-control
            // rule.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypePercentMin; }
            // The wrapper makes no ordering check against TypePercentMax.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypePercentMin = value; }
        }

        /// <summary>
        /// Gets or sets a value for the maximum value for percent type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 369 ) ]
        public virtual double TypePercentMax
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypePercentMax; }
            // The wrapper makes no ordering check against TypePercentMin.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypePercentMax = value; }
        }

        /// <summary>
        /// Gets or sets a value that represents the decimal separator for a percent type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 370 ) ]
        public virtual string TypePercentDecimal
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentDecimal", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypePercentDecimal; }
            // The string is forwarded unchanged, including null.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentDecimal", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypePercentDecimal = value; }
        }

        /// <summary>
        /// Gets or sets a value that represents the number of decimal places to display for a percent type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 371 ) ]
        public virtual short TypePercentDecPlaces
        {
            // The value is a 16-bit short, the same as TypeNumberDecPlaces.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentDecPlaces", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypePercentDecPlaces; }
            // Nothing is validated here.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentDecPlaces", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypePercentDecPlaces = value; }
        }

        /// <summary>
        /// Gets or sets a value that represents the negative percent style in a cell.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 372 ) ]
        public virtual NorneTec.TypePercentNegStyleConstants TypePercentNegStyle
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentNegStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypePercentNegStyle; }
            // The enum value is forwarded unchecked.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentNegStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypePercentNegStyle = value; }
        }

        /// <summary>
        /// Gets or sets a value that represents the text orientation in a cell.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 373 ) ]
        public virtual NorneTec.TypeTextOrientConstants TypeTextOrient
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeTextOrient", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypeTextOrient; }
            // The enum value is forwarded unchecked.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypeTextOrient", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypeTextOrient = value; }
        }

        /// <summary>
        /// The CellTag property contains a programmer-defined string associated with a cell.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 374 ) ]
        public virtual string CellTag
        {
            // The tag is held by the control. This wrapper keeps no per-cell copy, so it is lost
            // along with the control.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.CellTag; }
            // The string is forwarded unchanged, including null or empty values.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CellTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.CellTag = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines whether edit mode can edit across neighboring cells without truncating.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 375 ) ]
        public virtual bool AllowEditOverflow
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AllowEditOverflow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.AllowEditOverflow; }
            // This setter forwards the value only.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AllowEditOverflow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.AllowEditOverflow = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines the contents of a column header cell.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 376 ) ]
        public virtual NorneTec.HeaderDisplayConstants ColHeadersAutoText
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ColHeadersAutoText", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.ColHeadersAutoText; }
            // The same HeaderDisplayConstants type is used for RowHeadersAutoText.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ColHeadersAutoText", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.ColHeadersAutoText = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines whether column header cells are displayed.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 377 ) ]
        public virtual bool ColHeadersShow
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ColHeadersShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.ColHeadersShow; }
            // This setter forwards the value only.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ColHeadersShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.ColHeadersShow = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines the contents of a row header cell.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 378 ) ]
        public virtual NorneTec.HeaderDisplayConstants RowHeadersAutoText
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowHeadersAutoText", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.RowHeadersAutoText; }
            // The same enum type is used for ColHeadersAutoText.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowHeadersAutoText", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.RowHeadersAutoText = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines whether row header cells are displayed.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 379 ) ]
        public virtual bool RowHeadersShow
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowHeadersShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.RowHeadersShow; }
            // This setter forwards the value only.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RowHeadersShow", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.RowHeadersShow = value; }
        }

        /// <summary>
        /// Gets or sets a value that determines how leading zeroes are displayed in a percent type format.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 380 ) ]
        public virtual NorneTec.TypeLeadingZeroConstants TypePercentLeadingZero
        {
            // This getter throws while the control is absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentLeadingZero", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.TypePercentLeadingZero; }
            // The same enum type is used for TypeNumberLeadingZero, but the setting is stored
            // separately for percent cells.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TypePercentLeadingZero", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.TypePercentLeadingZero = value; }
        }

        /// <summary>
        /// Gets or sets the number of currently selected cell ranges.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( 489 ) ]
        public virtual int SelectionCount
        {
            // This is a count of selected ranges, not of cells. It throws while the control is
            // absent.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SelectionCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.SelectionCount; }
            // The value is forwarded without a non-negative check, so any limits come from the
            // control.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SelectionCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.SelectionCount = value; }
        }

        /// <summary>
        /// Gets or sets the background color used to display text and graphics in an object.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute(  -501 ) ]
        [ System.ComponentModel.Browsable(  true ) ]
        [ System.Runtime.InteropServices.ComAliasNameAttribute( "System.UInt32" ) ]
        public override System.Drawing.Color BackColor
        {
            // Unlike the Type* properties, this never throws. It falls back to the base AxHost
            // value while the control is missing or its properties are not yet valid, so designers
            // and layout code can read it early. OLE colours are translated to
            // System.Drawing.Color.
            get { if( ocx != null && PropsValid() ) { return System.Windows.Forms.AxHost.GetColorFromOleColor( ocx.BackColor ); } return base.BackColor; }
            // The base value is set first so it survives as the fallback, and so it can be read
            // back before the control exists. The control is updated only when attached, as an OLE
            // colour.
            set { base.BackColor = value; if( ocx != null ) { ocx.BackColor = System.Windows.Forms.AxHost.GetOleColorFromColor( value ); } }
        }

        /// <summary>
        /// Gets or sets a value that determines whether an object has a 3-D or single-line border.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute(  -504 ) ]
        public virtual NorneTec.BorderStyleConstants BorderStyle
        {
            // This shadows nothing in Control but still throws when no control is attached, unlike
            // BackColor.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "BorderStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.BorderStyle; }
            // This setter forwards the value only.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "BorderStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.BorderStyle = value; }
        }

        /// <summary>
        /// Gets or sets a value indicating whether the control is enabled.
        /// </summary>
        /// <value>
        /// True if enabled; otherwise, false.
        /// </value>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( -514 ) ]
        [ System.ComponentModel.Browsable( true ) ]
        public override bool Enabled
        {
            // This returns the base value when the control is absent or its properties are
            // invalid. Reads during startup therefore see the Windows Forms state.
            get { if( ocx != null && PropsValid() ) { return ocx.Enabled; } return base.Enabled; }
            // Both sides are updated so the Windows Forms and ActiveX enabled states agree. The
            // base is set first, so it is kept even without a control.
            set { base.Enabled = value; if( ocx != null ) { ocx.Enabled = value; } }
        }

        /// <summary>
        /// Gets or sets the font used to display text in an object.
        /// </summary>
        /// <value>
        /// The font.
        /// </value>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.ComponentModel.Browsable( true ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( -512 ) ]
        [ System.Runtime.InteropServices.ComAliasNameAttribute( "stdole.StdFont" ) ]
        public override System.Drawing.Font Font
        {
            // The font is converted from the control's IFont. The base font is returned before the
            // control is ready.
            get { if( ocx != null && PropsValid() ) { return System.Windows.Forms.AxHost.GetFontFromIFont( ocx.Font ); } return base.Font; }
            // The base font is stored first so it can be used as the fallback. The cast to StdFont
            // relies on GetIFontFromFont returning that COM type.
            set { base.Font = value; if( ocx != null ) { ocx.Font = (stdole.StdFont)System.Windows.Forms.AxHost.GetIFontFromFont( value ); } }
        }

        /// <summary>
        /// Gets or sets the foreground color used to display text and graphics in an object.
        /// </summary>
        /// <value>
        /// The foreground color.
        /// </value>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( -513 ) ]
        [ System.ComponentModel.Browsable( true ) ]
        [ System.Runtime.InteropServices.ComAliasNameAttribute( "System.UInt32" ) ]
        public override System.Drawing.Color ForeColor
        {
            // This follows the same fallback rule as BackColor.
            get { if( ocx != null && PropsValid() ) { return System.Windows.Forms.AxHost.GetColorFromOleColor( ocx.ForeColor ); } return base.ForeColor; }
            // The base colour is stored first, and the OLE colour is pushed only when the control
            // is attached.
            set { base.ForeColor = value; if( ocx != null ) { ocx.ForeColor = System.Windows.Forms.AxHost.GetOleColorFromColor( value ); } }
        }

        /// <summary>
        /// Gets a value that represents the window handle of the specified spreadsheet control.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute(   -515 ) ]
        [ System.ComponentModel.Browsable(  false ) ]
        [ System.Runtime.InteropServices.ComAliasNameAttribute( "System.Int32" ) ]
        public virtual int hWnd
        {
            // The handle comes from the control as a 32-bit int. It throws rather than returning
            // zero before the control exists.
            get { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "hWnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet ); } return ocx.hWnd; }
            // The value is forwarded as given.
            set { if( ocx == null ) { throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "hWnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet ); } ocx.hWnd = value; }
        }

        /// <summary>
        /// Gets or sets the text contained in the control.
        /// </summary>
        [ System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden ) ]
        [ System.Runtime.InteropServices.DispIdAttribute( -517 ) ]
        [ System.ComponentModel.Browsable( true ) ]
        public override string Text
        {
            // This returns base.Text while the control is missing or its properties are invalid.
            get { if( ocx != null && PropsValid() ) { return ocx.Text; } return base.Text; }
            // The base text is kept in step so it can be read back before the control exists.
            set { base.Text = value; if( ocx != null ) { ocx.Text = value; } }
        }

        private _DSpreadEvents_ScriptKeyUpEventHandler ScriptKeyUpEvent;
        
        /// <summary>
        /// Occurs when a key is released.
        /// </summary>
        public event _DSpreadEvents_ScriptKeyUpEventHandler ScriptKeyUp
        {
            // Synchronized locks on this instance, so concurrent add and remove calls cannot lose
            // a delegate through the read-modify-write of the field.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptKeyUpEvent += value; }
            // This takes the same lock as add, so subscribe and unsubscribe are serialized.
            // Removing a handler that was never added is a no-op for delegates.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptKeyUpEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptKeyPressEventHandler ScriptKeyPressEvent;
        
        /// <summary>
        /// Occurs when a key is pressed.
        /// </summary>
        public event _DSpreadEvents_ScriptKeyPressEventHandler ScriptKeyPress
        {
            // This takes the same instance lock as the other event accessors.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptKeyPressEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptKeyPressEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptKeyDownEventHandler ScriptKeyDownEvent;
        
        /// <summary>
        /// Occurs when a key is pressed.
        /// </summary>
        public event _DSpreadEvents_ScriptKeyDownEventHandler ScriptKeyDown
        {
            // This takes the same instance lock. It is a separate field from ScriptKeyPress, so
            // each keeps its own handler list.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptKeyDownEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptKeyDownEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptBeforeUserSortEventHandler ScriptBeforeUserSortEvent;
        
        /// <summary>
        /// Occurs before the specified column is sorted.
        /// </summary>
        public event _DSpreadEvents_ScriptBeforeUserSortEventHandler ScriptBeforeUserSort
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptBeforeUserSortEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptBeforeUserSortEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptOLEStartDragEventHandler ScriptOLEStartDragEvent;
        
        /// <summary>
        /// Occurs when the OLE drag operation has started.
        /// </summary>
        public event _DSpreadEvents_ScriptOLEStartDragEventHandler ScriptOLEStartDrag
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptOLEStartDragEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptOLEStartDragEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptOLEGiveFeedbackEventHandler ScriptOLEGiveFeedbackEvent;
        
        /// <summary>
        /// Occurs when the OLE DoDragDrop call is returning.
        /// </summary>
        public event _DSpreadEvents_ScriptOLEGiveFeedbackEventHandler ScriptOLEGiveFeedback
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptOLEGiveFeedbackEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptOLEGiveFeedbackEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptOLEDragOverEventHandler ScriptOLEDragOverEvent;
        
        /// <summary>
        /// Occurs when the drag cursor moves over the control.
        /// </summary>
        public event _DSpreadEvents_ScriptOLEDragOverEventHandler ScriptOLEDragOver
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptOLEDragOverEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptOLEDragOverEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptOLEDragDropEventHandler ScriptOLEDragDropEvent;
        
        /// <summary>
        /// Occurs when the drop is invoked.
        /// </summary>
        public event _DSpreadEvents_ScriptOLEDragDropEventHandler ScriptOLEDragDrop
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptOLEDragDropEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptOLEDragDropEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptOLECompleteDragEventHandler ScriptOLECompleteDragEvent;
        
        /// <summary>
        /// Occurs when the OLE drag operation is complete.
        /// </summary>
        public event _DSpreadEvents_ScriptOLECompleteDragEventHandler ScriptOLECompleteDrag
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptOLECompleteDragEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptOLECompleteDragEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptTextTipFetchEventHandler ScriptTextTipFetchEvent;
        
        /// <summary>
        /// Fetch the text to show in the textip windows.
        /// </summary>
        public event _DSpreadEvents_ScriptTextTipFetchEventHandler ScriptTextTipFetch
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptTextTipFetchEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptTextTipFetchEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptPrintMsgBoxEventHandler ScriptPrintMsgBoxEvent;
        
        /// <summary>
        /// Occurs before the control puts up its error message box.
        /// </summary>
        public event _DSpreadEvents_ScriptPrintMsgBoxEventHandler ScriptPrintMsgBox
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptPrintMsgBoxEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptPrintMsgBoxEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptQueryDataEventHandler ScriptQueryDataEvent;
        
        /// <summary>
        /// Occurs when data is requested by FarPoint Spread.
        /// </summary>
        public event _DSpreadEvents_ScriptQueryDataEventHandler ScriptQueryData
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptQueryDataEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptQueryDataEvent -= value; }
        }
        
        private _DSpreadEvents_ScriptQueryAdvanceEventHandler ScriptQueryAdvanceEvent;
        
        /// <summary>
        /// Event ScriptQueryAdvance.
        /// </summary>
        public event _DSpreadEvents_ScriptQueryAdvanceEventHandler ScriptQueryAdvance
        {
            // This takes the same instance lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            add { ScriptQueryAdvanceEvent += value; }
            // Removal uses the same lock.
            [ System.Runtime.CompilerServices.MethodImpl( System.Runtime.CompilerServices.MethodImplOptions.Synchronized ) ]
            remove { ScriptQueryAdvanceEvent -= value; }
        }
    }
}
