''' <summary>
''' The PIN prompt. Callers set password = 12 before ShowDialog and take 0 afterwards as
''' refused: a wrong PIN, Cancel, Escape or closing the window set it to 0.
''' </summary>
Public Class PasswordForm

    Private Sub PasswordForm_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            pinBox.Text = ""
            pinBox.Select()
        End If
    End Sub

    Private Sub okBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click
        If Trim(pinBox.Text) = Trim(pinSetup0.pinChange0) Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            Beep()
            password = 0
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Private Sub canBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canBut.Click
        password = 0
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub PasswordForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then password = 0
    End Sub

End Class
