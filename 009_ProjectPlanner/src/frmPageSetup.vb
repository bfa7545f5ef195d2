' Page-setup dialog that edits the active sheet's Spread print settings for centering and
' smart-print scaling. Load reads the sheet's PrintInfo into PrintSet and fills the checkboxes and
' spinners from it. Only the accept button writes the controls back, through ApplySettings, and
' returns OK.
Imports FarPoint.Win
Imports FarPoint.Win.Spread


Public Class frmPageSetup

    Private PrintSet As New FarPoint.Win.Spread.PrintInfo

    Private Sub frmPageSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' PrintSet is replaced by the active sheet's PrintInfo, so ApplySettings later edits that
        ' object rather than the one created at declaration.
        PrintSet = ProjectDesigner.SS1.ActiveSheet.PrintInfo

        ' The centering boxes are only ever set to True here, so Centering.None leaves both at
        ' their unchecked default.
        If PrintSet.Centering = FarPoint.Win.Spread.Centering.Both Then
            ckHorizontal.Checked = True
            ckVertical.Checked = True
        ElseIf PrintSet.Centering = FarPoint.Win.Spread.Centering.Horizontal Then
            ckHorizontal.Checked = True
        ElseIf PrintSet.Centering = FarPoint.Win.Spread.Centering.Vertical Then
            ckVertical.Checked = True
        End If

        ckUseScaling.Checked = PrintSet.UseSmartPrint
        spinPagesTall.Value = PrintSet.SmartPrintPagesTall
        spinPagesWide.Value = PrintSet.SmartPrintPagesWide

    End Sub

    Private Sub ApplySettings()

        ' The four checkbox combinations map one-to-one to Centering values. For example, with
        ' only vertical checked, the code falls through to the Else branch.
        If Not ckHorizontal.Checked And Not ckVertical.Checked Then
            PrintSet.Centering = Spread.Centering.None
        ElseIf ckHorizontal.Checked And ckVertical.Checked Then
            PrintSet.Centering = Spread.Centering.Both
        ElseIf ckHorizontal.Checked Then
            PrintSet.Centering = Spread.Centering.Horizontal
        Else
            PrintSet.Centering = Spread.Centering.Vertical
        End If


        If ckUseScaling.Checked Then
            PrintSet.UseSmartPrint = True
            ' Page counts are written only when scaling is on, so unchecking it leaves the
            ' previously stored counts in place.
            PrintSet.SmartPrintPagesTall = Convert.ToInt32(spinPagesTall.Value)
            PrintSet.SmartPrintPagesWide = Convert.ToInt32(spinPagesWide.Value)
        Else
            PrintSet.UseSmartPrint = False
        End If


    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        ' Settings are applied here only, so closing the dialog any other way leaves PrintSet
        ' unchanged.
        ApplySettings()
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
