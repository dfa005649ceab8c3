' Handles the price-rate check boxes, the staff picker and the parts browser on the point-of-sale
' form. Checking a rate box reprices every used invoice line, calling rwmod.AdjustStockAndSales
' before and after each price change, then redraws the lines and saves them. loadparts reads a
' part file into part0, loadAllParts copies the usable records into parttemp0, and resetStocklist
' sorts parttemp0 and shows it in a virtual ListView whose rows come from
' PartsList_RetrieveVirtualItem. The selection is shared through plistnum (1-based row in
' parttemp0), plistindex (0-based list row) and partrecnum (record number). Clicks, key releases
' and list resets restart Timer1 at 300 ms, and its tick reloads the focused record and fills the
' detail labels.
Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

#Region " Compare Rates Checks "

    ''' <summary>
    ''' Checking Bulk highlights the box. If the invoice total is nonzero and the user answers Yes,
    ''' each used line's sell price becomes its bulk price. Unchecking only removes the highlight
    ''' and leaves prices as they are.
    ''' </summary>
    Private Sub bulkCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bulkCk.CheckedChanged
        If custPanel.Visible = False Then Exit Sub 'Not till product load.
        If bulkCk.Checked = True Then
            bulkCk.BackgroundImage = My.Resources.butinorg
            If (Not ivTotAmt = 0D) Then
                If MsgBox("Do you wish to reset sell amounts to the Bulk rate?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Change Price Rate") = MsgBoxResult.No Then
                    Exit Sub
                End If

                ' Lines are slots 0 to 79; a blank FileName0 marks an empty slot, which is
                ' skipped.
                For I = 0 To 79
                    If Not Trim(posBot0.posItem0(I).FileName0) = "" Then
                        ' The same call is made with a final argument of 1 before Sell0 changes
                        ' and with 0 after it. Whatever it records for this item, month and year
                        ' is therefore applied to the old price and then to the new one.
                        rwmod.AdjustStockAndSales(0, posBot0.posItem0(I), "N", Val(PosTop0.month0), Val(PosTop0.year0), 1)
                        posBot0.posItem0(I).Sell0 = posBot0.posItem0(I).Bulk0
                        rwmod.AdjustStockAndSales(0, posBot0.posItem0(I), "N", Val(PosTop0.month0), Val(PosTop0.year0), 0)
                    End If
                Next
                fillboxs()
                ' The repriced lines are written back to this computer's Curbot file once the
                ' boxes are refilled.
                rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
            End If
        Else
            bulkCk.BackgroundImage = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the Bulk box, but sell prices are taken from Wholesale0.
    ''' </summary>
    Private Sub WholeCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WholeCk.CheckedChanged
        If custPanel.Visible = False Then Exit Sub 'Not till product load.
        If WholeCk.Checked = True Then
            WholeCk.BackgroundImage = My.Resources.butinorg
            If (Not ivTotAmt = 0D) Then

                If MsgBox("Do you wish to reset sell amounts to the Wholesale rate?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Change Price Rate") = MsgBoxResult.No Then
                    Exit Sub
                End If
                For I = 0 To 79
                    If Not Trim(posBot0.posItem0(I).FileName0) = "" Then
                        rwmod.AdjustStockAndSales(0, posBot0.posItem0(I), "N", Val(PosTop0.month0), Val(PosTop0.year0), 1)
                        posBot0.posItem0(I).Sell0 = posBot0.posItem0(I).Wholesale0
                        rwmod.AdjustStockAndSales(0, posBot0.posItem0(I), "N", Val(PosTop0.month0), Val(PosTop0.year0), 0)
                    End If
                Next

                fillboxs()
                rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
            End If
        Else
            WholeCk.BackgroundImage = Nothing
        End If

    End Sub

#End Region

