Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports smcBarcodes.Classes


Partial Public Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ' True from the start until RefreshData has filled the list: under Mono the form's set-up and
    ' the fill raise PositionChanged while the list is still empty.
    Private AddingNew As Boolean = True
    ''' <summary>
    ''' Starts at -1, before any tool has been selected.
    ''' </summary>
    Public ToolUid As Integer = -1
    Private regKey As String = "Maintenance Coordinator\Tools\Layouts\MainLayout"

    Public Sub New()
        InitializeComponent()
        ' Mono's binding cannot show DBNull as an image: an empty picture column shows a blank
        ' image, which is read back as DBNull.
        Dim blank As New Bitmap(1, 1)
        For Each b As Binding In {picBarCode.DataBindings("Image"), picTool.DataBindings("Image")}
            AddHandler b.Format, Sub(s, e) If IsDBNull(e.Value) Then e.Value = blank
            AddHandler b.Parse, Sub(s, e) If e.Value Is blank Then e.Value = DBNull.Value
        Next
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer created none, so it is checked before being
        ' disposed.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
