''' <summary>
''' Dialog that shows the shared prompt gsMessage and returns its result through the shared global
''' gdblAddSnapShot: OK stores the typed number, Delete stores -99.9, and both close with
''' DialogResult.OK, so callers read the global after the dialog closes.
''' </summary>
Public Class frmEditSnapShot

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Only text that IsNumeric accepts gets through, so "2.5" stores 2.5, while "abc" or empty
        ' text shows the warning and keeps the dialog open.
        If Len(txtSnapShotRequest.Text) > 0 And IsNumeric(txtSnapShotRequest.Text) = True Then
            gdblAddSnapShot = CDbl(txtSnapShotRequest.Text)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox("""" & txtSnapShotRequest.Text & """ not a valid number" + ControlChars.CrLf & "Please Cancel or Try again", MsgBoxStyle.Exclamation, "CS2 Input")
            txtSnapShotRequest.Focus()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmEditSnapShot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset so a value from an earlier use of the dialog doesn't survive a cancel.
        gdblAddSnapShot = 0
        TextBoxLabel.Text = gsMessage
        txtSnapShotRequest.Text = ""
        OK_Button.Enabled = False
    End Sub

    Private Sub txtSnapShotRequest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSnapShotRequest.KeyPress
        ' Enter runs the same check as clicking OK, but PerformClick does nothing while the button
        ' is disabled, so Enter pressed before any other key is ignored.
        If (e.KeyChar = ControlChars.Cr) Then
            OK_Button.PerformClick()
        Else
            OK_Button.Enabled = True
        End If
    End Sub

    Private Sub Delete_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete_Button.Click
        ' Delete also returns OK, so callers can tell it apart from a typed entry only by this
        ' value.
        gdblAddSnapShot = -99.9
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
