Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Utils

Imports zalsaRex.clsLookups
Imports smcSharedDocs.clsDocs
Imports smcPrintBarcode.clsBarcodes
Imports JaltaVan.Common

Imports smcSharedSpread
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports C1.C1Report
Imports SmartDialogues.clsWODialogues
Imports Microsoft
Imports DevExpress.Spreadsheet
Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Dim AddingAsset As Boolean = False
    Dim AddingRecord As Boolean = False
    ''' <summary>
    ''' VB gives the upper bound, not the length, so this holds 21 fields, indexes 0 to 20.
    ''' </summary>
    Dim AssetCopy(20) As String 'array to hold asset record fields temporarily for assetCopy function
    Dim regKey As String = "Maintenance Coordinator\Assets\Layouts\MainLayout"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit dispose, never when called from the
        ' finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called in both cases so the base form also releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
