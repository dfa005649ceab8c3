''' <summary>
''' Programs one hot key, hotkey0(hotindex), and saves it to hotkeys.fil. Cancel leaves the
''' key as it was.
''' </summary>
Public Class HotKeyEditForm

    ' The key being edited, 1 to 160; set by the caller before ShowDialog.
    Public hotindex As Integer

    ''' <summary>
    ''' Runs on every change of visibility but works only when the form appears, so the same form
    ''' object shows the current key each time. For example, hotindex 45 gives "Hot Key 5 on page
    ''' 2".
    ''' </summary>
    Private Sub HotKeyEditForm_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Dim k As hotkeyType = hotkey0(hotindex)
        Dim n As Integer
        ' Page 1 holds keys 1 to 40, page 2 keys 41 to 80, and so on.
        keyLabel.Text = "Hot Key " & ((hotindex - 1) Mod 40 + 1).ToString & " on page " & ((hotindex - 1) \ 40 + 1).ToString
        captionBox.Text = Trim(k.caption0)
        colorCombo.Items.Clear()
        ' Nine entries, 0 to 8, one for each pointForm.colorbut colour. The list index is the
        ' digit stored in color0.
        For n = 0 To 8
            colorCombo.Items.Add(n.ToString & "  " & pointForm.colorbut(n).Name)
        Next
        ' Val of a blank or non-digit field gives 0. Anything outside 0 to 8 also falls back to 0,
        ' so SelectedIndex is never set out of range.
        n = Val(k.color0)
        If n < 0 Or n > 8 Then n = 0
        colorCombo.SelectedIndex = n
        Select Case Val(k.hotmode0)
            Case 2 : findRb.Checked = True
            Case 3 : refineRb.Checked = True
            Case Else : scanRb.Checked = True
        End Select
        findDataBox.Text = Trim(k.finddata0)
        exstendCk.Checked = Val(k.exstend0) = 1
        ' Precode0 counts as on for any non-zero number, while the flags below it must be exactly
        ' "1".
        precodeCk.Checked = Val(k.Precode0) <> 0
        askQutCk.Checked = k.AskQut0 = "1"
        askPriceCk.Checked = k.AskPrice0 = "1"
        askDisCk.Checked = k.AskDis0 = "1"
        partnumCk.Checked = k.findpartnum0 = "1"
        descripCk.Checked = k.findpartdes0 = "1"
        catalogCk.Checked = k.findpartcatalog0 = "1"
        groupCk.Checked = k.findpartgroup0 = "1"
        noteCk.Checked = k.findpartnote0 = "1"
        captionBox.SelectAll()
        captionBox.Select()
    End Sub

    Private Sub colorCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colorCombo.SelectedIndexChanged
        ' Previews the chosen colour. An index of -1 (nothing chosen) leaves the panel as it is.
        If colorCombo.SelectedIndex >= 0 Then colorPanel.BackColor = pointForm.colorbut(colorCombo.SelectedIndex)
    End Sub

    Private Sub okBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click
        ' Only indices 1 to UBound(hotkey0), that is 1 to 164, are written. Any other index beeps
        ' and leaves the dialog open with nothing saved.
        If hotindex < 1 Or hotindex > UBound(hotkey0) Then Beep() : Exit Sub
        ' Cut and padded to exactly 20 characters, the width of the fixed caption0 and finddata0
        ' fields.
        hotkey0(hotindex).caption0 = Strings.Left(captionBox.Text, 20).PadRight(20)
        hotkey0(hotindex).color0 = IIf(colorCombo.SelectedIndex < 0, 0, colorCombo.SelectedIndex).ToString
        If findRb.Checked Then
            hotkey0(hotindex).hotmode0 = "2"
        ElseIf refineRb.Checked Then
            hotkey0(hotindex).hotmode0 = "3"
        Else
            hotkey0(hotindex).hotmode0 = "1"
        End If
        hotkey0(hotindex).finddata0 = Strings.Left(findDataBox.Text, 20).PadRight(20)
        hotkey0(hotindex).exstend0 = IIf(exstendCk.Checked, "1", "0")
        hotkey0(hotindex).Precode0 = IIf(precodeCk.Checked, "1", "0")
        hotkey0(hotindex).AskQut0 = IIf(askQutCk.Checked, "1", "0")
        hotkey0(hotindex).AskPrice0 = IIf(askPriceCk.Checked, "1", "0")
        hotkey0(hotindex).AskDis0 = IIf(askDisCk.Checked, "1", "0")
        hotkey0(hotindex).findpartnum0 = IIf(partnumCk.Checked, "1", "0")
        hotkey0(hotindex).findpartdes0 = IIf(descripCk.Checked, "1", "0")
        hotkey0(hotindex).findpartcatalog0 = IIf(catalogCk.Checked, "1", "0")
        hotkey0(hotindex).findpartgroup0 = IIf(groupCk.Checked, "1", "0")
        hotkey0(hotindex).findpartnote0 = IIf(noteCk.Checked, "1", "0")
        ' Runs after every field is set, so the record passed on holds the new values. hotln is
        ' 52, the sum of hotkeyType's widths.
        saveone("hotkeys.fil", 0, hotindex, 25, hotln)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
