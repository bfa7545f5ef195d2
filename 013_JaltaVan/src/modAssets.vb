''' <summary>
''' Holds program-wide public state (paths, user and unit fields, "Occurs" label text) plus a check
''' that the TRAXXVB database setting exists and a startup routine that shows the animated splash
''' screen.
''' </summary>
Module modAssets
    Public VB6Path As String
#If Not smcSql Then
    ''' <summary>
    ''' Declared only when the compile constant smcSql is undefined or false; SSDB below follows the
    ''' same rule.
    ''' </summary>
    Public smcSql As Integer
#End If

#If Not SSDB Then
    Public SSDB As Integer
#End If
    Public smcNetSDK As Integer

    Public occurs1 As String = "Occurs M-F"
    Public occurs2 As String = "M-F at"
    Public occurs3 As String = "M-F with"
    Public occurs4 As String = "Section"
    Public occurs5 As String = "Occurs"
    'Used in User Field Reorder
    Public MLChar As String
    Public index As Short
    Public UserID As String
    Public UnitTable As String
    Public udate1 As String
    Public udate2 As String
    Public uhours1 As String
    Public uhours2 As String
    Public uprint As String
    ''' <summary>
    ''' With smcRegAutoUpdate = 1 the result is True whatever AutoUpdateDBInfo returns; otherwise an
    ''' empty TRAXXVB app setting shows a warning and returns False.
    ''' </summary>
    Public Function Check4TraxDb() As Boolean
        If smcRegAutoUpdate = 1 Then
            If AutoUpdateDBInfo("TRAXXVB") <> "none" Then
                Return True
            End If
        ElseIf System.Configuration.ConfigurationManager.AppSettings("TRAXXVB").ToString = "" Then
            MsgBox("Traxx VB database is not yet defined.  You should first run Database Wizard.", MsgBoxStyle.Exclamation, gCurrentDesc)
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Application.Run blocks until the splash form closes.
    ''' </summary>
    Sub MainStartup()
        ''Add Animated Splash Screen
        System.Windows.Forms.Application.Run(New SplashScreen1)
    End Sub
End Module
