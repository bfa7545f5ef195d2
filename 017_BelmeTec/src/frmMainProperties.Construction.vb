' Sets up the ribbon-based properties form: the constructor builds its designer controls, Dispose
' releases them, and the class holds form-level fields.
Imports LookupDLL.Lookups
Imports drabeRex.clsDocs
Imports selveZa

Partial Public Class frmMainProperties
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

#Region " Global Variables "
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so comparisons on it need no null check.
    ''' </summary>
    Dim SelectedTag As String = ""

    Dim pAssets As Short = 1
    Dim pInvent As Short = 2
    Dim pNotes As Short = 3

    Dim regKey As String = "Maintenance Coordinator\Properties\Layouts\MainLayout"
#End Region

    ''' <summary>
    ''' InitializeComponent must run here so the designer controls exist before anything else uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is still disposed even if disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
