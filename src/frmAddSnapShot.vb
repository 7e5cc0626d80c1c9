''' <summary>
''' Dialog that asks for a snapshot number and a T-or-other choice, and returns them through the
''' shared variables gdblAddSnapShot and gbAddSnapShotIsT, which the caller reads once DialogResult
''' is OK. Load zeroes the number and keeps OK disabled until a key is typed, and Enter in the text
''' box routes through the same OK validation.
''' </summary>
Public Class frmAddSnapShot
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        'Verify a number is present
        If Len(Me.txtSnapShotRequest.Text) > 0 And IsNumeric(Me.txtSnapShotRequest.Text()) Then
            ' Reached only for non-empty numeric text; text such as "abc" fails IsNumeric and the
            ' dialog stays open.
            gdblAddSnapShot = CDbl(Me.txtSnapShotRequest.Text())
            If RadioButtonT.Checked Then
                gbAddSnapShotIsT = True
            Else
                gbAddSnapShotIsT = False
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' The globals keep their earlier values here, so the caller sees nothing until OK
            ' succeeds or Cancel closes the dialog.
            MsgBox("""" & Me.txtSnapShotRequest.Text & """ not a valid number" & vbCrLf & _
                "Please Cancel or Try again", MsgBoxStyle.Exclamation, "CS2 Input")
            Me.txtSnapShotRequest.Focus()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmAddSnapShot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '==============================================================================
        ' Subroutine: frmAddSnapShot_Load
        ' sets the public variables and updates the ok/cancel buttons
        '==============================================================================

        'initializations
        gdblAddSnapShot = 0
        Me.txtSnapShotRequest.Text = ""
        Me.OK_Button.Enabled = False

    End Sub

    Private Sub txtSnapShotRequest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSnapShotRequest.KeyPress
        ' Any other key, including Backspace, enables OK, even if the text is left empty or
        ' invalid.
        If e.KeyChar = ControlChars.Cr Then
            Me.OK_Button.PerformClick()
        Else
            Me.OK_Button.Enabled = True
        End If
    End Sub
End Class