#Region " Bar Code Scanning "

    ''' <summary>
    ''' When customer asking is on, the customer screen opens first. The customer list follows only
    ''' for a new invoice with a zero total when the list setting is on; otherwise scanning starts
    ''' directly. newInv is cleared afterwards, so the list pops up once per new invoice.
    ''' </summary>
    Private Sub staffOKBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles staffOKBut.Click
        If posCompSetup0.CustomerAsk0 = "1" Then 'new orders
            custBut_Click(Nothing, Nothing)
            If Val(PosTop0.total0) = 0 And posCompSetup0.Customerlistshow0 = "1" And newInv = 1 Then
                CustListBut_Click(Nothing, Nothing) 'bring up screen with list 
            End If
        Else
            scanBut_Click(Nothing, Nothing) 'Not customer.  No invoice
        End If
        newInv = 0
    End Sub

    Private Sub UserChangeBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserChangeBut.Click
        ' Combo index H maps to User0(H + 1), because User0 is used from 1.
        H = salesCombo.SelectedIndex 'Selected user
        If H = -1 Then
            Beep()
            MsgBox("Select a place in the list to change First.")
            Exit Sub
        End If
        ' The input box starts with the current name. An empty or cancelled answer leaves the name
        ' unchanged, but the record is still rewritten below.
        Rub = BCaseF(InputBox(" Type in Sales Person's Name in 14 characters ", "Change Sales person", User0(H + 1).username0))
        If Not Rub = "" Then
            User0(H + 1).username0 = Rub
            salesCombo.Items(H) = User0(H + 1).userNum0 & " - " & User0(H + 1).username0
        End If
        ' The user's record number in UserName.fil is H + 1.
        rwmod.saveone("UserName.fil", 0, (H + 1), 4, Userln)
    End Sub

    ''' <summary>
    ''' Makes the selected person this computer's default user.
    ''' </summary>
    Private Sub saveUserBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveUserBut.Click
        H = salesCombo.SelectedIndex   'use order to save data
        If H = -1 Then Beep() : Exit Sub

        ' The setup record is read fresh from disk so that only user0 changes and the other fields
        ' are written back as stored.
        rwmod.loadone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln) 'reload pinsetup#.fil
        ' The number is stored as two digits, so a userNum0 of "7" is saved as "07".
        pinSetup0.user0 = Format(Val(User0(H + 1).userNum0), "00")  'Insert  into RAM  
        rwmod.saveone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln) 'rewrite pinsetup#.fil
    End Sub


    ''' <summary>
    ''' Type-ahead search for the staff combo. Enter confirms the choice, Space clears the search
    ''' text, and digit and letter keys add to keysfind before the list is searched.
    ''' </summary>
    Private Sub salesCombo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles salesCombo.KeyDown
        Dim wrong As Integer
        Dim letter As String
        If e.KeyData = Keys.Enter Then
            staffOKBut_Click(Nothing, Nothing)
            Exit Sub
        ElseIf e.KeyData = Keys.Space Then
            keysfind = ""
            helpbox.Text = ""
        End If
        ' D0 (48) to NumPad9 (105) covers the digit keys, A to Z (65 to 90) and the number pad
        ' keys, plus a few keys that lie between them.
        If (e.KeyValue < Keys.D0 Or e.KeyValue > Keys.NumPad9) Then Exit Sub 'Number or letter
        If e.KeyValue >= Keys.NumPad0 Then  'Number pad key.
            ' Number-pad codes sit 48 above the digit characters, so NumPad5 (101) becomes
            ' Chr(53), "5". Letter key codes equal their uppercase character codes.
            letter = Chr(e.KeyValue - 48)
        Else
            letter = Chr(e.KeyCode)
        End If
        keysfind = keysfind & letter
        ' Suppressing the key stops the combo's own key handling from also moving the selection.
        e.SuppressKeyPress = True
        wrong = 0
