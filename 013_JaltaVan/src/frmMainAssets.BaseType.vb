Partial Public Class frmMainAssets
	Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
