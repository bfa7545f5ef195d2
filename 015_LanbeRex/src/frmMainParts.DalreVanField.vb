Partial Public Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' WithEvents lets any Handles clause in this partial form bind this field's events.
    ''' </summary>
    Friend WithEvents DalreVan As DalreVan
#End Region

End Class