SearchNames:
        helpbox.Text = keysfind
        H = -1 'Can be Zero
        'Find only names that begin with keysfind
        For I = H + 1 To salesCombo.Items.Count - 1
            ' Entries read "number - name". The first test matches typed digits against the staff
            ' number at the start of the entry. The second test compares from character 6, where
            ' the name begins after a two-digit number and " - ", so "SM" finds "07 - Smith". The
            ' Space(30) padding keeps Left and Mid from running short on brief entries.
            If Strings.Left(Trim(salesCombo.Items(I)) & Space(30), Len(keysfind)) = keysfind Then 'staff names all start with number so counts as just name
                H = I
                GoTo ShowMatch
            ElseIf Mid(UCase(Trim(salesCombo.Items(I))) & Space(30), 6, Len(keysfind)) = keysfind Then 'Find any name not just begining
                H = I
                GoTo ShowMatch
            End If
        Next
ShowMatch:
        salesCombo.SelectedIndex = H
        ' When nothing matches, the search is retried once using only the last key, so a new
        ' letter starts a fresh search. wrong prevents a second retry, and the selection is left
        ' at -1.
        If H = -1 And wrong = 0 Then
            keysfind = letter
            wrong = 1
            Beep()
            GoTo SearchNames
        End If
    End Sub

    Private Sub StaffupBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffupBut.Click
        ' Moves up one entry and beeps at the top.
        If salesCombo.SelectedIndex > 0 Then
            salesCombo.SelectedIndex = salesCombo.SelectedIndex - 1
        Else
            Beep()
        End If
    End Sub

    Private Sub staffDnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles staffDnBut.Click
        ' Stops at index 49, the fiftieth entry, whatever the item count is.
        If salesCombo.SelectedIndex < 49 Then
            salesCombo.SelectedIndex = salesCombo.SelectedIndex + 1
        Else
            Beep()
        End If
    End Sub

    Private Sub LockStaffCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockStaffCk.Click
        ' When a PIN change is set, the password dialog must be passed in mode 12. A result of 0
        ' restores the box from the saved StaffLocked0 and saves nothing.
        If Not Val(pinSetup0.pinChange0) = 0 Then
            PasswordForm.Label2.Text = "GarroNex Change Pin"
            password = 12
            PasswordForm.ShowDialog()
            ' Reshows and raises the form after the modal dialog closes.
            Me.Show()
            Me.BringToFront()
            If password = 0 Then
                If Val(posCompSetup0.StaffLocked0) > 0 Then
                    LockStaffCk.Checked = True
                Else
                    LockStaffCk.Checked = False
                End If
                Exit Sub
            End If
        End If
        If LockStaffCk.Checked = True Then
            posCompSetup0.StaffLocked0 = "1"
        Else
            posCompSetup0.StaffLocked0 = "0"
        End If
        ' Locking staff forces staff asking off and disables its box until the lock is removed.
        If LockStaffCk.Checked = True Then
            staffCk.Checked = False
            staffCk.Enabled = False
        Else
            staffCk.Enabled = True
        End If
        rwmod.saveone("posSetup" & computer & ".fil", 0, 1, 17, posCompSetupln)

    End Sub

    Private Sub staffCk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles staffCk.Click
        ' Records whether staff are asked for, and saves the setup at once.
        If staffCk.Checked = True Then
            posCompSetup0.StaffAsk0 = "1"
        Else
            posCompSetup0.StaffAsk0 = "0"
        End If
        rwmod.saveone("posSetup" & computer & ".fil", 0, 1, 17, posCompSetupln)
    End Sub
#End Region

