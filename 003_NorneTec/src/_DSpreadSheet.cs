/*
 * Declares the automation view of the spreadsheet grid control: indexed properties as get_/set_
 * method pairs, cell and range methods, custom formula functions, file and Excel import and
 * export, owner printing, and the control's scalar properties. Code that holds the control's COM
 * object casts it to this interface. Each call then goes through IDispatch::Invoke with its
 * arguments packed as VARIANTs and matched by DispId, and ref arguments travel in both directions.
 * Most results come back through ref parameters beside a bool or numeric return, and many typed
 * methods have a Script twin that takes ref object instead. Some members work in sequence, such as
 * a sheet list read before a sheet import.
 */
namespace NorneTec {
    
    
    /// <summary>
    /// COM dispinterface for the spreadsheet grid. As an IDispatch interface, every call goes
    /// through IDispatch.Invoke and is bound by the DispId on each member, not by the member's
    /// position. Members can be reordered freely, but a DispId must never change.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("41F841C2-AE16-11D5-8817-0050DA6EF5E5")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DSpreadSheet {
        
        /// <summary>
        /// Indexed property getter. It shares DispId 218 with set_MaxTextColWidth because a COM
        /// property's get and put use one dispatch id and differ only in the invoke kind.
        /// SpecialName marks the pair as property accessors, so both names and both DispIds must
        /// stay matched.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(218)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double get_MaxTextColWidth(int lCol);
        
        /// <summary>
        /// Property put for DispId 218. The value comes last, after the column index, which is the
        /// COM convention for indexed property setters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(218)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_MaxTextColWidth(int lCol, double value);
        
        /// <summary>
        /// Indexed by row. Like every get_/set_ pair here, the getter and setter must carry the
        /// same DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(219)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double get_MaxTextRowHeight(int lRow);
        
        /// <summary>
        /// Put for DispId 219, the partner of get_MaxTextRowHeight: set_MaxTextRowHeight(3, 20.5)
        /// becomes a property put on 219 with row index 3 and value 20.5.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(219)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_MaxTextRowHeight(int lRow, double value);
        
        /// <summary>
        /// Getter and setter for one indexed property. Changing the DispId on only one of the two
        /// would split them into unrelated dispatch calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(220)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double get_RowHeight(int lRow);
        
        /// <summary>
        /// Both RowHeight accessors go to DispId 220, while the ColWidth pair uses 217, so a row
        /// size and a column size never share an id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(220)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_RowHeight(int lRow, double value);
        
        /// <summary>
        /// Indexed by a short key slot (nIndex), not by a column or row, so this getter and its
        /// setter hold one entry per sort key.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(221)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int get_SortKey(short nIndex);
        
        /// <summary>
        /// Writes the int held in key slot nIndex. Because nIndex is a short, a slot number above
        /// 32767 cannot be expressed, and (short)40000 wraps to -25536 before the call is made.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(221)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_SortKey(short nIndex, int value);
        
        /// <summary>
        /// Sort direction for the key slot with the same nIndex used by get_SortKey/set_SortKey.
        /// Set both for a slot to describe one sort key.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(222)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        SortKeyOrderConstants get_SortKeyOrder(short nIndex);
        
        /// <summary>
        /// SortKeyOrderConstants has no members, so a direction goes in as a cast number, for
        /// example (SortKeyOrderConstants)1, and crosses as a 32-bit integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(222)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_SortKeyOrder(short nIndex, SortKeyOrderConstants value);
        
        /// <summary>
        /// MarshalAs Interface hands the picture across as a COM interface pointer
        /// (stdole.StdPicture), not as a VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(223)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        stdole.StdPicture get_TypeCheckPicture(short Index);
        
        /// <summary>
        /// The setter passes the picture as an interface pointer, matching the getter's marshaling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(223)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_TypeCheckPicture(short Index, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] stdole.StdPicture value);
        
        /// <summary>
        /// Registers a formula function with a fixed parameter count. The bool return reports
        /// whether the registration took.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(224)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AddCustomFunction([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FunctionName, short ParameterCnt);
        
        /// <summary>
        /// Variant of AddCustomFunction that takes a parameter count range (MinParamCnt to
        /// MaxParamCnt) plus flags.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(225)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AddCustomFunctionExt([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FunctionName, short MinParamCnt, short MaxParamCnt, int Flags);
        
        /// <summary>
        /// The CF* members read the arguments of a custom function during its evaluation. Param
        /// selects the argument. Results come back through the ref parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(226)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CFGetCellParam(short Param, ref int Col, ref int Row);
        
        /// <summary>
        /// Returns the argument's value directly as a double. Unlike CFGetDoubleParamExt, nothing
        /// is written back, so there is no ref variable to prepare.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(227)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double CFGetDoubleParam(short Param);
        
        /// <summary>
        /// Returns a double and also fills ParamValue by reference, so callers get the value both
        /// ways.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(228)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double CFGetDoubleParamExt(short Param, ref double ParamValue);
        
        /// <summary>
        /// Returns the argument as an int, the 32-bit COM long, so results are limited to the int
        /// range.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(229)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int CFGetLongParam(short Param);
        
        /// <summary>
        /// Fills Type and Status for argument Param by reference. The bool return reports whether
        /// the call succeeded.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(230)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool CFGetParamInfo(short Param, ref short Type, ref short Status);
        
        /// <summary>
        /// A range argument comes back as two corners: Col, Row and Col2, Row2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(231)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CFGetRangeParam(short Param, ref int Col, ref int Row, ref int Col2, ref int Row2);
        
        /// <summary>
        /// The interop marshaler converts the BSTR the control returns into a managed string and
        /// then frees the BSTR, so the caller gets a string and owns no native memory.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(232)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CFGetStringParam(short Param);
        
        /// <summary>
        /// Var is marshaled as a VARIANT (UnmanagedType.Struct), so any boxed value that maps to a
        /// VARIANT can be returned as the function result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(233)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CFSetResult([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Var);
        
        /// <summary>
        /// HeaderNumber is an int index, and the result comes back as a BSTR converted to a managed
        /// string, like the other BStr returns here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(234)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ColNumberToLetter(int HeaderNumber);
        
        /// <summary>
        /// Conversions in this family return their result through a ref parameter, not as a return
        /// value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(235)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColWidthToTwips(float Width, ref int Twips);
        
        /// <summary>
        /// C# requires both variables to be assigned before the call. Those values also reach the
        /// control, because under IDispatch a ref argument is passed by reference and read as well
        /// as written.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(236)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetBottomRightCell(ref int Col, ref int Row);
        
        /// <summary>
        /// Reads the flag that SetCellDirtyFlag writes for the same Col and Row.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(237)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetCellDirtyFlag(int Col, int Row);
        
        /// <summary>
        /// Unlike GetCellPos, the outputs come first and the screen coordinates x and y come last.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(238)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetCellFromScreenCoord(ref int Col, ref int Row, int x, int y);
        
        /// <summary>
        /// Position and size come back through the four ref ints. The bool return reports whether
        /// the call succeeded.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(239)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetCellPos(int Col, int Row, ref int x, ref int y, ref int Width, ref int Height);
        
        /// <summary>
        /// Width and Height come back through ref ints, while ScriptGetClientArea takes the two as
        /// VARIANTs instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(240)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetClientArea(ref int Width, ref int Height);
        
        /// <summary>
        /// Reads the int that SetColItemData stores for column Col. GetRowItemData and GetItemData
        /// are the row form and the unindexed form.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(241)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetColItemData(int Col);
        
        /// <summary>
        /// QueryCustomName and GetCustomName share one signature, a BSTR in and a BSTR out, but use
        /// separate DispIds, 242 and 243. Swapping the names would call a different member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(242)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string QueryCustomName([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// SetCustomName takes the same Name plus a Value, both as BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(243)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCustomName([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Var is a ref VARIANT. VarType is passed separately to state the type wanted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(244)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDataFillData([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Var, short VarType);
        
