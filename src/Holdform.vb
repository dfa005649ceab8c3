''' <summary>
''' The till's held sales (NetPath, *.h&lt;till&gt;). pointForm shows it at start-up only to count
''' them; ShowDialog lets the user pick one, whose file name comes back in holdfile ("" when
''' none was taken).
''' </summary>
Public Class Holdform

    Public holdfile As String = ""

    Private Sub Holdform_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Only the modal showing refreshes; the start-up Show must do nothing else.
        If Me.Visible And Me.Modal Then
            ' Mono leaves a form that was shown once before disabled in its own ShowDialog.
            Me.Enabled = True
            holdfile = ""
            FileListBox1.Refresh()
            If FileListBox1.Items.Count > 0 Then FileListBox1.SelectedIndex = 0
            FileListBox1.Select()
        End If
    End Sub

    Private Sub okBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click, FileListBox1.DoubleClick
        If FileListBox1.SelectedIndex < 0 Then Beep() : Exit Sub
        holdfile = FileListBox1.SelectedItem.ToString
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub canBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canBut.Click
        holdfile = ""
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub FileListBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FileListBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            okBut_Click(sender, e)
        End If
    End Sub

End Class
