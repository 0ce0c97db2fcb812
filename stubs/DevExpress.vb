' Stand-in for the DevExpress grid and editor types (outside code that can't be had here).
' uc_data_set only declares fields of these types and its layout creates none of them, so the
' stand-in holds the types alone.
Namespace Global.DevExpress.XtraGrid
    Public Class GridControl
        Inherits System.Windows.Forms.DataGridView
    End Class
End Namespace

Namespace Global.DevExpress.XtraGrid.Views.BandedGrid
    Public Class AdvBandedGridView
    End Class
    Public Class GridBand
    End Class
    Public Class BandedGridColumn
    End Class
End Namespace

Namespace Global.DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCheckEdit
    End Class
    Public Class RepositoryItemImageComboBox
    End Class
    Public Class RepositoryItemMemoExEdit
    End Class
    Public Class RepositoryItemPopupContainerEdit
    End Class
End Namespace
