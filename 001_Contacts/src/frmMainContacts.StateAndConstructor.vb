' Holds the contacts form's editing state and layout key, and builds its designer controls on
' construction.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Drawing

Imports zalsaRex.clsLookup

Partial Public Class frmMainContacts
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 21 strings.
    ''' </summary>
    Dim CopyRec() As String = New String(20) {}
    Dim Contactuid As Integer = -1
    Dim AddingRecord As Boolean = False
    Dim HasChanges As Boolean = False
    Private regKey As String = "Maintenance Coordinator\Contacts\Layouts\MainLayout"

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
