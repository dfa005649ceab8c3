' Handles type-to-find and button scrolling for the customer list view. Typing into hiddenTextBox
' searches custtemparay0 by padded number or name prefix and then focuses and selects the matching
' row. The up and down buttons move the focused row by one. Holding either button starts
' Timerscroll, which repeats those clicks until mouse up sets scrollbut back to 0. Search restores
' MultiSelect itself, while button moves leave it off until mouse up.
Partial Public Class custForm
  Inherits System.Windows.Forms.Form

  Private Sub hiddenTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hiddenTextBox.TextChanged

    ' When the list is sorted by a column other than 1, the "*" header marker moves to column 1
    ' and resetlistall is called before searching.
    If csort <> 1 Then
      ' Mid from position 2 drops the leading marker, so "*Name" becomes "Name".
      custlist.Columns(csort).Text = Mid(custlist.Columns(csort).Text, 2, Len(custlist.Columns(csort).Text) - 1)
      csort = 1
      custlist.Columns(csort).Text = "*" & custlist.Columns(csort).Text
      If custlist.Items.Count < 1 Then
        Beep()
        Exit Sub
      End If
      custlistindex = custlist.FocusedItem.Index
      custlistnum = custlistindex + 1
      custrecnum = Val(custtemparay0(custlistnum).custnum0)
      ' A non-numeric custnum0 gives Val 0, which falls back to record 1.
      If custrecnum = 0 Then custrecnum = 1
      Call resetlistall()
    End If
    keysfind = hiddenTextBox.Text
    findLabel.Text = keysfind
SearchList:
    For I = 1 To custtempendi
      ' Keys are left-padded to five characters, so "42" compares as "00042". Each row is checked
      ' by number before name, and the first hit wins.
      If Strings.Right("00000" & keysfind, 5) = custtemparay0(I).custnum0 Then
        custlistnum = I
        repeat = 0
        GoTo SearchDone
      End If

      ' This is a case-insensitive prefix match on the name.
      If Mid(UCase(custtemparay0(I).name0), 1, Len(keysfind)) = UCase(keysfind) Then
        custlistnum = I
        repeat = 0
        GoTo SearchDone
      End If
    Next I
SearchDone:
    If I = custtempendi + 1 Then
      If repeat = 1 Then
        keysfind = ""
        Beep()
        repeat = 0
        Exit Sub
      Else
        Beep()
        keysfind = ""
        ' Putting pkey back raises TextChanged again if the text changes; repeat = 1, set first,
        ' makes a second miss beep and stop instead of retrying.
        repeat = 1
        hiddenTextBox.Text = pkey
        ' After any nested event returns, the loop reruns with keysfind empty. The zero-length
        ' name prefix then matches row 1 whenever custtempendi is at least 1.
        GoTo SearchList
      End If
    End If
    ' custlistnum is 1-based and the list index is 0-based, so entry 3 selects item 2.
    custlistindex = custlistnum - 1
    custlist.MultiSelect = False
    custlist.Items(custlistindex).Focused = True
    custlist.Items(custlistindex).Selected = True
    custlist.EnsureVisible(custlistindex)
    custlist.Focus()
    custlist.MultiSelect = True
  End Sub

  Private Sub custlist_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles custlist.Enter
    If rf = 1 And Utilfile0.windowsXP0 = "1" Then
      custlist.Refresh()
      rf = 0
    End If
    custlist.Focus()
    Eboxtext = hiddenTextBox
  End Sub

  Private Sub KeyBdBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyBdBut.Click
    ' Toggles the panel between 54 and 180 pixels.
    If listPanel.Height > 100 Then
      listPanel.Height = 54
    Else
      listPanel.Height = 180
    End If
  End Sub

  Private Sub upbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles upbut.Click
    If custlist.Items.Count = 0 Then
      Beep()
      Exit Sub
    End If
    custlist.MultiSelect = False
    custlist.Select()
    custlistindex = custlist.FocusedItem.Index
    ' At the top the index stays 0 and it beeps, but row 0 is still reselected.
    If custlistindex > 0 Then
      custlistindex = custlistindex - 1
    Else
      Beep()
    End If
    custlist.Items(custlistindex).Focused = True
    custlist.Items(custlistindex).Selected = True
    custlist.EnsureVisible(custlistindex)
    custlist.Select()

    ' Restarting Timer1 means its 300 ms interval counts from the latest move.
    Timer1.Enabled = False
    Timer1.Interval = 300
    Timer1.Enabled = True
  End Sub

  Private Sub DnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DnBut.Click
    If custlist.Items.Count = 0 Then
      Beep()
      Exit Sub
    End If
    custlist.MultiSelect = False
    custlist.Select()
    custlistindex = custlist.FocusedItem.Index
    ' At the last row the index stays put and it beeps.
    If custlistindex < custlist.Items.Count - 1 Then
      custlistindex = custlistindex + 1
    Else
      Beep()
    End If
    custlist.Items(custlistindex).Focused = True
    custlist.Items(custlistindex).Selected = True

    custlist.EnsureVisible(custlistindex)
    custlist.Select()

    Timer1.Enabled = False
    Timer1.Interval = 300
    Timer1.Enabled = True

  End Sub

  Private Sub upbut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles upbut.MouseDown
    scrollbut = 2
    Timerscroll.Enabled = True
  End Sub

  Private Sub DnBut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DnBut.MouseDown
    scrollbut = 1
    Timerscroll.Enabled = True
  End Sub

  Private Sub Timerscroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerscroll.Tick
    ' The first tick waits out the 700 ms left by the last reset, and later ticks repeat every 50
    ' ms.
    Me.Timerscroll.Interval = 50
    If scrollbut = 1 Then
      DnBut_Click(Nothing, Nothing)
    ElseIf scrollbut = 2 Then
      upbut_Click(Nothing, Nothing)
    Else
      Me.Timerscroll.Enabled = False
      Me.Timerscroll.Interval = 700
    End If
  End Sub

  ''' <summary>
  ''' Handles both buttons, ending auto-repeat and restoring the 700 ms hold delay.
  ''' </summary>
  Private Sub upbut_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles upbut.MouseUp, DnBut.MouseUp
    scrollbut = 0
    Timerscroll.Enabled = False
    custlist.MultiSelect = True
    Me.Timerscroll.Interval = 700
  End Sub

End Class
