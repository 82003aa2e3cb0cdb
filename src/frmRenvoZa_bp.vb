''' <summary>
''' A rent calculator form that preselects a building on load, validates the typed base rent, adds
''' or subtracts fixed amounts for building and options into the result label, and closes on exit.
''' </summary>
Public Class frmRenvoZa_bp

    Private Sub frmRenvoZa_bp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cbobuilding.Text = "Wavecrest"

    End Sub

    Private Sub btncalcrent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncalcrent.Click

        ' Empty or non-numeric input leaves the previous result shown.
        If Not IsNumeric(txtbaserent.Text) Then
            MsgBox("Please enter the base rent as a number.")
            Exit Sub
        End If

        ' Each step rereads this label, so adjustments stack: 500 in Shoreline with fireplace and
        ' non-smoking gives 500+140+27-11 = 656.
        lblfinalamt.Text = txtbaserent.Text

        ' Exact, case-sensitive text match, so the default "Wavecrest" adds nothing.
        If cbobuilding.Text = "Shoreline" Then
            lblfinalamt.Text = lblfinalamt.Text + 140
        End If

        If chkfireplace.Checked Then
            lblfinalamt.Text = lblfinalamt.Text + 27
        End If

        If chknonsmok.Checked Then
            lblfinalamt.Text = lblfinalamt.Text - 11
        End If
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub
End Class
