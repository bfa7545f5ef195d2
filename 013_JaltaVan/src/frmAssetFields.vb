' A dialog for editing one row of the Special table. LoadandConnect fills the table and narrows
' the binding source to the row with the given UniqueID. The user can then type the group title
' and nine field labels, or fill them from a predefined set. OK commits the edits back to the
' database and hides the form with an OK result, so the caller should call LoadandConnect before
' showing it.
Option Strict On
Option Explicit On

Imports DevExpress.XtraEditors.Repository

Public Class frmAssetFields
    Public Sub LoadandConnect(ByVal SpecialUid As Integer)
        'Fill the Special Table
        taSpecial.Fill(MCMainDataSet.Special)

        ' The integer is appended without quotes, so an id of 42 gives the filter "UniqueID = 42",
        ' and the binding source then shows only that row.
        bsSpecial.Filter = "UniqueID = " + SpecialUid.ToString
    End Sub

    Private Sub btnSetFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetFields.Click
        ' The combo index is shifted down by one, so index 1 maps to Case 0 (Motors) and index 6
        ' maps to Case 5 (Automotive). Index 0, no selection (-1) or any index past 6 matches no
        ' case, and the text boxes are left unchanged.
        Select Case cboPreDefined.SelectedIndex - 1
            Case 0 'Motors
                txtGroupTitle.Text = "Motor Information"
                txtUser1.Text = "Horse Power (HP)"
                txtUser2.Text = "Frame"
                txtUser3.Text = "Rated Voltage"
                txtUser4.Text = "Full Load Amps"
                txtUser5.Text = "Frequency"
                txtUser6.Text = "RPM"
                txtUser7.Text = "Brush Number"
                txtUser8.Text = "Date Last Checked"
                txtUser9.Text = "Condition"
            Case 1 'Pumps
                txtGroupTitle.Text = "Pump Information"
                txtUser1.Text = "Pump Type"
                txtUser2.Text = "Gallons Per Minute (GPM)"
                txtUser3.Text = "Head in Feet (Feet)"
                txtUser4.Text = "Horse Power (HP)"
                txtUser5.Text = "Maximum PSI (Max PSI)"
                txtUser6.Text = "Max Fluid Temp (F Max)"
                txtUser7.Text = "Date Last Checked"
                txtUser8.Text = "Condition"
                txtUser9.Text = "Last Rebuild"
            Case 2 'General
                txtGroupTitle.Text = "General Information"
                txtUser1.Text = "Machine Type"
                txtUser2.Text = "Date of Mfg"
                txtUser3.Text = "Electrical Dwg"
                txtUser4.Text = "Pneumatic Dwg"
                txtUser5.Text = "Mechanical Dwg"
                txtUser6.Text = "Supply Voltage"
                txtUser7.Text = "Full Load Amps"
                txtUser8.Text = "Phases"
                txtUser9.Text = "Air Supply"
            Case 3 'HVAC
                txtGroupTitle.Text = "HVAC Information"
                txtUser1.Text = "Compressor (VAC/HZ/PH)"
                txtUser2.Text = "Compressor (RLA/LRA)"
                txtUser3.Text = "Fan Information"
                txtUser4.Text = "Fan Motor (VAC/HZ/PH)"
                txtUser5.Text = "Fan Motor (RLA/LR/FLA)"
                txtUser6.Text = "Branch Circuit Current"
                txtUser7.Text = "Min Circuit Ampacity"
                txtUser8.Text = "Max Fuse/HACR Breaker"
                txtUser9.Text = "Operating VAC Range"
            Case 4 'Gear Box
                txtGroupTitle.Text = "Gear Box Information"
                txtUser1.Text = "Name"
                txtUser2.Text = "Description"
                txtUser3.Text = "Model Number"
                txtUser4.Text = "Frame"
                txtUser5.Text = "Ratio"
                txtUser6.Text = "Lubrication"
                txtUser7.Text = "Manufacturer"
                txtUser8.Text = "Condition"
                txtUser9.Text = "Last Rebuild"
            Case 5 'Automotive
                txtGroupTitle.Text = "Automotive Information"
                txtUser1.Text = "VIN Number"
                txtUser2.Text = "Color"
                txtUser3.Text = "Engine/Cylinders"
                txtUser4.Text = "Transmission"
                txtUser5.Text = "Insurance Co"
                txtUser6.Text = "Ins Account"
                txtUser7.Text = "Ins Premium"
                txtUser8.Text = "Ins Due Date"
                txtUser9.Text = "Last Rotation"
        End Select
    End Sub

    ''' <summary>
    ''' Load runs once per form instance, on first show, so it refills the Special table then but
    ''' not when a hidden form is shown again.
    ''' </summary>
    Private Sub frmAssetFields_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Fill the Special Table
        taSpecial.Fill(MCMainDataSet.Special)
    End Sub

    ''' <summary>
    ''' EndEdit pushes any pending control edit into the current row first; without it, the value
    ''' still being edited could be missing from the Update.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        bsSpecial.EndEdit()
        taSpecial.Update(MCMainDataSet.Special)
        DialogResult = Windows.Forms.DialogResult.OK
        ' Hide rather than Close leaves the instance undisposed, so the caller can read
        ' DialogResult and reuse the form.
        Me.Hide()
    End Sub
End Class