        /// <summary>
        /// The control fills in Col and Row. GetLastValidCell, at DispId 248, is the counterpart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(245)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetFirstValidCell(ref int Col, ref int Row);
        
        /// <summary>
        /// Takes no column or row, unlike GetColItemData and GetRowItemData, and pairs with
        /// SetItemData at DispId 265.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(246)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetItemData();
        
        /// <summary>
        /// Reads the iteration settings through the ref parameters. The bool return is separate
        /// from those values, and SetIteration takes an explicit on/off flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(247)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetIteration(ref short MaxIterations, ref double MaxChange);
        
        /// <summary>
        /// Has the same ref-pair shape as GetFirstValidCell and GetBottomRightCell.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(248)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetLastValidCell(ref int Col, ref int Row);
        
        /// <summary>
        /// SelPrev is passed back in on each call, which lets callers walk the selected items one
        /// after another.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(249)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetMultiSelItem(int SelPrev);
        
        /// <summary>
        /// Returns a short, and SetRefStyle takes a short, so a value read here can be restored
        /// unchanged later.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(250)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short GetRefStyle();
        
        /// <summary>
        /// Row counterpart of GetColItemData, written by SetRowItemData.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(251)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetRowItemData(int Row);
        
        /// <summary>
        /// Var is a ref VARIANT, so its runtime type on return can differ from the type passed in.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(252)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetText(int Col, int Row, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Var);
        
        /// <summary>
        /// Col and Row are plain ints passed by value, and the bool return is the whole answer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(253)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IsCellSelected(int Col, int Row);
        
        /// <summary>
        /// The formula text is marshaled to a BSTR, and the reply is a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(254)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IsFormulaValid([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Formula);
        
        /// <summary>
        /// Partial is a third input. Under IDispatch a bool is sent as a VARIANT_BOOL, where true
        /// is -1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(255)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IsVisible(int Col, int Row, bool Partial);
        
        /// <summary>
        /// File load and save members take the path as a BSTR and return bool for success, not an
        /// exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(256)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool LoadFromFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// Loads from a path passed as a BSTR. SaveTabFile and SaveTabFileU take the same single
        /// path argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(257)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool LoadTabFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// Unlike ColWidthToTwips, this conversion takes the row index as well as the size, so the
        /// row is an input to the result. A twip is 1/1440 inch, and the answer is an int, so any
        /// fraction of a twip is lost.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(258)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RowHeightToTwips(int Row, float Height, ref int Twips);
        
        /// <summary>
        /// Saves to a BSTR path and reports success as a bool. SaveTabFileU, at DispId 505, has the
        /// same parameter list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(259)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SaveTabFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// DataOnly chooses whether only cell data is saved.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(260)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SaveToFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, bool DataOnly);
        
        /// <summary>
        /// Writes the flag that GetCellDirtyFlag reads. Unlike SetColItemData, it returns a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(261)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetCellDirtyFlag(int Col, int Row, bool Dirty);
        
        /// <summary>
        /// Stores one int per column, which GetColItemData reads back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(262)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetColItemData(int Col, int Value);
        
        /// <summary>
        /// Name and Value are both BSTRs, and the bool reports the outcome. GetCustomName and
        /// QueryCustomName read by Name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(263)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetCustomName([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
        
        /// <summary>
        /// Var goes by value as a VARIANT, unlike GetDataFillData, which takes it by reference
        /// together with a VarType.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(264)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDataFillData([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Var);
        
        /// <summary>
        /// Unindexed counterpart of SetColItemData and SetRowItemData, read by GetItemData.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(265)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetItemData(int Value);
        
        /// <summary>
        /// MaxIterations and MaxChange are supplied together with the on/off flag in a single call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(266)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetIteration(bool Iteration, short MaxIterations, double MaxChange);
        
        /// <summary>
        /// Takes the same short that GetRefStyle returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(267)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetRefStyle(short RefStyle);
        
        /// <summary>
        /// Stores one int per row, which GetRowItemData reads.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(268)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetRowItemData(int Row, int Value);
        
        /// <summary>
        /// Var is sent by value as a VARIANT, so a boxed int, double or string reaches the control
        /// as VT_I4, VT_R8 or VT_BSTR. GetText instead returns into a ref VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(269)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetText(int Col, int Row, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Var);
        
        /// <summary>
        /// Works in the reverse direction of ColWidthToTwips. The twips value between the two holds
        /// no fraction, so a round trip need not return exactly the width that was sent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(270)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void TwipsToColWidth(int Twips, ref float ColWidth);
        
        /// <summary>
        /// Row counterpart of TwipsToColWidth. Like RowHeightToTwips, it needs the row index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(271)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void TwipsToRowHeight(int Row, int Twips, ref float RowHeight);
        
        /// <summary>
        /// fShift, fCtrl and Key come back by reference. The bool return is separate from them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(292)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetActionKey(short Action, ref bool fShift, ref bool fCtrl, ref short Key);
        
        /// <summary>
        /// Takes by value, in the same order, the four items that GetActionKey returns by
        /// reference, so a key that was read can be written back unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(293)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetActionKey(short Action, bool fShift, bool fCtrl, short Key);
        
        /// <summary>
        /// The four colors come back as ints, not as the uint used by the color properties. A value
        /// above 0x7FFFFFFF, such as 0x80000005, appears here as -2147483643.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(294)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetOddEvenRowColor(ref int clrBackOdd, ref int clrForeOdd, ref int clrBackEven, ref int clrForeEven);
        
        /// <summary>
        /// The four colors go in as plain ints in the order back-odd, fore-odd, back-even,
        /// fore-even. The getter uses the same order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(295)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetOddEvenRowColor(int clrBackOdd, int clrForeOdd, int clrBackEven, int clrForeEven);
        
        /// <summary>
        /// Value is a ref double that receives the cell's number, and the bool return comes
        /// separately.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(296)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetFloat(int Col, int Row, ref double Value);
        
        /// <summary>
        /// Writes a double into cell Col, Row, which GetFloat reads back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(297)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetFloat(int Col, int Row, double Value);
        
        /// <summary>
        /// Integer counterpart of GetFloat, returning an int through Value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(298)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetInteger(int Col, int Row, ref int Value);
        
        /// <summary>
        /// Writes an int, and SetFloat is the double form. Both return a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(299)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetInteger(int Col, int Row, int Value);
        
        /// <summary>
        /// All six strings are BSTRs and are passed in this fixed order: short days, long days,
        /// short months, long months, OK text, cancel text.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(300)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetCalText([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ShortDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LongDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ShortMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LongMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string OkText, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CancelText);
        
        /// <summary>
        /// FontName is a ref BSTR: the current string is sent, and the marshaler replaces it with
        /// the returned one. FontSize is a short here, unlike the float FontSize property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(301)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetTextTipAppearance([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FontName, ref short FontSize, ref bool FontBold, ref bool FontItalic, ref int BackColor, ref int ForeColor);
        
        /// <summary>
        /// Takes by value, in the same order, the six settings that GetTextTipAppearance returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(302)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetTextTipAppearance([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FontName, short FontSize, bool FontBold, bool FontItalic, int BackColor, int ForeColor);
        
        /// <summary>
        /// AppendFlag chooses whether to add to an existing file. LogFile names the file the export
        /// writes its log to.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(303)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportToHTML([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, bool AppendFlag, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Range form of ExportToHTML: the rectangle Col, Row to Col2, Row2 comes first, followed
        /// by the same FileName, AppendFlag and LogFile.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(304)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportRangeToHTML(int Col, int Row, int Col2, int Row2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, bool AppendFlag, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// VarArray goes over as a VARIANT holding an array. ColLeft and RowTop anchor its top-left
        /// cell.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(305)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetArray(int ColLeft, int RowTop, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object VarArray);
        
        /// <summary>
        /// Takes the same three arguments as GetArray: the top-left cell and the array as a
        /// VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(306)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetArray(int ColLeft, int RowTop, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object VarArray);
        
