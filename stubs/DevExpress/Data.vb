' Stand-in for the commercial WinForms suite: data-layer enums and the mask manager type the editors name.
Namespace DevExpress.Data

    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

End Namespace

Namespace DevExpress.Data.Mask
    ''' <summary>Named by the editors' MaskSettings; masks are stored and ignored.</summary>
    Public Class NumericMaskManager
    End Class
End Namespace
