' Holds the settings for a report control: query and connection text, a title, alternating row
' colours, grid and header print flags, four margins and orientation, each with a default. Dispose
' releases the component container before the base control.
Imports DevExpress.Spreadsheet
Imports System.Security.Permissions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Spreadsheet.Functions
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.Skins
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraBars
Imports DevExpress.XtraSpreadsheet.Commands

Partial Public Class ExcelReports
    Inherits System.Windows.Forms.UserControl
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Starts False, so a new control counts as unchanged.
    ''' </summary>
    Private FormChanged As Boolean = False
    Private ZoomFac As Integer = 100
    Private RptSQL As String = ""
    Private RptConn As String = ""
    Private RptTitle As String = "Report"
    ''' <summary>
    ''' Even and odd rows share the same colours until either pair is changed.
    ''' </summary>
    Private RptEvenBack = Color.White
    Private RptEvenFore = Color.Black
    Private RptOddBack = Color.White
    Private RptOddFore = Color.Black
    Private RptPrintGrid As Boolean = True
    Private RptPrintHeaders As Boolean = False
    Private RptLeft As Integer = 1
    Private RptRight As Integer = 1
    Private RptTop As Integer = 1
    Private RptBottom As Integer = 1
    Private RptPrintPortrait As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Dispose "
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            If disposing AndAlso (components IsNot Nothing) Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region
End Class
