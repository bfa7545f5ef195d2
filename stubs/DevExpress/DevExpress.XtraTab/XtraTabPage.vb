' Stand-in for DevExpress.XtraTab.XtraTabPage: a WinForms TabPage hosting its controls.
Namespace DevExpress.XtraTab
    Public Class XtraTabPage
        Inherits System.Windows.Forms.TabPage
        Private _pageVisible As Boolean = True
        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub
        Public ReadOnly Property Appearance As New DevExpress.XtraTab.PageAppearance()
        ''' <summary>
        ''' Image, Tooltip, SuperTip and ShowCloseButton are only kept here, while the real page
        ''' shows them on its tab header.
        ''' </summary>
        Public Property Image As System.Drawing.Image
        Public Property Tooltip As String = ""
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property ShowCloseButton As DevExpress.Utils.DefaultBoolean
        Public Property PageEnabled As Boolean = True
        ''' <summary>A hidden page stays in its control's TabPages, off the tabs shown.</summary>
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                If _pageVisible = value Then Return
                _pageVisible = value
                If Owner IsNot Nothing Then Owner.Show(Me)
            End Set
        End Property
        Friend Owner As XtraTabPageCollection
    End Class
    ''' <summary>The appearances of a tab page (kept only).</summary>
    Public Class PageAppearance
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderActive As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderDisabled As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderHotTracked As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property PageClient As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
