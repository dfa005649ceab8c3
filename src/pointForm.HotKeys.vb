' Handles several parts of the sale screen: customer-card scans, confirming a scanned part, four
' pages of forty hot keys, and the title-bar buttons. Scan input is collected in keysfind. A
' lookup stores the index of the matching parttemp0 entry in plistnum, and ScanOkSame or
' ScanOkBut_Click later reads that index, so the lookup has to run first. The hot-key pages share
' hotmenu, an offset of 0, 40, 80 or 120 into hotkey0, and entries 161 to 164 hold each page's own
' caption and stock file. After an action, focus goes back to scanBox or findbox according to
' posmode.
Imports System.Media
Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

#Region "-- Custer Card --"
    ''' <summary>
    ''' Takes the account number from keysfind after the card prefix, loads that customer and fills
    ''' the customer boxes. For example, with prefix "CC" and keysfind "CC00042", Mid starts at
    ''' position 3 and takes "00042", so custrecnum is 42.
    ''' </summary>
    Private Sub CustCard()
        ' The six padding spaces keep Mid from running short when keysfind holds only the prefix.
        ' The blanks then give Val 0, which falls back to account 1 below.
        custrecnum = Val(Mid(Trim$(keysfind) & "      ", Len(Trim$(AllSetup0.custCardPre0)) + 1, 5))
        ' Any number outside 1 to custendi is replaced by account 1, and a sound or beep tells the
        ' user.
        If custrecnum < 1 Or custrecnum > custendi Then
            custrecnum = 1
            ' An Isoundoff0 of "1" selects the plain system beep instead of the WAV file.
            If posCompSetup0.Isoundoff0 <> "1" Then
                Dim player As SoundPlayer
                ' Only a failure of the sound itself is passed over.
                On Error Resume Next
                player = New SoundPlayer("POSnot.WAV")
                player.Play()
                On Error GoTo 0
            Else
                Beep()
            End If
        End If
        ' The lines below read the loaded record from custrec0.
        rwmod.loadone("ANamedata.bw1", 0, custrecnum, 10, custln)
        nameBox.Text = Trim$(custrec0.name0)
        ' A nonzero add2Tag0 selects the D-prefixed address fields instead of the main address.
        If Val(custrec0.add2Tag0) = 0 Then
            addBox.Text = Trim$(custrec0.add0)
            CityBox.Text = Trim$(custrec0.city0)
            PostBox.Text = Trim$(custrec0.post0)
        Else
            addBox.Text = Trim$(custrec0.Dadd0)
            CityBox.Text = Trim$(custrec0.Dcity0)
            PostBox.Text = Trim$(custrec0.Dpost0)
        End If
        phBox.Text = Trim$(custrec0.ph0)
        customerLabel.Text = "Account No." & custrecnum.ToString & " Customer Details"
        ' The warning label is shown for every account other than 1, which is also the fallback
        ' account.
        If custrecnum > 1 Then
            custWarnLabel.Visible = True
        Else
            custWarnLabel.Visible = False
        End If
        ' Each rate code R, W, B or T checks and highlights its own box. The other boxes lose
        ' their highlight but are not unchecked here, so an unknown code clears every highlight
        ' and leaves the checked state as it was.
        If custrec0.rate0 = "R" Then
            RetailCk.Checked = True
            RetailCk.BackgroundImage = My.Resources.butinorg
        Else
            RetailCk.BackgroundImage = Nothing
        End If
        If custrec0.rate0 = "W" Then
            WholeCk.Checked = True
            WholeCk.BackgroundImage = My.Resources.butinorg
        Else
            WholeCk.BackgroundImage = Nothing
        End If
        If custrec0.rate0 = "B" Then
            bulkCk.Checked = True
            bulkCk.BackgroundImage = My.Resources.butinorg
        Else
            bulkCk.BackgroundImage = Nothing
        End If
        If custrec0.rate0 = "T" Then
            TradeCk.Checked = True
            TradeCk.BackgroundImage = My.Resources.butinorg
        Else
            TradeCk.BackgroundImage = Nothing
        End If
        custdoneBut.Select()
        Me.BringToFront()
    End Sub
#End Region
#Region "-- Scan Ok --"
    ''' <summary>
    ''' A keysfind starting with the customer-card prefix opens the customer details. Anything else
    ''' must equal the part number at plistnum exactly, ignoring case, before the part is added.
    ''' </summary>
    Private Sub ScanOkSame()
        J = Len(Trim$(AllSetup0.custCardPre0))
        ' The non-empty test is needed because an empty prefix gives J = 0, and Mid then returns
        ' "", which would match every scan.
        If UCase(Trim$(Mid$(keysfind, 1, J))) = Trim$(AllSetup0.custCardPre0) And Trim$(AllSetup0.custCardPre0) <> "" Then
            ' The customer button's handler runs before CustCard fills in the fields.
            custBut_Click(Nothing, Nothing)
            CustCard()
        Else
            ' Only an exact match is accepted here. A prefix hit from the search in b1_MouseDown
            ' (for example "AB1" finding "AB123") fails this test and is reported as not found.
            If Trim$(UCase(keysfind)) = UCase(Trim$(parttemp0(plistnum).partnum0)) Then
                ' partrecnum is set from the matched entry before AddPartToInv runs.
                partrecnum = Val(parttemp0(plistnum).recordNum0)
                If posCompSetup0.Isoundoff0 <> "1" Then
                    Dim player As SoundPlayer
                    On Error Resume Next
                    player = New SoundPlayer("posdone.wav")
                    player.Play()
                    On Error GoTo 0
                End If
                AddPartToInv()
                ' Clearing keysfind and the box readies the screen for the next scan.
                keysfind = ""
                scanBox.Text = ""
                scanBox.Select()
            Else
                Beep()
                If posCompSetup0.Isoundoff0 <> "1" Then
                    Dim player As SoundPlayer
                    On Error Resume Next
                    player = New SoundPlayer("POSnot.WAV")
                    player.Play()
                Else
                    Beep()
                End If
                ' The unmatched text is shown in the part labels so the user can see what was
                ' rejected.
                partnumLabel.Text = keysfind
                partDesLabel.Text = "** NOT FOUND **"
                keysfind = ""
                scanBox.Text = ""
                scanBox.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Adds the part currently shown in the labels. It needs a non-blank partnumLabel, a plistnum
    ''' above 0, and a part number that starts with keysfind.
    ''' </summary>
    Private Sub ScanOkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanOkBut.Click
        If Trim$(partnumLabel.Text) = "" Then
            Beep()
            keysfind = ""
            scanBox.Text = ""
            scanBox.Select()
            Exit Sub
        End If
        If plistnum > 0 Then
            ' This is a prefix match, and only the part number is upper-cased. "AB1" matches
            ' "ab123", and an empty keysfind matches any entry, since Mid with length 0 gives "".
            If Mid$(UCase(parttemp0(plistnum).partnum0), 1, Len(keysfind)) = keysfind Then
                partrecnum = Val(parttemp0(plistnum).recordNum0)
                If posCompSetup0.Isoundoff0 <> "1" Then
                    Dim player As SoundPlayer
                    On Error Resume Next
                    player = New SoundPlayer("posdone.wav")
                    player.Play()
                    On Error GoTo 0
                End If
                AddPartToInv()
            End If
        Else
            Beep()
        End If
        ' The input is reset whether or not a part was added.
        keysfind = ""
        scanBox.Text = ""
        scanBox.Select()
        Exit Sub
    End Sub
#End Region
#Region " -- HotKey Menus --"
    ''' <summary>
    ''' Page 1 uses offset 0, so buttons 1 to 40 show entries 1 to 40. Entry 161 names the stock
    ''' file for this page. When it differs from filebox (ignoring case), the page switches to that
    ''' file and reloads the parts.
    ''' </summary>
    Private Sub m1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1.Click
        hotmenu = 0
        For I = 1 To 40
            hotbut(I).Text = Trim(hotkey0(I).caption0)
            hotbut(I).FlatAppearance.BorderColor = colorbut(Val(hotkey0(I).color0))
        Next
        ' A blank finddata0 means no file is tied to the page. A Cancel in m1_MouseDown stores "
        ' ", which trims to blank here.
        If Trim(hotkey0(161).finddata0) <> "" Then
            If Not UCase(Trim$(filebox.Text)) = UCase(Trim$(hotkey0(161).finddata0)) Then
                filebox.Text = Trim$(hotkey0(161).finddata0)
                loadparts()
            End If
        End If

        ' The active page button gets the highlighted image and the other three get the normal
        ' one.
        m1.BackgroundImage = My.Resources.butinorg
        m2.BackgroundImage = My.Resources.butlong
        m3.BackgroundImage = My.Resources.butlong
        m4.BackgroundImage = My.Resources.butlong

        ' posmode 1 focuses the scan box and posmode 3 the find box. Other modes leave focus where
        ' it is.
        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    Private Sub m2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m2.Click
        hotmenu = 40
        For I = 41 To 80
            hotbut(I - hotmenu).Text = Trim(hotkey0(I).caption0)
            hotbut(I - hotmenu).FlatAppearance.BorderColor = colorbut(Val(hotkey0(I).color0))
        Next
        If Trim(hotkey0(162).finddata0) <> "" Then
            If Not UCase(Trim$(filebox.Text)) = UCase(Trim$(hotkey0(162).finddata0)) Then
                filebox.Text = Trim$(hotkey0(162).finddata0)
                loadparts()
            End If
        End If

        m2.BackgroundImage = My.Resources.butinorg
        m1.BackgroundImage = My.Resources.butlong
        m3.BackgroundImage = My.Resources.butlong
        m4.BackgroundImage = My.Resources.butlong

        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    ''' <summary>
    ''' Page 3 covers entries 81 to 120, with its stock file in entry 163.
    ''' </summary>
    Private Sub m3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m3.Click
        hotmenu = 80
        For I = 81 To 120
            hotbut(I - hotmenu).Text = Trim(hotkey0(I).caption0)
            hotbut(I - hotmenu).FlatAppearance.BorderColor = colorbut(Val(hotkey0(I).color0))
        Next
        If Trim(hotkey0(163).finddata0) <> "" Then
            If Not UCase(Trim$(filebox.Text)) = UCase(Trim$(hotkey0(163).finddata0)) Then
                filebox.Text = Trim$(hotkey0(163).finddata0)
                loadparts()
            End If
        End If

        m3.BackgroundImage = My.Resources.butinorg
        m1.BackgroundImage = My.Resources.butlong
        m2.BackgroundImage = My.Resources.butlong
        m4.BackgroundImage = My.Resources.butlong

        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    ''' <summary>
    ''' Page 4 covers entries 121 to 160, with its stock file in entry 164.
    ''' </summary>
    Private Sub m4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m4.Click
        hotmenu = 120
        For I = 121 To 160
            hotbut(I - hotmenu).Text = Trim(hotkey0(I).caption0)
            hotbut(I - hotmenu).FlatAppearance.BorderColor = colorbut(Val(hotkey0(I).color0))
        Next
        If Trim(hotkey0(164).finddata0) <> "" Then
            If Not UCase(Trim$(filebox.Text)) = UCase(Trim$(hotkey0(164).finddata0)) Then
                filebox.Text = Trim$(hotkey0(164).finddata0)
                loadparts()
            End If
        End If

        m1.BackgroundImage = My.Resources.butlong
        m2.BackgroundImage = My.Resources.butlong
        m3.BackgroundImage = My.Resources.butlong
        m4.BackgroundImage = My.Resources.butinorg

        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub
    ''' <summary>
    ''' Adding the button's tag to hotmenu gives the hotkey0 entry. For example, tag 5 on page 3
    ''' (hotmenu 80) gives entry 85. A right click edits that entry. Any other button runs it, using
    ''' the key's own ask and find flags, then restores the defaults from setup.
    ''' </summary>
    Private Sub b1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b40.MouseDown, b39.MouseDown, b38.MouseDown, b37.MouseDown, b36.MouseDown, b35.MouseDown, b34.MouseDown, b33.MouseDown, b32.MouseDown, b31.MouseDown, b30.MouseDown, b29.MouseDown, b28.MouseDown, b27.MouseDown, b26.MouseDown, b25.MouseDown, b24.MouseDown, b23.MouseDown, b22.MouseDown, b21.MouseDown, b20.MouseDown, b19.MouseDown, b18.MouseDown, b17.MouseDown, b16.MouseDown, b15.MouseDown, b14.MouseDown, b13.MouseDown, b12.MouseDown, b11.MouseDown, b10.MouseDown, b9.MouseDown, b8.MouseDown, b7.MouseDown, b6.MouseDown, b5.MouseDown, b4.MouseDown, b3.MouseDown, b2.MouseDown, b1.MouseDown
        Dim keyIndex As Integer = Val(sender.tag) + hotmenu
        If e.Button = Windows.Forms.MouseButtons.Right Then
            HotKeyEditForm.hotindex = keyIndex
            ' After the editor closes, the current page's handler runs again so the new caption
            ' and colour appear.
            HotKeyEditForm.ShowDialog()
            If hotmenu = 0 Then m1_Click(sender, e)
            If hotmenu = 40 Then m2_Click(sender, e)
            If hotmenu = 80 Then m3_Click(sender, e)
            If hotmenu = 120 Then m4_Click(sender, e)
            Me.Show()
        Else
            If hotkey0(keyIndex).AskQut0 = "1" Then AskQutCk.Checked = True Else AskQutCk.Checked = False
            If hotkey0(keyIndex).AskPrice0 = "1" Then AskPriceCk.Checked = True Else AskPriceCk.Checked = False
            If hotkey0(keyIndex).AskDis0 = "1" Then AskDisCk.Checked = True Else AskDisCk.Checked = False
            If hotkey0(keyIndex).findpartnum0 = "1" Then partnumCk.Checked = True Else partnumCk.Checked = False
            If hotkey0(keyIndex).findpartdes0 = "1" Then descripCk.Checked = True Else descripCk.Checked = False
            If hotkey0(keyIndex).findpartcatalog0 = "1" Then catalogCk.Checked = True Else catalogCk.Checked = False
            If hotkey0(keyIndex).findpartgroup0 = "1" Then groupCk.Checked = True Else groupCk.Checked = False
            If hotkey0(keyIndex).findpartnote0 = "1" Then noteCk.Checked = True Else noteCk.Checked = False

            ' hotmode0 1 switches to scan when the stock panel is visible. Mode 2 opens find if
            ' needed and runs a find on finddata0. Mode 3 does the same but refines the current
            ' results.
            If Val(hotkey0(keyIndex).hotmode0) = 1 And stockpanel.Visible Then scanBut_Click(Nothing, Nothing)
            If Val(hotkey0(keyIndex).hotmode0) = 2 Then
                If Not stockpanel.Visible Then findBut_Click(Nothing, Nothing)
                findbox.Text = Trim(hotkey0(keyIndex).finddata0)
                findCk_Click(Nothing, Nothing)
            End If
            If Val(hotkey0(keyIndex).hotmode0) = 3 Then
                If Not stockpanel.Visible Then findBut_Click(Nothing, Nothing)
                findbox.Text = Trim(hotkey0(keyIndex).finddata0)
                refineCK_Click(Nothing, Nothing)
            End If


            If Val(hotkey0(keyIndex).hotmode0) = 1 Then
                ' An exstend0 of 1 appends finddata0 to the scan text, so several presses build
                ' one code. Otherwise the text is replaced.
                If Val(hotkey0(keyIndex).exstend0) = 1 Then scanBox.Text = scanBox.Text & Trim$(hotkey0(keyIndex).finddata0) Else scanBox.Text = Trim$(hotkey0(keyIndex).finddata0)
            End If
            ' A Precode0 of 0 looks the code up at once. A nonzero Precode0 leaves the text in
            ' scanBox for more input.
            If Val(hotkey0(keyIndex).hotmode0) = 1 And Val(hotkey0(keyIndex).Precode0) = 0 Then
                keysfind = UCase(Trim$(scanBox.Text))
                plistnum = 0
                ' A linear search picks the first part whose number starts with keysfind, so list
                ' order decides between several matches.
                For I = 1 To temparayENDI
                    If Mid$(UCase(parttemp0(I).partnum0), 1, Len(keysfind)) = keysfind Then
                        plistnum = I
                        partnumLabel.Text = parttemp0(I).partnum0
                        partDesLabel.Text = parttemp0(I).partname0
                        Exit For
                    End If
                Next
                If I = temparayENDI + 1 Then
                    Beep()
                    MsgBox("NUMBER NOT FOUND")
                    partnumLabel.Text = keysfind
                    partDesLabel.Text = "** NOT FOUND **"
                    keysfind = ""
                    scanBox.Text = ""
                    If posmode = 1 Then scanBox.Select()
                    If posmode = 3 Then findbox.Select()
                    Exit Sub
                End If
                If Val(hotkey0(keyIndex).Precode0) = 0 Then ScanOkSame()
            End If

            ' DCollateCk is restored here too, although the key never sets it.
            If posCompSetup0.IAskQut0 = "1" Then AskQutCk.Checked = True Else AskQutCk.Checked = False
            If posCompSetup0.IAskPrice0 = "1" Then AskPriceCk.Checked = True Else AskPriceCk.Checked = False
            If posCompSetup0.IAskDis0 = "1" Then AskDisCk.Checked = True Else AskDisCk.Checked = False
            If posCompSetup0.findpartnum0 = "1" Then partnumCk.Checked = True Else partnumCk.Checked = False
            If posCompSetup0.findpartdes0 = "1" Then descripCk.Checked = True Else descripCk.Checked = False
            If posCompSetup0.findpartcatalog0 = "1" Then catalogCk.Checked = True Else catalogCk.Checked = False
            If posCompSetup0.findpartgroup0 = "1" Then groupCk.Checked = True Else groupCk.Checked = False
            If posCompSetup0.findpartnote0 = "1" Then noteCk.Checked = True Else noteCk.Checked = False
            If posCompSetup0.DontCollate0 = "1" Then DCollateCk.Checked = True Else DCollateCk.Checked = False
            If posmode = 1 Then scanBox.Select()
            If posmode = 3 Then findbox.Select()
        End If
    End Sub

    Private Sub b40_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1.MouseEnter, b2.MouseEnter, b3.MouseEnter, b4.MouseEnter, b5.MouseEnter, b6.MouseEnter, b7.MouseEnter, b8.MouseEnter, b9.MouseEnter, b10.MouseEnter, b11.MouseEnter, b12.MouseEnter, b13.MouseEnter, b14.MouseEnter, b15.MouseEnter, b16.MouseEnter, b17.MouseEnter, b18.MouseEnter, b19.MouseEnter, b20.MouseEnter, b21.MouseEnter, b22.MouseEnter, b23.MouseEnter, b24.MouseEnter, b25.MouseEnter, b26.MouseEnter, b27.MouseEnter, b28.MouseEnter, b29.MouseEnter, b30.MouseEnter, b31.MouseEnter, b32.MouseEnter, b33.MouseEnter, b34.MouseEnter, b35.MouseEnter, b36.MouseEnter, b37.MouseEnter, b38.MouseEnter, b39.MouseEnter, b40.MouseEnter
        helpbox.Text = "To program Hot Keys right click on the button you wish to setup."
    End Sub

    Private Sub m1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1.MouseEnter, m2.MouseEnter, m3.MouseEnter, m4.MouseEnter
        helpbox.Text = "To program Menu Keys right click on the button you wish to setup."

    End Sub

    ''' <summary>
    ''' hotkeyShowoff = 1 records that the hot-key panel is hidden. hotkeyshow_Click sets it back to
    ''' 0.
    ''' </summary>
    Private Sub HotkeyExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HotkeyExit.Click
        HotKeyPanel.Visible = False
        hotkeyShowoff = 1
        keyPanel.Visible = True
        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    Private Sub HotkeyExit_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HotkeyExit.MouseEnter
        helpbox.Text = "Click to hide Hot Keys"
    End Sub

    ''' <summary>
    ''' A right click on a page button sets that page's stock file and caption. The tag plus 160
    ''' selects the entry that the page handlers read; for example, tag 2 gives 162, the entry read
    ''' by m2_Click.
    ''' </summary>
    Private Sub m1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles m1.MouseDown, m2.MouseDown, m3.MouseDown, m4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            CNT = 160 + Val(sender.tag)
            ' OK ties the file now in filebox to the page. Cancel, the default button, stores " "
            ' so the page uses whatever file is selected.
            If MsgBox("Press OK to set this menu to Find or Scan ONLY on the '" & UCase$(filebox.Text) & "' Stock file." & Chr(13) & "To use a different stock file select the file before changing the menu button." & Chr(13) & "Press CANCEL to not Specify a file just use the selected one.", vbOKCancel + vbInformation + vbDefaultButton2, " ") = MsgBoxResult.Cancel Then
                hotkey0(CNT).finddata0 = " "
            Else
                hotkey0(CNT).finddata0 = Trim$(filebox.Text)
            End If
            ' InputBox returns "" on Cancel, which leaves the caption unchanged.
            Rub = InputBox("Enter the Caption for this menu button", "HotKey Menu Button Change ", Trim$(hotkey0(CNT).caption0))
            If Not Rub = "" Then hotkey0(CNT).caption0 = Rub
            ' Record CNT is written once, after both the file and the caption have been changed.
            saveone("hotkeys.fil", 0, CNT, 25, hotln)
            sender.text = Trim$(hotkey0(CNT).caption0)
        Else
        End If
    End Sub
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Only presses below y = 112 in the picture call setupform.draw.
        If e.Y > 112 Then setupform.draw()
    End Sub
