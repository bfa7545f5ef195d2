' Declares a DevExpress user control: its ribbon pages, groups and bar items, its font, open and
' save dialogs, and private fields that hold a query string, a connection string, titles, row
' colours, print flags, margins and a zoom value, each with a starting value. The constructor runs
' InitializeComponent. Dispose releases the components container only on an explicit dispose, then
' always hands off to the base class.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Frames

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucSSReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As WithEvents fields, assigning a new object to any of these moves its Handles-clause event
    ''' handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents cpBorderColor As DevExpress.XtraBars.BarEditItem
    Friend WithEvents riBorderColor As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents rmBorderThickness As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbBorderThin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBorderMedium As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBorderHeavy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRemoveColumn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRemoveRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRowHeight As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbColumnWidth As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFormatCells As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFormatFont As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents rbToggleHeaders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbToggleGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents rbSaveSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbOpenSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbOpenOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbOpenReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmSaveOption As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbSaveReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmPrintOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents sbFileName As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rmExportOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbExportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExportHTML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExportPDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPageSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInsertAbove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInsertLeft As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmInsertCells As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbAutoSum As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbCreateChart As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' These ribbon page and group fields are containers for the bar items declared above.
    ''' </summary>
    Friend WithEvents rgChart As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pageDesign As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgReportSetups As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgCreatedReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgPrintExport As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    '*** Control Reference Variables
    Private RptSQL As String = ""
    ''' <summary>
    ''' Starting these strings at "" rather than Nothing lets string calls and concatenation run
    ''' before a real value is assigned.
    ''' </summary>
    Private RptConn As String = ""
    Private RptTitle As String = "Report"

    ' *** Default Appearance
    Private RptEvenBack As Object = Color.White
    ''' <summary>
    ''' These colour fields are typed Object but hold boxed Color values, so any reader must convert
    ''' them back to Color to use Color members.
    ''' </summary>
    Private RptEvenFore As Object = Color.Black
    Private RptOddBack As Object = Color.White
    Private RptOddFore As Object = Color.Black

    '*** PrintPreview CommandBar Reference Variables
    Private RptPrintGrid As Boolean = True
    ''' <summary>
    ''' By default printing shows the grid but not the headers.
    ''' </summary>
    Private RptPrintHeaders As Boolean = False

    ''' <summary>
    ''' All four margins start at 1; the code here gives no unit for them.
    ''' </summary>
    Private RptLeft As Integer = 1
    Private RptRight As Integer = 1
    Private RptTop As Integer = 1
    Private RptBottom As Integer = 1
    ''' <summary>
    ''' Starts False, so the default is not portrait.
    ''' </summary>
    Private RptPrintPortrait As Boolean = False

    '*** Spreadsheet Specific Reference Variables
    Private ZoomFac As Integer = 100
    ''' <summary>
    ''' Without an initialiser this is Color.Empty, the structure's default, until something assigns
    ''' it.
    ''' </summary>
    Private fpBorderColor As System.Drawing.Color
    ''' <summary>
    ''' Defaults to 0.
    ''' </summary>
    Private fpBorderWidth As Int64
    ''' <summary>
    ''' Starts as "New Report", separate from RptTitle, which starts as "Report".
    ''' </summary>
    Private fpReportTitle As String = "New Report"

    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    Private FormChanged As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, and components stays Nothing if no
        ' container was ever created, so both checks are needed before disposing it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base control is released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