        /// <summary>
        /// Returns a short, not a bool like most of the checks here, so compare the result as a
        /// number.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(307)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short IsExcelFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// Fills ListCount and WorkbookHandle by reference. That handle is what ImportExcelSheet
        /// takes afterwards.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(308)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetExcelSheetList([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object VarArray, ref short ListCount, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFileName, ref short WorkbookHandle, bool Replace);
        
        /// <summary>
        /// WorkbookHandle must be one returned by GetExcelSheetList. Sheet is a VARIANT, so it can
        /// carry whatever sheet selector the component accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(309)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ImportExcelSheet(short WorkbookHandle, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Sheet);
        
        /// <summary>
        /// All three arguments are BSTRs: the target file, the sheet name and a log file name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(310)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportToExcel([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string SheetName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFileName);
        
        /// <summary>
        /// Enumeration step: pass the previous name in PrevFuncName to receive the next one in
        /// FuncName. The bool return tells whether a name was produced.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(311)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnumCustomFunction([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PrevFuncName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FuncName);
        
        /// <summary>
        /// Reads back MinArgs, MaxArgs and Flags for FuncName. These match the types of
        /// AddCustomFunctionExt's MinParamCnt, MaxParamCnt and Flags: short, short and int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(312)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetCustomFunction([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FuncName, ref short MinArgs, ref short MaxArgs, ref int Flags);
        
        /// <summary>
        /// Takes the same BSTR name that AddCustomFunction and GetCustomFunction use, and returns a
        /// bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(313)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool RemoveCustomFunction([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FuncName);
        
        /// <summary>
        /// Recalculates the one cell named by Col and Row and returns a bool, while ReCalc takes no
        /// arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(314)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReCalcCell(int Col, int Row);
        
        /// <summary>
        /// Takes no arguments and returns nothing. OLEDropMode, at DispId 315, is the property
        /// beside it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(316)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void OLEDrag();
        
        /// <summary>
        /// Indexed by column, with getter and setter sharing DispId 322.
        /// ColUserSortIndicatorConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(322)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ColUserSortIndicatorConstants get_ColUserSortIndicator(int lCol);
        
        /// <summary>
        /// The column index comes first and the indicator value last, as in the other indexed puts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(322)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColUserSortIndicator(int lCol, ColUserSortIndicatorConstants value);
        
        /// <summary>
        /// Takes no arguments, and the answer is the bool return.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(323)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IsFetchCellNote();
        
        /// <summary>
        /// Flags uses ExportToXMLConstants, an enum with no members, so it is passed as a cast
        /// number. FileName, Root, Collection and LogFile are BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(324)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportToXML([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Root, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Collection, ExportToXMLConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Range form of ExportToXML, with Col, Row, Col2 and Row2 in front of the same five
        /// arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(325)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportRangeToXML(int Col, int Row, int Col2, int Row2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Root, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Collection, ExportToXMLConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// The Buffer exports write into the ref BSTR Buff instead of a file.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(326)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportToXMLBuffer([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Root, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Collection, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Buff, ExportToXMLConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Range form of ExportToXMLBuffer. Buff is in/out, so the string it holds before the call
        /// is also sent to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(327)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportRangeToXMLBuffer(int Col, int Row, int Col2, int Row2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Root, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Collection, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Buff, ExportToXMLConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// hDC is typed int and aliased to stdole.OLE_HANDLE, so it carries a 32-bit handle value.
        /// Page picks the page to draw within the Left/Top/Right/Bottom rectangle.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(328)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OwnerPrintDraw([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hDC, int Left, int Top, int Right, int Bottom, short Page);
        
        /// <summary>
        /// Reports the page count through the ref short for the same hDC and rectangle that
        /// OwnerPrintDraw uses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(329)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OwnerPrintPageCount([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hDC, int Left, int Top, int Right, int Bottom, ref short PageCount);
        
        /// <summary>
        /// Range form of ExportToTextFile, but Flags uses ExportRangeToTextFileConstants rather
        /// than ExportToTextFileConstants, so a value meant for one must be cast to the other's
        /// type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(331)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportRangeToTextFile(int Col, int Row, int Col2, int Row2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CellDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ColDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string RowDelim, ExportRangeToTextFileConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Four BSTR inputs give the file and the delimiters, and ExportToTextFileU, at DispId 504,
        /// takes the identical list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(332)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportToTextFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CellDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ColDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string RowDelim, ExportToTextFileConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Separate delimiters for cells, columns and rows, plus flags and a log file. This mirrors
        /// the parameter order of ExportToTextFile.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(333)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool LoadTextFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CellDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ColDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string RowDelim, LoadTextFileConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Takes the same six BSTRs, in the same order, as SetCalText, and GetCalTextOverride reads
        /// them back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(334)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetCalTextOverride([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ShortDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LongDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ShortMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LongMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string OkText, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CancelText);
        
        /// <summary>
        /// Each string comes back with its own length in the short that follows it, in six
        /// string/length pairs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(335)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetCalTextOverride([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string ShortDays, ref short LenShortDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string LongDays, ref short LenLongDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string ShortMonths, ref short LenShortMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string LongMonths, ref short LenLongMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string OkText, ref short LenOkText, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string CancelText, ref short LenCancelText);
        
        /// <summary>
        /// The Script* members mirror the typed members but pass every out value as a ref VARIANT
        /// (object), for callers that can only pass variants by reference. The values are the same.
        /// Only the marshaled types differ.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(435)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptCFGetCellParam(short Param, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Col, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Row);
        
        /// <summary>
        /// The double return stays typed, and only ParamValue becomes a ref VARIANT, unlike the ref
        /// double of CFGetDoubleParamExt.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(436)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double ScriptCFGetDoubleParamExt(short Param, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ParamValue);
        
        /// <summary>
        /// Unlike in CFGetParamInfo, Type and Status arrive as objects, so they need unboxing or
        /// Convert.ToInt16 before they can be used as shorts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(437)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptCFGetParamInfo(short Param, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Type, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Status);
        
        /// <summary>
        /// Four ref VARIANTs replace the ints of CFGetRangeParam, in the same Col, Row, Col2, Row2
        /// order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(438)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptCFGetRangeParam(short Param, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Col, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Row, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Col2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Row2);
        
        /// <summary>
        /// Twips comes back in an object rather than a ref int, and Convert.ToInt32 can read it
        /// whichever numeric VARIANT type arrives.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(439)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptColWidthToTwips(float Width, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Twips);
        
        /// <summary>
        /// Same corner order as GetBottomRightCell, with both values as ref VARIANTs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(440)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptGetBottomRightCell([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Col, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Row);
        
        /// <summary>
        /// The outputs are VARIANTs, but x and y stay plain ints passed by value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(441)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptGetCellFromScreenCoord([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Col, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Row, int x, int y);
        
        /// <summary>
        /// Same contract as GetCellPos, with the four outputs as VARIANTs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(442)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptGetCellPos(int Col, int Row, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object x, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object y, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Width, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Height);
        
        /// <summary>
        /// VARIANT twin of GetClientArea, with Width and Height in the same order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(443)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptGetClientArea([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Width, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Height);
        
        /// <summary>
        /// VARIANT twin of GetFirstValidCell.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(444)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptGetFirstValidCell([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Col, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Row);
        
        /// <summary>
        /// MaxIterations and MaxChange arrive as objects, while the bool return stays typed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(445)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptGetIteration([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object MaxIterations, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object MaxChange);
        
        /// <summary>
        /// VARIANT twin of GetLastValidCell.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(446)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptGetLastValidCell([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Col, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Row);
        
        /// <summary>
        /// Row and Height stay typed inputs, and only Twips becomes a ref VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(447)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptRowHeightToTwips(int Row, float Height, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Twips);
        
        /// <summary>
        /// ColWidth comes back in an object instead of a ref float.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(448)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptTwipsToColWidth(int Twips, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ColWidth);
        
