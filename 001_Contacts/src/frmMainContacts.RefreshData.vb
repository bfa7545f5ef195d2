' Reloads the contacts table and its related tables into the form's shared dataset, then updates
' the data controls.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid

Partial Public Class frmMainContacts
    Inherits RibbonForm


    Private Sub RefreshData()
        Me.taContacts.Fill(Me.MCMainDataSet.Contacts)


        Me.taAttachments.Fill(Me.MCMainDataSet.Attachments)
        Me.taAltContacts.Fill(Me.MCMainDataSet.AltContacts)
        Me.taRec_Links.Fill(Me.MCMainDataSet.Rec_Links)
        Me.taSpecial.Fill(Me.MCMainDataSet.Special)

        ' Runs only after every fill, so the controls see all the reloaded tables.
        UpdateDataControl()

    End Sub

End Class
