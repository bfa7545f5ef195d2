' Edits or creates one equipment log entry through bsEquipLog, bound to the EquipLog table of
' MCMainDataSet. The caller runs LoadandConnect first, which fills the table and then either moves
' to the row matching LogUID or adds a new row for the asset. Accept saves through taEquipLog and
' Cancel discards, and both leave the outcome in DialogResult.
Imports DevExpress
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Public Class frmAssetHistory

    Private Sub frmAssetHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub RefreshData()

        ' Load the Main background Data
        Me.taEquipLog.Fill(Me.MCMainDataSet.EquipLog)


    End Sub
    Public Sub LoadandConnect(ByVal AssetUID As Integer, ByVal IsNew As Boolean, ByVal LogUID As Integer)



        RefreshData()

        ' An existing row is opened only when IsNew is False and LogUID is not -1. For example,
        ' IsNew False with LogUID 42 moves to LogID 42, while LogUID -1 adds a new row.
        If Not (IsNew Or LogUID = -1) Then

            Me.bsEquipLog.Position = bsEquipLog.Find("LogID", LogUID.ToString)

        Else

            Me.Text = "New Log Entry"

            ' AddNew returns the new DataRowView, and IndexOf turns it into a position so the
            ' bound controls show that row.
            Me.bsEquipLog.Position = Me.bsEquipLog.IndexOf(Me.bsEquipLog.AddNew())

            With CType(Me.bsEquipLog.Current, DataRowView)

                Me.txtLogTitle.Text = "New"

                .Item("Entry") = "New"
                .Item("EquipCnt") = AssetUID
                ' The current time is stored as a short-date string, so the time of day is
                ' dropped.
                .Item("LogDate") = FormatDateTime(Now, DateFormat.ShortDate)

            End With
        End If

    End Sub

    Private Sub btnEditDetails_Click(sender As Object, e As EventArgs) Handles btnEditDetails.Click

        Dim dc As New drabeRex.clsDocs


        ' Only a return of 1 copies PlainText back; any other value leaves the text unchanged.
        If dc.ShowTextEditor(Me.txtLogDetails.Text, "Edit History Log Details", "") = 1 Then
            Me.txtLogDetails.Text = dc.PlainText
        End If

        dc = Nothing

    End Sub

    Private Sub btnEditTitle_Click(sender As Object, e As EventArgs) Handles btnEditTitle.Click

        Dim dc As New drabeRex.clsDocs

        If dc.ShowTextEditor(Me.txtLogTitle.Text, "Edit History Log Details", "") = 1 Then
            Me.txtLogTitle.Text = dc.PlainText
        End If

        dc = Nothing
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click


        Try


            ' With this setting, a failing row gets a RowError instead of stopping the update,
            ' which is what the HasErrors check below reads.
            Me.taEquipLog.Adapter.ContinueUpdateOnError = True

            If AllowUpdate Then

                ' EndEdit pushes the control edits into the DataRow so that Update can see them.
                Me.bsEquipLog.EndEdit()

                Me.taEquipLog.Update(Me.MCMainDataSet.EquipLog)

            End If

        Catch ex As Exception

            Dim msg As String = ex.Message

            ' Messages mentioning DeleteCommand are ignored, and messages mentioning currency get
            ' one retry.
            If InStr(msg, "DeleteCommand") < 1 Then

                If InStr(msg, "currency") > 0 Then

                    Try
                        ' there may still be pending updates
                        ' grab them

                        Me.MCMainDataSet.EquipLog.Merge(Me.MCMainDataSet.EquipLog)

                        Me.bsEquipLog.EndEdit()

                        Me.taEquipLog.Update(Me.MCMainDataSet.EquipLog)

                    Catch ex1 As Exception
                        MessageBox.Show(ex.Message, "Save History", MessageBoxButtons.OK, MessageBoxIcon.Error)

                    End Try

                Else

                    MessageBox.Show(ex.Message, "Save Historys", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If
            End If

        End Try

        ' A row that failed to save keeps the dialog open and shows its error.
        If Me.MCMainDataSet.EquipLog.HasErrors Then
            MessageBox.Show(Me.MCMainDataSet.EquipLog.GetErrors()(0).RowError, "Save History", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' OK is returned even when the update raised an exception.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Hide()


    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()


    End Sub

End Class