        /// <summary>
        /// Row and Twips stay typed inputs, and RowHeight is the ref VARIANT output.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(449)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptTwipsToRowHeight(int Row, int Twips, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object RowHeight);
        
        /// <summary>
        /// fShift, fCtrl and Key become ref VARIANTs. A VT_BOOL written by the control is unboxed
        /// by the marshaler as a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(450)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptGetActionKey(short Action, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object fShift, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object fCtrl, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Key);
        
        /// <summary>
        /// The four colors come back as objects, in the order GetOddEvenRowColor uses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(451)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptGetOddEvenRowColor([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object clrBackOdd, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object clrForeOdd, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object clrBackEven, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object clrForeEven);
        
        /// <summary>
        /// Value is an object here instead of a ref double.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(452)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptGetFloat(int Col, int Row, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Value);
        
        /// <summary>
        /// Value is an object here instead of a ref int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(453)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptGetInteger(int Col, int Row, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Value);
        
        /// <summary>
        /// All six outputs are VARIANTs, so FontName is no longer marshaled as a BSTR ref.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(454)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptGetTextTipAppearance([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object FontName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object FontSize, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object FontBold, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object FontItalic, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object BackColor, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ForeColor);
        
        /// <summary>
        /// Like GetExcelSheetList, but ListCount and WorkbookHandle are VARIANTs. The handle it
        /// returns still goes to ImportExcelSheet.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(455)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptGetExcelSheetList([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object VarArray, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ListCount, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object WorkbookHandle, bool Replace);
        
        /// <summary>
        /// FuncName is a ref VARIANT while PrevFuncName stays a BSTR input, so each step converts
        /// the last returned name to string before feeding it back in.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(456)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptEnumCustomFunction([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PrevFuncName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object FuncName);
        
        /// <summary>
        /// Returns the outputs as VARIANTs, in the order GetCustomFunction uses: MinArgs, MaxArgs,
        /// Flags.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(457)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptGetCustomFunction([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FuncName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object MinArgs, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object MaxArgs, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Flags);
        
        /// <summary>
        /// Buff becomes a ref VARIANT, so exported text arrives boxed and needs a cast to string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(458)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptExportToXMLBuffer([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Root, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Collection, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Buff, ExportToXMLConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Range form of ScriptExportToXMLBuffer, with the rectangle ahead of Root, Collection,
        /// Buff, Flags and LogFile.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(459)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ScriptExportRangeToXMLBuffer(int Col, int Row, int Col2, int Row2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Root, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Collection, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Buff, ExportToXMLConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Unlike OwnerPrintPageCount, this returns int rather than bool, and it also fills
        /// PageCount.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(460)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ScriptOwnerPrintPageCount([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hDC, int Left, int Top, int Right, int Bottom, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object PageCount);
        
        /// <summary>
        /// Takes twelve ref VARIANTs in the order of GetCalTextOverride, each text followed by its
        /// length, for all six texts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(461)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScriptGetCalTextOverride([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ShortDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object LenShortDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object LongDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object LenLongDays, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ShortMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object LenShortMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object LongMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object LenLongMonths, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object OkText, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object LenOkText, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object CancelText, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object LenCancelText);
        
        /// <summary>
        /// Flags is optional. Pass Type.Missing (or System.Reflection.Missing.Value) by reference
        /// to leave it out.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(462)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PrintSheet([System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Flags);
        
        /// <summary>
        /// Takes a block as two corners. GetSelection returns blocks as the same four values, and
        /// SetSelection takes the same four.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(463)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AddSelection(int lCol, int lRow, int lCol2, int lRow2);
        
        /// <summary>
        /// bDataOnly is a bool passed after the rectangle, in the same way as SaveToFile's
        /// DataOnly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(464)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearRange(int lCol, int lRow, int lCol2, int lRow2, bool bDataOnly);
        
        /// <summary>
        /// Takes no arguments, whereas ClearRange and SetSelection take explicit rectangles.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(465)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearSelection();
        
        /// <summary>
        /// ClipboardCopy, ClipboardCut and ClipboardPaste take no arguments, so they act on the
        /// control's current state. The ClipboardOptions property is at DispId 281.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(466)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClipboardCopy();
        
        /// <summary>
        /// Takes no arguments, like ClipboardCopy.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(467)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClipboardCut();
        
        /// <summary>
        /// Takes no arguments, so nothing passed in the call chooses where the paste lands.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(468)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClipboardPaste();
        
        /// <summary>
        /// Source is the rectangle lCol, lRow to lCol2, lRow2. Destination is given by its top-left
        /// cell only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(469)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CopyRange(int lCol, int lRow, int lCol2, int lRow2, int lColDest, int lRowDest);
        
        /// <summary>
        /// Removes lNumCols columns starting at lCol. Later columns shift, so column indexes held
        /// from before the call no longer point at the same data.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(470)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteCols(int lCol, int lNumCols);
        
        /// <summary>
        /// Removes lNumRows rows starting at lRow, with the same index-shift consequence as
        /// DeleteCols.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(471)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteRows(int lRow, int lNumRows);
        
        /// <summary>
        /// Takes no arguments and returns no value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(472)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DataSave();
        
        /// <summary>
        /// Color and style come back as ref VARIANTs for the border side chosen by nIndex.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(473)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetCellBorder(int lCol, int lRow, short nIndex, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object pcrColor, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object pnStyle);
        
        /// <summary>
        /// lIndex selects one selection block. Its corners come back as four VARIANTs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(474)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetSelection(int lIndex, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object plCol, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object plRow, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object plCol2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object plRow2);
        
        /// <summary>
        /// Inserting shifts existing columns from lCol onward, so indexes held from before the call
        /// go stale.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(475)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InsertCols(int lCol, int lNumCols);
        
        /// <summary>
        /// Row form of InsertCols, taking lRow and lNumRows, with the same stale-index consequence
        /// for rows at or after lRow.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(476)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InsertRows(int lRow, int lNumRows);
        
        /// <summary>
        /// Takes the same six arguments as CopyRange and SwapRange: the source corners, then the
        /// destination top-left. For example, 1, 1, 2, 3 with destination 5, 10 names the block
        /// from column 1, row 1 to column 2, row 3, moved toward column 5, row 10.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(477)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MoveRange(int lCol, int lRow, int lCol2, int lRow2, int lColDest, int lRowDest);
        
        /// <summary>
        /// Takes no arguments, unlike ReCalcCell, which names one cell.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(478)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReCalc();
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(479)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reset();
        
        /// <summary>
        /// The wrapper test expects this name, with the kind Invoke, in the exception raised when
        /// the method is called before the control exists.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(480)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetActiveCell(int lCol, int lRow);
        
        /// <summary>
        /// crColor is an OLE_COLOR carried as uint. nIndex chooses the border side, and the
        /// rectangle runs lCol, lRow to lCol2, lRow2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(481)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetCellBorder(int lCol, int lRow, int lCol2, int lRow2, short nIndex, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint crColor, CellBorderStyleConstants nStyle);
        
        /// <summary>
        /// Takes the same four-int rectangle as AddSelection, and GetSelection reads blocks back by
        /// index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(482)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetSelection(int lCol, int lRow, int lCol2, int lRow2);
        
        /// <summary>
        /// nPosition uses PositionConstants, the same type as the Position property at DispId 77.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(483)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ShowCell(int lCol, int lRow, PositionConstants nPosition);
        
        /// <summary>
        /// SortKeys and SortKeyOrders are optional VARIANTs (pass Type.Missing by reference to omit
        /// them).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(484)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Sort(int lCol, int lRow, int lCol2, int lRow2, SortByConstants nSortBy, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object SortKeys, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object SortKeyOrders);
        
        /// <summary>
        /// Takes its arguments in the same order as CopyRange and MoveRange.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(485)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SwapRange(int lCol, int lRow, int lCol2, int lRow2, int lColDest, int lRowDest);
        
