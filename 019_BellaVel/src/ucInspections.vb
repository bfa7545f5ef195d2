' Partial inspections user control that declares record-state fields and a layout path string; its
' constructor only runs the designer-generated InitializeComponent.
Imports System.Windows
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports drabeRex

Partial Public Class ucInspections
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Global Constants"
    Private Const Ins_Location As Short = 1550
    Private Const Ins_Class As Short = 1552

#End Region

#Region "Global Variables"

    Private AddingRecord As Boolean = False
    Private InspectGuid As Integer = -1
    Private regKey As String = "Maintenance Coordinator\Inspections\Layouts\MainLayout"
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so the designer-created controls exist before any other
    ''' code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
