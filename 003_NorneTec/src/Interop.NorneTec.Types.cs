/*
 * Declares the types that the grid's dispinterface signatures name: one empty interface for drag
 * data and one enum per kind of option. Each enum has no members and the default int underlying
 * type, so a value reaches the control as a plain 32-bit integer. Callers cast numbers in, as in
 * (PrintTypeConstants)2, and ToString on such a value returns its digits.
 */
namespace NorneTec {
    
    
    /// <summary>
    /// The control's enumerations and the data object of its OLE drag events. The control
    /// defines their values; no caller here names a member, so none is declared.
    /// </summary>
    public interface fpDataObject {
    }
    
    public enum AppearanceConstants {
    }
    
    public enum BackColorStyleConstants {
    }
    
    public enum BorderStyleConstants {
    }
    
    public enum CellBorderStyleConstants {
    }
    
    public enum CellNoteIndicatorConstants {
    }
    
    public enum ColUserSortIndicatorConstants {
    }
    
    public enum DAutoSizeColsConstants {
    }
    
    public enum EVENTENABLEDConstants {
    }
    
    public enum EditEnterActionConstants {
    }
    
    public enum ExportRangeToTextFileConstants {
    }
    
    public enum ExportToTextFileConstants {
    }
    
    public enum ExportToXMLConstants {
    }
    
    public enum GetCellSpanConstants {
    }
    
    /// <summary>
    /// Shared by RowHeaderDisplay, ColHeadersAutoText and RowHeadersAutoText in _DSpreadSheet.
    /// </summary>
    public enum HeaderDisplayConstants {
    }
    
    public enum LoadTextFileConstants {
    }
    
    /// <summary>
    /// Used by both ColMerge and RowMerge.
    /// </summary>
    public enum MergeConstants {
    }
    
    public enum OLEDropModeConstants {
    }
    
    public enum OperationModeConstants {
    }
    
    /// <summary>
    /// Types both the Position property and the nPosition argument of ShowCell.
    /// </summary>
    public enum PositionConstants {
    }
    
    public enum PrintOrientationConstants {
    }
    
    public enum PrintPageOrderConstants {
    }
    
    public enum PrintTypeConstants {
    }
    
    public enum ScrollBarTrackConstants {
    }
    
    public enum ScrollBarsConstants {
    }
    
    public enum SearchFlagsConstants {
    }
    
    public enum ShowScrollTipsConstants {
    }
    
    public enum SortByConstants {
    }
    
    public enum SortKeyOrderConstants {
    }
    
    public enum TextTipConstants {
    }
    
    public enum TypeCheckTypeConstants {
    }
    
    public enum TypeComboAutoSearchConstants {
    }
    
    public enum TypeCurrencyNegStyleConstants {
    }
    
    public enum TypeCurrencyPosStyleConstants {
    }
    
    /// <summary>
    /// Used alike by the currency, number and percent leading-zero properties.
    /// </summary>
    public enum TypeLeadingZeroConstants {
    }
    
    public enum TypeNumberNegStyleConstants {
    }
    
    public enum TypePercentNegStyleConstants {
    }
    
    public enum TypeTextOrientConstants {
    }
    
    public enum TypeVAlignConstants {
    }
    
    public enum UnitTypeConstants {
    }
    
    public enum UserColActionConstants {
    }
    
    public enum UserResizeConstants {
    }
    
    /// <summary>
    /// Types both UserResizeCol and UserResizeRow, while UserResize itself takes
    /// UserResizeConstants.
    /// </summary>
    public enum UserResizeConstants2 {
    }
}