        /// <summary>
        /// Addresses a cell by lCol and lRow. TypeComboBoxRemoveItem adds an item index, nIndex, to
        /// the same pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(486)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void TypeComboBoxClear(int lCol, int lRow);
        
        /// <summary>
        /// nIndex is a short, so an item position above 32767 cannot be named.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(487)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void TypeComboBoxRemoveItem(int lCol, int lRow, short nIndex);
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(488)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void VirtualRefresh();
        
        /// <summary>
        /// The span is anchored at lCol, lRow and covers lNumCols by lNumRows cells. The bool
        /// return reports whether it was added.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(490)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AddCellSpan(int lCol, int lRow, int lNumCols, int lNumRows);
        
        /// <summary>
        /// The return value classifies the cell. The anchor cell and span size come back through
        /// the four VARIANTs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(491)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        GetCellSpanConstants GetCellSpan(int lCol, int lRow, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object pvColAnchor, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object pvRowAnchor, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object pvNumCols, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object pvNumRows);
        
        /// <summary>
        /// Needs only a cell, not the span size that AddCellSpan took.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(492)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RemoveCellSpan(int lCol, int lRow);
        
        /// <summary>
        /// ColID, a BSTR, goes in and an int comes out. A string property named ColID also exists,
        /// at DispId 339.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(493)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetColFromID([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ColID);
        
        /// <summary>
        /// Column and row range operations take an inclusive-looking pair (first, last) plus a
        /// destination index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(494)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CopyColRange(int lCol, int lCol2, int lColDest);
        
        /// <summary>
        /// Row form of CopyColRange, taking the first row, the last row and the destination row.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(495)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CopyRowRange(int lRow, int lRow2, int lRowDest);
        
        /// <summary>
        /// Same three-int form as CopyColRange.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(496)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MoveColRange(int lCol, int lCol2, int lColDest);

        /// <summary>
        /// Row form of MoveColRange.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(497)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MoveRowRange(int lRow, int lRow2, int lRowDest);
        
        /// <summary>
        /// Same three-int form as CopyColRange and MoveColRange.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(498)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SwapColRange(int lCol, int lCol2, int lColDest);
        
        /// <summary>
        /// Row form of SwapColRange.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(499)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SwapRowRange(int lRow, int lRow2, int lRowDest);
        
        /// <summary>
        /// Searches column lCol between lRowStart and lRowEnd and returns a row index. How
        /// SearchFlags affects matching is left to the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(500)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SearchCol(int lCol, int lRowStart, int lRowEnd, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text, SearchFlagsConstants SearchFlags);
        
        /// <summary>
        /// Same shape as SearchCol with the row and column roles swapped: row lRow is searched from
        /// lColStart to lColEnd.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(501)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SearchRow(int lRow, int lColStart, int lColEnd, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text, SearchFlagsConstants SearchFlags);
        
        /// <summary>
        /// Indexed by an event constant. The getter and setter share DispId 502.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(502)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_EventEnabled(EVENTENABLEDConstants Event);
        
        /// <summary>
        /// EVENTENABLEDConstants has no members, so the event goes in as a cast number, followed by
        /// the bool value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(502)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_EventEnabled(EVENTENABLEDConstants Event, bool value);
        
        /// <summary>
        /// The U-suffixed members take the same parameters as their unsuffixed counterparts, so
        /// they can be swapped by name alone.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(503)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportRangeToTextFileU(int Col, int Row, int Col2, int Row2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CellDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ColDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string RowDelim, ExportRangeToTextFileConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Same parameter list as ExportToTextFile at DispId 332.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(504)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportToTextFileU([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CellDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ColDelim, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string RowDelim, ExportToTextFileConstants Flags, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string LogFile);
        
        /// <summary>
        /// Takes the same single path as SaveTabFile at DispId 259.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(505)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SaveTabFileU([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// -550 is the standard DISPID_REFRESH, which lets generic IDispatch callers find this
        /// method without the type library.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-550)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Refresh();
        
        /// <summary>
        /// -552 is the standard DISPID_ABOUTBOX.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AboutBox();
        
        /// <summary>
        /// The control's properties, each with the DispId that its wrapper in AxfpSpread carries.
        /// DataSource is only ever set through this interface: the wrapper answers reads from its
        /// own copy.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-517)]
        string Text {
            // Both accessors go to -517, the standard DISPID_TEXT. A read is a
            // DISPATCH_PROPERTYGET call on that id, and a write is a DISPATCH_PROPERTYPUT.
            get;
            set;
        }
        
        /// <summary>
        /// -515 is the standard DISPID_HWND, and the handle is carried as a 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-515)]
        int hWnd {
            get;
            set;
        }
        
        /// <summary>
        /// -514 is the standard DISPID_ENABLED. A bool property crosses IDispatch as a
        /// VARIANT_BOOL, where true is -1, not 1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-514)]
        bool Enabled {
            get;
            set;
        }
        
        /// <summary>
        /// -513 is the standard DISPID_FORECOLOR, by COM convention an OLE_COLOR laid out as
        /// 0x00BBGGRR: pure red is 0x000000FF (255) and pure blue 0x00FF0000 (16711680).
        /// ColorTranslator.ToOle returns an int, so cast its result to uint.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-513)]
        uint ForeColor {
            get;
            set;
        }
        
        /// <summary>
        /// -512 is the standard DISPID_FONT, and the value is a stdole.StdFont object, not a
        /// System.Drawing.Font.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-512)]
        stdole.StdFont Font {
            get;
            set;
        }
        
        /// <summary>
        /// -504 is the standard DISPID_BORDERSTYLE, and because BorderStyleConstants has no
        /// members, values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-504)]
        BorderStyleConstants BorderStyle {
            get;
            set;
        }
        
        /// <summary>
        /// -501 is the standard DISPID_BACKCOLOR, with the same OLE_COLOR layout and uint cast as
        /// ForeColor. A value with the top bit set, such as 0x80000005, fits a uint but would be
        /// negative as an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-501)]
        uint BackColor {
            get;
            set;
        }
        