#End Region

    Private Sub StaffLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffLabel.Click
        ' A click on the label runs the staff button's handler.
        staffBut_Click(Nothing, Nothing)
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        ' The form is only enlarged. A side shorter than 1024 x 730 is raised to it, and a longer
        ' side keeps its size.
        If Me.Height < 730 Or Me.Width < 1024 Then
            Me.Height = Math.Max(Me.Height, 730)
            Me.Width = Math.Max(Me.Width, 1024)
        End If
        ' Focus returns to the input box for the current mode after resizing.
        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        ' An empty sale on account 1 can exit at once. Otherwise the abort runs, and the form
        ' stays open if the sale still has a total or an account above 1.
        If Val(PosTop0.total0) = 0 And CInt(Val(PosTop0.actnum0)) = 1 Then
            Me.BringToFront()
        Else
            AbortBut_Click(Nothing, Nothing)
            If Val(PosTop0.total0) <> 0 Or CInt(Val(PosTop0.actnum0)) > 1 Then
                Exit Sub
            End If
        End If

        ' In mode 4 the edited sale is re-totalled and the boxes refilled before the state is
        ' saved. In modes 5 and 7 the customer name is saved.
        If posmode = 4 Then
            editRetotal(1)
            fillboxs()
        End If
        If posmode = 7 Or posmode = 5 Then
            savecustname()
        End If

        ' Record 1 is saved to a file named after this computer, so each station keeps its own
        ' file.
        saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
        ' The pole timer is stopped and the pole display blanked with two 40-space lines. The End
        ' statement after them then ends the whole process at once.
        TimerPole.Enabled = False
        If posCompSetup0.poleOn0 = "1" Then setupform.displaypole(Space(40), Space(40), False)
        End
    End Sub

    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("posmenu.htm")
    End Sub

    Private Sub hotkeyshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hotkeyshow.Click
        ' Only the hot-key panel is shown again here; keyPanel is not hidden.
        HotKeyPanel.Visible = True
        hotkeyShowoff = 0
    End Sub
End Class