#Region " Find Parts "

    Public Sub loadparts()
        ' With errors skipped, a failed read still falls through to loadAllParts, which refilters
        ' whatever part0 already holds.
        On Error Resume Next
        Cursor = Cursors.WaitCursor
        FileListBox.Visible = False
        filebox.Enabled = True

        ' A blank file box loads no file, and the parts already in memory are refiltered.
        If Not Trim(filebox.Text) = "" Then
            FILENAME = BCaseF(Trim(filebox.Text))
            Cursor = Cursors.WaitCursor
            rwmod.LOADpartFile(FILENAME & ".Pbf", partarayENDI, 416)

            Cursor = Cursors.Default
        End If
        loadAllParts()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Copies the usable records from part0 into parttemp0, counting from 1. Records whose part
    ''' number is blank, starts with a NUL character or is just "[" are skipped, and temparayENDI
    ''' ends as the number copied.
    ''' </summary>
    Public Sub loadAllParts()
        Cursor = Cursors.WaitCursor
        ' parttemp0 is sized with 500 spare slots beyond the part count.
        ReDim parttemp0(partarayENDI + 500)
        temparayENDI = 0
        For I = 1 To partarayENDI
            If Not Trim(part0(I).partnum0) = "" And Not Mid(Trim(part0(I).partnum0), 1, 1) = Chr(0) _
                And Not Trim(part0(I).partnum0) = "[" Then
                temparayENDI = temparayENDI + 1
                parttemp0(temparayENDI) = part0(I)
            End If
        Next
        Cursor = Cursors.Default
    End Sub

    Private Sub PartsList_RetrieveVirtualItem(ByVal sender As Object, ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles PartsList.RetrieveVirtualItem
        On Error Resume Next
        ' The list's 0-based ItemIndex maps to parttemp0(ItemIndex + 1); the first column shows
        ' the record number.
        e.Item = New ListViewItem(parttemp0(e.ItemIndex + 1).recordNum0 & " ")

        If Not Trim(parttemp0(e.ItemIndex + 1).LinkPartNum0) = "" Then
            e.Item.ForeColor = RGB(255, 118, 0) 'Orange
        Else
            ' Colour rules: a linked part is orange. With no normal holding, a part is gray when
            ' in stock and firebrick otherwise. With a holding, a part is dark green when stock is
            ' below the reorder level, gray at or above it, and red at zero. For example, NormHeld
            ' 10, ReOrderAt 5 and Stock 3 gives dark green.
            If Val(parttemp0(e.ItemIndex + 1).NormHeld0) = 0 Then
                If Val(parttemp0(e.ItemIndex + 1).Stock0) > 0 Then
                    e.Item.ForeColor = RGB(74, 74, 74) 'gray
                Else
                    e.Item.ForeColor = Color.Firebrick
                End If

            Else
                If Val(parttemp0(e.ItemIndex + 1).Stock0) > 0 Then
                    If Val(parttemp0(e.ItemIndex + 1).Stock0) < Val(parttemp0(e.ItemIndex + 1).ReOrderAt0) Then
                        e.Item.ForeColor = Color.DarkGreen
                    Else
                        e.Item.ForeColor = RGB(74, 74, 74) 'gray
                    End If
                Else
                    e.Item.ForeColor = Color.Red 'Need To Order
                End If
            End If
        End If

        ' Rows are striped from row 1, so the first row is light green and the second is white.
        If (e.ItemIndex + 1) Mod 2 = 0 Then
            ' Even.
            e.Item.BackColor = Color.FromArgb(255, 255, 255) 'White
        Else
            ' Odd.
            e.Item.BackColor = Color.FromArgb(233, 245, 223) 'light green
        End If

        ' A rollback code overrides the stripe colour.
        If Val(parttemp0(e.ItemIndex + 1).RollBackCode0) > 0 Then  'Rollback
            e.Item.BackColor = Color.FromArgb(230, 255, 255)
        End If

        e.Item.SubItems.Add(Trim(parttemp0(e.ItemIndex + 1).partnum0) & " ")
        e.Item.SubItems.Add(Trim(parttemp0(e.ItemIndex + 1).partname0) & " ")
        e.Item.SubItems.Add(" " & Trim(parttemp0(e.ItemIndex + 1).catalogNum0) & " ")

        ' The price column follows the first checked box in the order Wholesale, Bulk, Trade,
        ' Retail, and shows "0" when none is checked. "0.00##" shows 2 to 4 decimals: 3.5 shows as
        ' 3.50 and 1.23456 as 1.2346.
        If WholeCk.Checked = True Then
            e.Item.SubItems.Add(CY & Format(Val(parttemp0(e.ItemIndex + 1).wholeSale0), "0.00##"))
        ElseIf bulkCk.Checked = True Then
            e.Item.SubItems.Add(CY & Format(Val(parttemp0(e.ItemIndex + 1).Bulk0), "0.00##"))
        ElseIf TradeCk.Checked = True Then
            e.Item.SubItems.Add(CY & Format(Val(parttemp0(e.ItemIndex + 1).Trade0), "0.00##"))
        ElseIf RetailCk.Checked = True Then
            e.Item.SubItems.Add(CY & Format(Val(parttemp0(e.ItemIndex + 1).Retail0), "0.00##"))
        Else
            e.Item.SubItems.Add("0")
        End If

    End Sub

    Public Sub resetStocklist()
        On Error Resume Next

        ' plistnum falls back to row 1 when it is unset or beyond the current count, for example
        ' after a narrower search.
        If plistnum = 0 Or plistnum > temparayENDI Then plistnum = 1
        PartsList.BeginUpdate()
        ' The rows are sorted by the column number in sort; a single row needs no sorting.
        If temparayENDI > 1 Then rwmod.ArraySort(parttemp0, sort, 1, temparayENDI)
        ' After sorting, the row holding partrecnum is found so the same part stays selected. If
        ' it is absent, the clamped plistnum is used.
        For I = 1 To temparayENDI
            If partrecnum = Val(parttemp0(I).recordNum0) Then
                plistnum = I
                Exit For
            End If
        Next
        PartsList.VirtualListSize = temparayENDI
        plistindex = plistnum - 1
        PartsList.Items(plistindex).Focused = True
        PartsList.Items(plistindex).Selected = True
        Rub = Trim(findbox.Text)
        If Rub = "" Then Rub = "All in file"
        ' Column 2's heading shows the row count and the search text, with a star when it is the
        ' sort column.
        If sort = 2 Then
            PartsList.Columns(2).Text = " *    Part Description          ( " & temparayENDI.ToString & " = " & Rub & " )"
        Else
            PartsList.Columns(2).Text = "      Part Description          ( " & temparayENDI.ToString & " = " & Rub & " )"
        End If
        ' Scrolling to the selection happens only when sorting by one of the first four columns.
        If sort < 4 Then PartsList.EnsureVisible(plistindex)
        PartsList.EndUpdate()
        Timer1.Enabled = False 'hide changes due to partslist having focus when it shouldn't...
        Timer1.Interval = 300
        Timer1.Enabled = True

    End Sub


    Private Sub FileListBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FileListBox.KeyDown
        ' Enter acts the same as a double-click.
        If e.KeyData = Keys.Enter Then FileListBox_DoubleClick(sender, e) 'Handles Return key

    End Sub

    Private Sub FileListBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileListBox.DoubleClick
        On Error Resume Next

        ' Choosing a file removes its last four characters, so "Stock.Pbf" becomes "Stock". The
        ' name is saved as PartFileName0, loaded and shown, and focus returns to the scan box.
        If FileListBox.SelectedIndex > -1 And Not Trim(FileListBox.Text) = "" Then
            Dim fileNam As String = Trim(FileListBox.Text)
            fileNam = Mid(fileNam, 1, Len(fileNam) - 4)
            fileNam = BCaseF(fileNam)
            filebox.Text = fileNam
            posCompSetup0.PartFileName0 = fileNam
            rwmod.saveone("posSetup" & computer & ".fil", 0, 1, 17, posCompSetupln) 'We record the PartFileName0 so we load the right part file at the right time.
            loadparts()
            resetStocklist()
            FileListBox.Visible = False
            filebox.Enabled = True
            popupBut()
            If scanPanel.Visible = True Then scanBut.BackgroundImage = My.Resources.butbarIn
            scanBox.Select()
        Else
            FileListBox.Visible = False
            filebox.Enabled = True
            MsgBox("No File was selected")
        End If
    End Sub
#End Region

#Region " Scanning Parts "

    Private Sub findbox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles findbox.Enter
        ' Makes the find box the target of the on-screen keypad, which keyenter 6 selects, and
        ' shows the keypad.
        Eboxtext = CType(sender, TextBox)

        keyenter = 6
        keyPanel.Visible = True


    End Sub

    ''' <summary>
    ''' Switches to the stock panel alone, sets posmode 3, clears the search and reruns it through
    ''' findCk_Click.
    ''' </summary>
    Private Sub findBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles findBut.Click
        popupBut()
        custPanel.Visible = False
        stockpanel.Visible = True
        scanPanel.Visible = False
        toolsPanel.Visible = False
        itemPanel.Visible = False
        posmode = 3
        findbox.Text = ""
        findCk_Click(Nothing, Nothing)
        findbox.Select()
    End Sub

    ''' <summary>
    ''' Runs once, 300 ms after the last click, key release or reset. It rereads the focused record
    ''' from the part file and stores it both in its parttemp0 row and in part0 at its record
    ''' number, then fills the detail labels.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If PartsList.SelectedIndices.Count > 0 Then
            plistindex = PartsList.FocusedItem.Index
            plistnum = plistindex + 1
            partrecnum = Val(parttemp0(plistnum).recordNum0)


            rwmod.loadone(FILENAME & ".Pbf", partarayENDI, partrecnum, 1, 416)
            parttemp0(plistnum) = partrec0
            part0(partrecnum) = partrec0
            stocklabel.Text = partrec0.Stock0
            PointListLabel.Text = partrec0.Points0
            binLabel.Text = partrec0.bin0
            DateLabel.Text = partrec0.PartDate0
            retailLabel.Text = CY & Format(Val(partrec0.Retail0), "0.00##")
            GroupLabel.Text = partrec0.groupNam0
            ' Errors are skipped from here on, so only the picture steps tolerate failure.
            On Error Resume Next
            Dim extensionname As String = UCase(Trim(parttemp0(plistnum).partpict0))
            ' The extension is the text after the last dot. A name with no dot is kept whole.
            extensionname = extensionname.Substring(extensionname.LastIndexOf(".") + 1)
            ' A match must start after position 1, and each listed extension sits after a dash. A
            ' blank picture name gives an empty extension, for which InStr returns 1, so the
            ' placeholder image is shown.
            If InStr("-GIF-JPG-JPEG-BMP-WMF-PNG-ICO", extensionname) > 1 Then
                PictureBox2.Visible = True
                PictureBox2.ImageLocation = NetPath & "Pictures\" & Trim(parttemp0(plistnum).partpict0)
                PictureBox2.Load()
            Else
                PictureBox2.Visible = True
                PictureBox2.Image = My.Resources.no
            End If

        End If
        Timer1.Enabled = False 'hide changes due to timer having focus when it shouldn't...
    End Sub

    Private Sub PartsList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartsList.Click

        ' Restarting the timer on each click means only the last click within 300 ms loads
        ' details.
        Timer1.Enabled = False 'hide changes due to timer having focus when it shouldn't...
        Timer1.Interval = 300
        Timer1.Enabled = True
    End Sub

#End Region

#Region " Scan by Sort "

    'Sort and change record so we click on correct part.
    Private Sub PartsList_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles PartsList.ColumnClick
        ' The star moves from the old sort column heading, whose first character is dropped, to
        ' the new one. The focused part's record number is kept so resetStocklist reselects that
        ' part after re-sorting.
        If PartsList.Items.Count = 0 Then Exit Sub

        PartsList.Columns(sort).Text = Mid(PartsList.Columns(sort).Text, 2, Len(PartsList.Columns(sort).Text) - 1)
        sort = e.Column
        PartsList.Columns(sort).Text = "*" & PartsList.Columns(sort).Text
        plistindex = PartsList.FocusedItem.Index
        plistnum = plistindex + 1
        partrecnum = Val(parttemp0(plistnum).recordNum0)
        If PartsList.Items.Count > 1 Then resetStocklist()
    End Sub

#End Region

#Region " Keyboard "

    Private Sub PartsList_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PartsList.MouseClick
        ' Stores the clicked row in all three selection values for later handlers.
        plistindex = PartsList.FocusedItem.Index
        plistnum = plistindex + 1
        partrecnum = Val(parttemp0(plistnum).recordNum0)
    End Sub

    Private Sub PartsList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartsList.DoubleClick

        ' Adds the focused part to the invoice and clears the search. When FindRetCk is checked,
        ' it also returns to the scan screen.
        plistindex = PartsList.FocusedItem.Index
        plistnum = plistindex + 1
        partrecnum = Val(parttemp0(plistnum).recordNum0)
        AddPartToInv()
        findbox.Text = ""
        findbox.SelectAll()
        If FindRetCk.Checked = True Then scanBut_Click(Nothing, Nothing)
    End Sub

    Private Sub PartsList_ItemSelectionChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles PartsList.ItemSelectionChanged

    End Sub
    Private Sub PartsList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PartsList.KeyDown
        ' The left and right arrows send focus back to the find box with its text selected.
        If e.KeyData = Keys.Left Or e.KeyData = Keys.Right Then
            findbox.Select()
            findbox.SelectAll()
        End If
    End Sub

    Private Sub PartsList_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PartsList.KeyPress
        'stops search for key in NextList and then searches from begining at next key press.
CheckKey:
        ' Printable keys build a part-number prefix. If the current row still matches, it stays
        ' selected; otherwise the search starts from the first row. On a first miss, the prefix is
        ' cleared and the key is retried alone (repeat = 1). A second miss in a row beeps, clears
        ' the prefix and stops.
        If Asc(e.KeyChar) < 32 Or Asc(e.KeyChar) > 126 Then  'allow characters 32 to 126
            keysfind = ""
            typedIn = ""
            Exit Sub
        End If
        keysfind = keysfind & e.KeyChar
        If Not Mid(UCase(parttemp0(plistnum).partnum0), 1, Len(keysfind)) = UCase(keysfind) Then 'if past last
            For I = 1 To temparayENDI
                If Mid(UCase(parttemp0(I).partnum0), 1, Len(keysfind)) = UCase(keysfind) Then
                    plistnum = I
                    repeat = 0
                    Exit For
                End If
            Next
            If I = temparayENDI + 1 Then
                If repeat = 1 Then
                    keysfind = ""
                    Beep()
                    repeat = 0
                    typedIn = typedIn & e.KeyChar
                    e.KeyChar = ""
                    Exit Sub
                Else
                    Beep()
                    keysfind = ""
                    repeat = 1
                    GoTo CheckKey
                End If
            End If
        End If
        typedIn = typedIn & e.KeyChar
        e.KeyChar = ""

        plistindex = plistnum - 1
        PartsList.Items(plistindex).Focused = True
        PartsList.Items(plistindex).Selected = True
        PartsList.EnsureVisible(plistindex)

    End Sub

    Private Sub PartsList_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PartsList.KeyUp

        ' Any key release restarts the detail timer. Enter then adds the part as a double-click
        ' would, and Escape leaves the find screen.
        Timer1.Enabled = False 'hide changes due to timer having focus when it shouldn't...
        Timer1.Interval = 300
        Timer1.Enabled = True
        If e.KeyData = Keys.Enter Then
            e.SuppressKeyPress = True
            PartsList_DoubleClick(Nothing, Nothing)

        ElseIf e.KeyData = Keys.Escape Then
            e.SuppressKeyPress = True
            ExitFindBut_Click(Nothing, Nothing)

        End If

    End Sub

#End Region

End Class