        /// <summary>
        /// The value is an msdatasrc.DataSource interface object, and this is the only member here
        /// that takes that type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        msdatasrc.DataSource DataSource {
            set;
        }
        
        /// <summary>
        /// DispIds 36 to 39 are four bool settings that share this prefix, and each crosses as a
        /// VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        bool DAutoCellTypes {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        bool DAutoFill {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        bool DAutoHeadings {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(39)]
        bool DAutoSave {
            get;
            set;
        }
        
        /// <summary>
        /// Unlike its bool neighbours, this is typed by the empty DAutoSizeColsConstants enum, so
        /// values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        DAutoSizeColsConstants DAutoSizeCols {
            get;
            set;
        }
        
        /// <summary>
        /// DestCol and DestRow are separate ints, so setting both takes two Invoke calls, and
        /// between them the control holds one new value and one old one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(41)]
        int DestCol {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(42)]
        int DestRow {
            get;
            set;
        }
        
        /// <summary>
        /// A bool sent as a VARIANT_BOOL, like the other flags at these ids.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(43)]
        bool DInformActiveRowChange {
            get;
            set;
        }
        
        /// <summary>
        /// Separate from ColHeadersShow at DispId 377, so writing one of them is a call to a
        /// different id than the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(44)]
        bool DisplayColHeaders {
            get;
            set;
        }
        
        /// <summary>
        /// Separate from RowHeadersShow at DispId 379, in the same way as the column pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(45)]
        bool DisplayRowHeaders {
            get;
            set;
        }
        
        /// <summary>
        /// EditEnterActionConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(46)]
        EditEnterActionConstants EditEnterAction {
            get;
            set;
        }
        
        /// <summary>
        /// EditMode, EditModePermanent and EditModeReplace are three independent bools at ids 47 to
        /// 49, each read and written in its own call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(47)]
        bool EditMode {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(48)]
        bool EditModePermanent {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(49)]
        bool EditModeReplace {
            get;
            set;
        }
        
        /// <summary>
        /// A short, so values are limited to -32768 to 32767.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(50)]
        short FileNum {
            get;
            set;
        }
        
        /// <summary>
        /// The FloatDef values are shorts, one 16-bit value per setting, unlike the string
        /// TypeCurrencySymbol at DispId 353.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(51)]
        short FloatDefCurrencyChar {
            get;
            set;
        }
        
        /// <summary>
        /// A short, like FloatDefCurrencyChar, not a string like TypeNumberDecimal.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(52)]
        short FloatDefDecimalChar {
            get;
            set;
        }
        
        /// <summary>
        /// A short, like the other FloatDef settings.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(53)]
        short FloatDefSepChar {
            get;
            set;
        }
        
        /// <summary>
        /// A string sent as a BSTR. IsFormulaValid can check the same kind of text first without
        /// setting it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(54)]
        string Formula {
            get;
            set;
        }
        
        /// <summary>
        /// Typed uint like BackColor, so a value from ColorTranslator.ToOle needs a cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(55)]
        uint GrayAreaBackColor {
            get;
            set;
        }
        
        /// <summary>
        /// Typed uint, with the same cast from ColorTranslator.ToOle as the other colors.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(56)]
        uint GridColor {
            get;
            set;
        }
        
        /// <summary>
        /// GridShowHoriz, GridShowVert and GridSolid are three independent bools at ids 57 to 59.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(57)]
        bool GridShowHoriz {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(58)]
        bool GridShowVert {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(59)]
        bool GridSolid {
            get;
            set;
        }
        
        /// <summary>
        /// A handle carried as an int, like the hDC parameters of OwnerPrintDraw and
        /// OwnerPrintPageCount, which carry the OLE_HANDLE alias.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(60)]
        int hDCPrinter {
            get;
            set;
        }
        
        /// <summary>
        /// A short, with a 16-bit range.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(61)]
        short InterfaceDesigner {
            get;
            set;
        }
        
        /// <summary>
        /// Declared with a set accessor as well as a get.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(62)]
        bool IsBlockSelected {
            get;
            set;
        }
        
        /// <summary>
        /// An int column index, read and written in single calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(63)]
        int LeftCol {
            get;
            set;
        }
        
        /// <summary>
        /// A bool, with its two colors at the next ids, 65 and 66.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(64)]
        bool Lock {
            get;
            set;
        }
        
        /// <summary>
        /// Typed uint like the other color properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65)]
        uint LockBackColor {
            get;
            set;
        }
        
        /// <summary>
        /// Typed uint like LockBackColor.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(66)]
        uint LockForeColor {
            get;
            set;
        }
        
        /// <summary>
        /// An int, so the count can go up to 2147483647 as far as the type allows.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(67)]
        int MaxCols {
            get;
            set;
        }
        
        /// <summary>
        /// The wrapper test expects reading this before the control exists to fail with the text
        /// PropertyGet:MaxRows.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(68)]
        int MaxRows {
            get;
            set;
        }
        
        /// <summary>
        /// A scalar double, separate from the indexed get_MaxTextRowHeight at DispId 219.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(69)]
        double MaxTextCellHeight {
            get;
            set;
        }
        
        /// <summary>
        /// A scalar double, separate from the indexed get_MaxTextColWidth at DispId 218.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(70)]
        double MaxTextCellWidth {
            get;
            set;
        }
        
        /// <summary>
        /// A bool sent as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(71)]
        bool MoveActiveOnFocus {
            get;
            set;
        }
        
        /// <summary>
        /// An int with both accessors. GetMultiSelItem, at DispId 249, walks items one call at a
        /// time.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(72)]
        int MultiSelCount {
            get;
            set;
        }
        
        /// <summary>
        /// An int beside MultiSelCount, each of them a separate property call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(73)]
        int MultiSelIndex {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 74.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(74)]
        bool NoBeep {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 75, separate from the stock BorderStyle property at -504.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(75)]
        bool NoBorder {
            get;
            set;
        }
        
        /// <summary>
        /// OperationModeConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(76)]
        OperationModeConstants OperationMode {
            get;
            set;
        }
        
        /// <summary>
        /// Shares PositionConstants with ShowCell's nPosition, so one cast value fits both.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(77)]
        PositionConstants Position {
            get;
            set;
        }
        
        /// <summary>
        /// A string sent as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(78)]
        string PrintAbortMsg {
            get;
            set;
        }
        
        /// <summary>
        /// PrintBorder, PrintColHeaders and PrintColor are bools at ids 79 to 81.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(79)]
        bool PrintBorder {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(80)]
        bool PrintColHeaders {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(81)]
        bool PrintColor {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string, paired by id order with PrintHeader at 84.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(82)]
        string PrintFooter {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 83.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(83)]
        bool PrintGrid {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string, like PrintFooter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(84)]
        string PrintHeader {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(85)]
        string PrintJobName {
            get;
            set;
        }
        
        /// <summary>
        /// The four margins are separate ints at ids 86 to 89, in the order bottom, left, right,
        /// top.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(86)]
        int PrintMarginBottom {
            get;
            set;
        }
        
        /// <summary>
        /// An int, like the other margins.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(87)]
        int PrintMarginLeft {
            get;
            set;
        }
        
        /// <summary>
        /// An int, like the other margins.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(88)]
        int PrintMarginRight {
            get;
            set;
        }
        
        /// <summary>
        /// An int, the last of the four margin ids.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(89)]
        int PrintMarginTop {
            get;
            set;
        }
        
        /// <summary>
        /// A short, so the end page cannot exceed 32767, and (short)40000 would arrive as -25536.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(90)]
        short PrintPageEnd {
            get;
            set;
        }
        
        /// <summary>
        /// A short like PrintPageEnd. Setting start and end is two calls, so for a moment the
        /// control holds the new start with the old end.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(91)]
        short PrintPageStart {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 92.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(92)]
        bool PrintRowHeaders {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 93.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(93)]
        bool PrintShadows {
            get;
            set;
        }
        
        /// <summary>
        /// PrintTypeConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(94)]
        PrintTypeConstants PrintType {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 95.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(95)]
        bool PrintUseDataMax {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 96.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(96)]
        bool ProcessTab {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 97, separate from Lock at 64.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(97)]
        bool Protect {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 98, sent as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(98)]
        bool ReDraw {
            get;
            set;
        }
        
        /// <summary>
        /// RestrictCols and RestrictRows are independent bools at 99 and 100.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(99)]
        bool RestrictCols {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(100)]
        bool RestrictRows {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 101.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(101)]
        bool RetainSelBlock {
            get;
            set;
        }
        
        /// <summary>
        /// An int row index. Row and Row2 are separate properties, so setting both takes two calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(102)]
        int Row {
            get;
            set;
        }
        
        /// <summary>
        /// The second int of the Row and Row2 pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(103)]
        int Row2 {
            get;
            set;
        }
        
        /// <summary>
        /// Shares HeaderDisplayConstants with ColHeadersAutoText and RowHeadersAutoText.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(104)]
        HeaderDisplayConstants RowHeaderDisplay {
            get;
            set;
        }
        
        /// <summary>
        /// Takes no row argument, unlike get_RowHeight, so the call itself names no row.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(105)]
        bool RowHidden {
            get;
            set;
        }
        
        /// <summary>
        /// Takes no row argument, like RowHidden.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(106)]
        bool RowPageBreak {
            get;
            set;
        }
        
        /// <summary>
        /// An int, at DispId 107.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(107)]
        int RowsFrozen {
            get;
            set;
        }
        
        /// <summary>
        /// ScrollBarExtMode and ScrollBarMaxAlign are bools at 108 and 109.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(108)]
        bool ScrollBarExtMode {
            get;
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(109)]
        bool ScrollBarMaxAlign {
            get;
            set;
        }
        
        /// <summary>
        /// ScrollBarsConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(110)]
        ScrollBarsConstants ScrollBars {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 111, independent of ScrollBars at 110.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(111)]
        bool ScrollBarShowMax {
            get;
            set;
        }
        
        /// <summary>
        /// SelBlockCol and SelBlockCol2 are separate ints at 112 and 113, each set in its own call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(112)]
        int SelBlockCol {
            get;
            set;
        }
        
        /// <summary>
        /// The second of the SelBlockCol pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(113)]
        int SelBlockCol2 {
            get;
            set;
        }
        
        /// <summary>
        /// A string, unlike the short TypeTimeSeparator at 190.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(188)]
        string TypeTimeMin {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 189.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(189)]
        bool TypeTimeSeconds {
            get;
            set;
        }
        
        /// <summary>
        /// A short, unlike the string TypeTimeMin.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(190)]
        short TypeTimeSeparator {
            get;
            set;
        }
        
        /// <summary>
        /// UnitTypeConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(191)]
        UnitTypeConstants UnitType {
            get;
            set;
        }
        
        /// <summary>
        /// Typed UserResizeConstants, while the column and row forms that follow use
        /// UserResizeConstants2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(192)]
        UserResizeConstants UserResize {
            get;
            set;
        }
        
        /// <summary>
        /// Shares UserResizeConstants2 with UserResizeRow.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(193)]
        UserResizeConstants2 UserResizeCol {
            get;
            set;
        }
        
        /// <summary>
        /// Same enum type as UserResizeCol, at the next id, 194.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(194)]
        UserResizeConstants2 UserResizeRow {
            get;
            set;
        }
        
        /// <summary>
        /// A string at DispId 195, separate from the stock Text property at -517.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(195)]
        string Value {
            get;
            set;
        }
        
        /// <summary>
        /// The Virtual settings at 196 to 202 are separate properties, each read and written in its
        /// own call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(196)]
        int VirtualCurRowCount {
            get;
            set;
        }
        
        /// <summary>
        /// An int, like VirtualCurRowCount.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(197)]
        int VirtualCurTop {
            get;
            set;
        }
        
        /// <summary>
        /// An int at DispId 198.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(198)]
        int VirtualMaxRows {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 199.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(199)]
        bool VirtualMode {
            get;
            set;
        }
        
        /// <summary>
        /// An int at DispId 200.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(200)]
        int VirtualOverlap {
            get;
            set;
        }
        
        /// <summary>
        /// An int at DispId 201.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(201)]
        int VirtualRows {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 202.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(202)]
        bool VirtualScrollBuffer {
            get;
            set;
        }
        
        /// <summary>
        /// VisibleCols and VisibleRows are ints with both accessors.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(203)]
        int VisibleCols {
            get;
            set;
        }
        
        /// <summary>
        /// An int, the row counterpart of VisibleCols.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(204)]
        int VisibleRows {
            get;
            set;
        }
        
        /// <summary>
        /// A bool, with its type setting at 206 held as a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(205)]
        bool VScrollSpecial {
            get;
            set;
        }
        
        /// <summary>
        /// A short, so values are limited to the 16-bit range.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(206)]
        short VScrollSpecialType {
            get;
            set;
        }
        
        /// <summary>
        /// FontBold through FontUnderline, at ids 207 to 212, are separate calls, so changing
        /// several means several round trips, while Font at -512 carries a whole StdFont in one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(207)]
        bool FontBold {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 208.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(208)]
        bool FontItalic {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string at DispId 209.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(209)]
        string FontName {
            get;
            set;
        }
        
        /// <summary>
        /// A float sent as VT_R4, unlike the short FontSize of SetTextTipAppearance.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(210)]
        float FontSize {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 211.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(211)]
        bool FontStrikethru {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 212.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(212)]
        bool FontUnderline {
            get;
            set;
        }
        
        /// <summary>
        /// A stdole.StdPicture object, the same type that get_TypeCheckPicture returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(213)]
        stdole.StdPicture CursorIcon {
            get;
            set;
        }
        
        /// <summary>
        /// PrintOrientationConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(214)]
        PrintOrientationConstants PrintOrientation {
            get;
            set;
        }
        
        /// <summary>
        /// BackColorStyleConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(215)]
        BackColorStyleConstants BackColorStyle {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 216.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(216)]
        bool FormulaSync {
            get;
            set;
        }
        
        /// <summary>
        /// TypeCheckTypeConstants has no members. The indexed get_TypeCheckPicture, at 223, is
        /// separate.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(272)]
        TypeCheckTypeConstants TypeCheckType {
            get;
            set;
        }
        
        /// <summary>
        /// AppearanceConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(273)]
        AppearanceConstants Appearance {
            get;
            set;
        }
        
        /// <summary>
        /// TypeComboBoxMaxDrop, TypeMaxEditLen and TypeComboBoxWidth are shorts at 274 to 276, each
        /// limited to 32767.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(274)]
        short TypeComboBoxMaxDrop {
            get;
            set;
        }
        
        /// <summary>
        /// A short, so a length above 32767 cannot be set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(275)]
        short TypeMaxEditLen {
            get;
            set;
        }
        
        /// <summary>
        /// A short, like TypeComboBoxMaxDrop.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(276)]
        short TypeComboBoxWidth {
            get;
            set;
        }
        
        /// <summary>
        /// TextTipConstants has no members. TextTipDelay, at 278, is a plain int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(277)]
        TextTipConstants TextTip {
            get;
            set;
        }
        
        /// <summary>
        /// An int, separate from TextTip.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(278)]
        int TextTipDelay {
            get;
            set;
        }
        
        /// <summary>
        /// ScrollBarTrackConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(279)]
        ScrollBarTrackConstants ScrollBarTrack {
            get;
            set;
        }
        
        /// <summary>
        /// TypeVAlignConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(280)]
        TypeVAlignConstants TypeVAlign {
            get;
            set;
        }
        
        /// <summary>
        /// A short rather than an enum, so values are set as plain numbers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(281)]
        short ClipboardOptions {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 282.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(282)]
        bool PrintSmartPrint {
            get;
            set;
        }
        
        /// <summary>
        /// PrintPageOrderConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(283)]
        PrintPageOrderConstants PrintPageOrder {
            get;
            set;
        }
        
        /// <summary>
        /// An int, while PrintPageStart and PrintPageEnd are shorts, so this can hold a count above
        /// 32767 that those cannot name as a page.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(284)]
        int PrintPageCount {
            get;
            set;
        }
        
        /// <summary>
        /// An int, unlike the short page bounds.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(285)]
        int PrintFirstPageNumber {
            get;
            set;
        }
        
        /// <summary>
        /// PrintNextPageBreakCol and PrintNextPageBreakRow are ints at 286 and 287.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(286)]
        int PrintNextPageBreakCol {
            get;
            set;
        }
        
        /// <summary>
        /// The row counterpart of PrintNextPageBreakCol.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(287)]
        int PrintNextPageBreakRow {
            get;
            set;
        }
        
        /// <summary>
        /// A handle carried as an int, like hWnd at -515.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(288)]
        int TypeComboBoxhWnd {
            get;
            set;
        }
        
        /// <summary>
        /// Typed uint like the other color properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(289)]
        uint SelBackColor {
            get;
            set;
        }
        
        /// <summary>
        /// Typed uint, paired with SelBackColor.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(290)]
        uint SelForeColor {
            get;
            set;
        }
        
        /// <summary>
        /// A short at DispId 291.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(291)]
        short TwoDigitYearMax {
            get;
            set;
        }
        
        /// <summary>
        /// OLEDropModeConstants has no members. OLEDrag, at 316, takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(315)]
        OLEDropModeConstants OLEDropMode {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(317)]
        string DataMember {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string, with IsFetchCellNote and CellNoteIndicator as separate members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(318)]
        string CellNote {
            get;
            set;
        }
        
        /// <summary>
        /// UserColActionConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(319)]
        UserColActionConstants UserColAction {
            get;
            set;
        }
        
        /// <summary>
        /// ShowScrollTipsConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(320)]
        ShowScrollTipsConstants ShowScrollTips {
            get;
            set;
        }
        
        /// <summary>
        /// CellNoteIndicatorConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(321)]
        CellNoteIndicatorConstants CellNoteIndicator {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 330.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(330)]
        bool TypeEllipses {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 336.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(336)]
        bool ScriptEnhanced {
            get;
            set;
        }
        
        /// <summary>
        /// Shares MergeConstants with RowMerge.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(337)]
        MergeConstants ColMerge {
            get;
            set;
        }
        
        /// <summary>
        /// Same enum type as ColMerge.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(338)]
        MergeConstants RowMerge {
            get;
            set;
        }
        
        /// <summary>
        /// A string. GetColFromID, at 493, takes a BSTR of the same name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(339)]
        string ColID {
            get;
            set;
        }
        
        /// <summary>
        /// RowHeaderCols, RowHeadersAutoTextIndex, ColHeaderRows, ColHeadersAutoTextIndex and
        /// ColHeadersUserSortIndex are ints at 340 to 344.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(340)]
        int RowHeaderCols {
            get;
            set;
        }
        
        /// <summary>
        /// An int at DispId 341.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(341)]
        int RowHeadersAutoTextIndex {
            get;
            set;
        }
        
        /// <summary>
        /// An int at DispId 342.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(342)]
        int ColHeaderRows {
            get;
            set;
        }
        
        /// <summary>
        /// An int at DispId 343.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(343)]
        int ColHeadersAutoTextIndex {
            get;
            set;
        }
        
        /// <summary>
        /// An int at DispId 344.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(344)]
        int ColHeadersUserSortIndex {
            get;
            set;
        }
        
        /// <summary>
        /// TypeComboAutoSearchConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(345)]
        TypeComboAutoSearchConstants TypeComboBoxAutoSearch {
            get;
            set;
        }
        
        /// <summary>
        /// A double, sent as VT_R8.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(346)]
        double TypeSpinInc {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 347.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(347)]
        bool TypeSpinWrap {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 348.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(348)]
        bool TypeNegRed {
            get;
            set;
        }
        
        /// <summary>
        /// TypeCurrencyMin and TypeCurrencyMax are separate doubles. Changing 0 to 10 into 20 to 30
        /// by setting the minimum first passes briefly through 20 and 10.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(349)]
        double TypeCurrencyMin {
            get;
            set;
        }
        
        /// <summary>
        /// The second of the currency bounds, at DispId 350.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(350)]
        double TypeCurrencyMax {
            get;
            set;
        }
        
        /// <summary>
        /// TypeCurrencyDecimal, TypeCurrencySeparator and TypeCurrencySymbol are BSTR strings,
        /// unlike the short FloatDef settings.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(351)]
        string TypeCurrencyDecimal {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string at DispId 352.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(352)]
        string TypeCurrencySeparator {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string at DispId 353.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(353)]
        string TypeCurrencySymbol {
            get;
            set;
        }
        
        /// <summary>
        /// Shares TypeLeadingZeroConstants with the number and percent forms.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(354)]
        TypeLeadingZeroConstants TypeCurrencyLeadingZero {
            get;
            set;
        }
        
        /// <summary>
        /// A short, so a count above 32767 cannot be set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(355)]
        short TypeCurrencyDecPlaces {
            get;
            set;
        }
        
        /// <summary>
        /// TypeCurrencyNegStyleConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(356)]
        TypeCurrencyNegStyleConstants TypeCurrencyNegStyle {
            get;
            set;
        }
        
        /// <summary>
        /// TypeCurrencyPosStyleConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(357)]
        TypeCurrencyPosStyleConstants TypeCurrencyPosStyle {
            get;
            set;
        }
        
        /// <summary>
        /// TypeCurrencyShowSep and TypeCurrencyShowSymbol are bools at 358 and 359.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(358)]
        bool TypeCurrencyShowSep {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 359.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(359)]
        bool TypeCurrencyShowSymbol {
            get;
            set;
        }
        
        /// <summary>
        /// The wrapper test expects a set of this before the control exists to fail with
        /// PropertySet:TypeNumberMin. Min and max are separate puts, so the order of setting them
        /// is visible to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(360)]
        double TypeNumberMin {
            get;
            set;
        }
        
        /// <summary>
        /// The upper of the two number bounds, at DispId 361.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(361)]
        double TypeNumberMax {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string, like TypeCurrencyDecimal.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(362)]
        string TypeNumberDecimal {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string, like TypeCurrencySeparator.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(363)]
        string TypeNumberSeparator {
            get;
            set;
        }
        
        /// <summary>
        /// Same enum type as TypeCurrencyLeadingZero.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(364)]
        TypeLeadingZeroConstants TypeNumberLeadingZero {
            get;
            set;
        }
        
        /// <summary>
        /// A short, like TypeCurrencyDecPlaces.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(365)]
        short TypeNumberDecPlaces {
            get;
            set;
        }
        
        /// <summary>
        /// TypeNumberNegStyleConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(366)]
        TypeNumberNegStyleConstants TypeNumberNegStyle {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 367.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(367)]
        bool TypeNumberShowSep {
            get;
            set;
        }
        
        /// <summary>
        /// TypePercentMin and TypePercentMax are separate doubles, each set in its own call, as
        /// with the currency bounds.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(368)]
        double TypePercentMin {
            get;
            set;
        }
        
        /// <summary>
        /// The upper percent bound, at DispId 369.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(369)]
        double TypePercentMax {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string at DispId 370.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(370)]
        string TypePercentDecimal {
            get;
            set;
        }
        
        /// <summary>
        /// A short, like the other DecPlaces settings.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(371)]
        short TypePercentDecPlaces {
            get;
            set;
        }
        
        /// <summary>
        /// TypePercentNegStyleConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(372)]
        TypePercentNegStyleConstants TypePercentNegStyle {
            get;
            set;
        }
        
        /// <summary>
        /// TypeTextOrientConstants has no members, so values are cast from int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(373)]
        TypeTextOrientConstants TypeTextOrient {
            get;
            set;
        }
        
        /// <summary>
        /// A BSTR string at DispId 374.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(374)]
        string CellTag {
            get;
            set;
        }
        
        /// <summary>
        /// A bool at DispId 375.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(375)]
        bool AllowEditOverflow {
            get;
            set;
        }
        
        /// <summary>
        /// Shares HeaderDisplayConstants with RowHeaderDisplay and RowHeadersAutoText.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(376)]
        HeaderDisplayConstants ColHeadersAutoText {
            get;
            set;
        }
        
        /// <summary>
        /// A bool, separate from DisplayColHeaders at 44.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(377)]
        bool ColHeadersShow {
            get;
            set;
        }
        
        /// <summary>
        /// Same enum type as ColHeadersAutoText.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(378)]
        HeaderDisplayConstants RowHeadersAutoText {
            get;
            set;
        }
        
        /// <summary>
        /// A bool, separate from DisplayRowHeaders at 45.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(379)]
        bool RowHeadersShow {
            get;
            set;
        }
        
        /// <summary>
        /// Same enum type as the currency and number leading-zero properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(380)]
        TypeLeadingZeroConstants TypePercentLeadingZero {
            get;
            set;
        }
        
        /// <summary>
        /// An int with both accessors. GetSelection, at 474, takes a block index as lIndex.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(489)]
        int SelectionCount {
            get;
            set;
        }
        
        /// <summary>
        /// Column width by column index. The wrapper names no DispId for it; 217 is the one free
        /// id beside the other indexed properties, which start at 218.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(217)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double get_ColWidth(int lCol);
        
        /// <summary>
        /// Column index first, width last. This pairs with get_ColWidth on DispId 217, so
        /// set_ColWidth(2, 15.0) is a property put on 217 with index 2 and value 15.0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(217)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColWidth(int lCol, double value);
    }
}
