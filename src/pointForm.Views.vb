' Routes the point-of-sale form between its screens: the scan and item screen, the staff panel,
' the customer panel, the setup dialog and the stock file list. Function keys in the KeyDown
' handler call the same Click handlers the buttons use, so keyboard and mouse share one set of
' transitions. Each switch first closes an open file list, resets the left-side button images
' through popupBut and marks the chosen one. It then finishes whatever the old posmode left open
' (mode 4 is retotalled and its bottom line saved, and modes 5 or 7 save the customer name) before
' setting the new posmode. The posmode values set here are 1 for scanning, 5 for staff, 7 for
' customers and 8 while setup is open.
Imports Microsoft.Win32
Imports System.Net.Sockets
Imports RareFind.DigitalDocumentCreation
Imports C1.Win.C1Spell

Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

    'not a actual click button calls the finditems form click it
    Private Sub pointForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        'hotkeys
        If e.KeyCode = Keys.F1 Then
            ' Each hotkey calls a button's Click handler with Nothing arguments so keys and clicks
            ' share one path, and SuppressKeyPress keeps the key from also reaching the focused
            ' control.
            e.SuppressKeyPress = True
            helpBut_Click(Nothing, Nothing)
        End If

        If e.KeyCode = Keys.F2 Then
            e.SuppressKeyPress = True
            ' F2 calls draw on setupform directly, without the dialog or the pin check that
            ' setupBut_Click applies.
            setupform.draw()
        End If

        If e.KeyCode = Keys.F5 Then
            e.SuppressKeyPress = True
            staffBut_Click(Nothing, Nothing)
        End If

        If e.KeyCode = Keys.F6 Then
            e.SuppressKeyPress = True
            scanBut_Click(Nothing, Nothing)
        End If
        ' F7 opens the customer panel only while it is hidden. Any other key, and F7 with the
        ' panel open, falls into the Else branch, where each block tests panel visibility as it is
        ' at this moment.
        If e.KeyCode = Keys.F7 And custPanel.Visible = False Then
            e.SuppressKeyPress = True
            custBut_Click(Nothing, Nothing)
        Else
            If e.KeyCode = Keys.F8 Then
                e.SuppressKeyPress = True
                setupBut_Click(Nothing, Nothing)
            End If
            If e.KeyCode = Keys.F9 Then
                e.SuppressKeyPress = True
                payBut_Click(Nothing, Nothing)
            End If

            ' This is the scan screen, with the item list and scan panel both showing. F4 and the
            ' find keys exit at once so no later block acts on the same key.
            If itemPanel.Visible = True And scanPanel.Visible = True Then
                If e.KeyCode = Keys.F4 Then
                    e.SuppressKeyPress = True
                    editBut_Click(Nothing, Nothing)
                    Exit Sub
                ElseIf e.KeyCode = Keys.Add Or (e.KeyCode = Keys.Oemplus And e.Shift = True) Then
                    e.SuppressKeyPress = True
                    scanBox.Text = ""
                    findbox.Text = ""
                    refineCK_Click(Nothing, Nothing)
                    findBut_Click(Nothing, Nothing)
                    Exit Sub
                ElseIf e.KeyCode = Keys.Oemplus Or e.KeyCode = Keys.F3 Then
                    e.SuppressKeyPress = True
                    scanBox.Text = ""
                    findbox.Text = ""
                    findCk_Click(Nothing, Nothing)
                    findBut_Click(Nothing, Nothing)
                End If
                ' Setting Checked in code does not raise Click, so after the box is flipped its
                ' handler is called by hand with the box as sender. For example, F10 with QtyNCk
                ' unchecked leaves it checked and runs QtyNCk_Click.
                If e.KeyCode = Keys.F10 Then
                    e.SuppressKeyPress = True
                    If QtyNCk.Checked = True Then
                        QtyNCk.Checked = False
                    Else
                        QtyNCk.Checked = True
                    End If
                    QtyNCk_Click(QtyNCk, Nothing)
                End If
                If e.KeyCode = Keys.F11 Then
                    e.SuppressKeyPress = True
                    If PriceNxCk.Checked = True Then
                        PriceNxCk.Checked = False
                    Else
                        PriceNxCk.Checked = True
                    End If
                    PriceNxCk_Click(PriceNxCk, Nothing)
                End If
                If e.KeyCode = Keys.F12 Then
                    e.SuppressKeyPress = True
                    If DiscountNxCk.Checked = True Then
                        DiscountNxCk.Checked = False
                    Else
                        DiscountNxCk.Checked = True
                    End If
                    DiscountNxCk_Click(DiscountNxCk, Nothing)
                End If
                ' The arrow keys are suppressed, so they open edit mode instead of moving any
                ' selection.
                If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                    e.SuppressKeyPress = True
                    editBut_Click(Nothing, Nothing)
                End If
            End If

            If custPanel.Visible = True Then
                If e.KeyCode = Keys.Escape Then
                    e.SuppressKeyPress = True
                    custdoneBut_Click(Nothing, Nothing)
                    Exit Sub
                ElseIf e.KeyData = Keys.F7 Then
                    ' This is reached only with the customer panel open, because the outer test
                    ' sends F7 to custBut_Click when the panel is hidden. KeyData matches only
                    ' plain F7 with no modifiers, and the key is not suppressed here.
                    CustListBut_Click(Nothing, Nothing)
                End If
            End If

            If staffPanel.Visible = True Then
                If e.KeyCode = Keys.Escape Then
                    e.SuppressKeyPress = True
                    staffOKBut_Click(Nothing, Nothing)
                    Exit Sub
                End If
            End If

            ' With the item list shown without the scan panel, F4 and Escape both take the same
            ' path through editBut_Click.
            If itemPanel.Visible = True And scanPanel.Visible = False Then
                If e.KeyCode = Keys.F4 Then
                    e.SuppressKeyPress = True
                    editBut_Click(Nothing, Nothing)
                End If
                If e.KeyCode = Keys.Escape Then
                    e.SuppressKeyPress = True
                    editBut_Click(Nothing, Nothing)
                End If
            End If

            ' The stock panel gets the same refine/find and F10 to F12 toggles, but it only
            ' switches the search kind, without clearing the boxes or calling findBut_Click.
            If stockpanel.Visible = True Then
                If e.KeyCode = Keys.Add Or (e.KeyCode = Keys.Oemplus And e.Shift = True) Then
                    e.SuppressKeyPress = True
                    refineCK_Click(Nothing, Nothing)
                    Exit Sub
                ElseIf e.KeyCode = Keys.Oemplus Then
                    e.SuppressKeyPress = True
                    findCk_Click(Nothing, Nothing)
                End If
                If e.KeyCode = Keys.F10 Then
                    e.SuppressKeyPress = True
                    If QtyNCk.Checked = True Then
                        QtyNCk.Checked = False
                    Else
                        QtyNCk.Checked = True
                    End If
                    QtyNCk_Click(QtyNCk, Nothing)
                End If
                If e.KeyCode = Keys.F11 Then
                    e.SuppressKeyPress = True
                    If PriceNxCk.Checked = True Then
                        PriceNxCk.Checked = False
                    Else
                        PriceNxCk.Checked = True
                    End If
                    PriceNxCk_Click(PriceNxCk, Nothing)
                End If
                If e.KeyCode = Keys.F12 Then
                    e.SuppressKeyPress = True
                    If DiscountNxCk.Checked = True Then
                        DiscountNxCk.Checked = False
                    Else
                        DiscountNxCk.Checked = True
                    End If
                    DiscountNxCk_Click(DiscountNxCk, Nothing)
                End If
            End If
        End If
    End Sub
    'buts are on the left to go button color dos not do it many times
    Private Sub popupBut()
        ' Every switch handler calls this first and then sets only its own button to butbarIn, so
        ' only the chosen button looks pressed.
        AbortBut.BackgroundImage = My.Resources.butbar1
        scanBut.BackgroundImage = My.Resources.butbar1
        staffBut.BackgroundImage = My.Resources.butbar1
        custBut.BackgroundImage = My.Resources.butbar1
        setupBut.BackgroundImage = My.Resources.butbar1
        stockfilebut.BackgroundImage = My.Resources.butbar1
    End Sub

    Private Sub scanBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scanBut.Click
        popupBut()
        scanBut.BackgroundImage = My.Resources.butbarIn
        ' An open file list is closed through its double-click handler, the same first step the
        ' other switch handlers take.
        If FileListBox.Visible = True Then
            FileListBox_DoubleClick(sender, e)
        End If

        custPanel.Visible = False
        stockpanel.Visible = False
        staffPanel.Visible = False

        scanPanel.Visible = True
        toolsPanel.Visible = True
        itemPanel.Visible = True

        ' The hotkey panel is shown only when hotkeyShowoff is 0, and any other value leaves its
        ' visibility as it was.
        If hotkeyShowoff = 0 Then
            HotKeyPanel.Visible = True
        End If

        If posmode = 3 Then
            loadAllParts()
        End If

        ' Leaving mode 4 retotals, swaps editokBut back to editBut, refills the boxes and writes
        ' the bottom line to Curbot plus the computer value plus .pos. The same block appears in
        ' the staff, customer, setup and file-list handlers and must stay in step with them.
        If posmode = 4 Then
            editRetotal(1)
            editBut.Visible = True
            editokBut.Visible = False
            fillboxs()
            rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
        End If
        If posmode = 7 Or posmode = 5 Then
            savecustname()
        End If
        ' posmode is set only after the cleanup above, because those checks need the old value.
        posmode = 1
        keyPanel.Visible = True
        hotkeyshow.Visible = True
        ' The search state is cleared and focus is put in scanBox so the next scan starts fresh.
        scanBox.Text = ""
        keysfind = ""
        scanBox.Select()
    End Sub

    Private Sub staffBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles staffBut.Click
        ' The pin prompt applies only when LockStaffCk is ticked and the stored pin has a nonzero
        ' numeric value, since Val gives 0 for empty or non-numeric text. PasswordForm reports
        ' through the shared password field: it is set to 12 before the dialog opens, and a result
        ' of 0 cancels.
        If LockStaffCk.Checked = True Then
            If Val(pinSetup0.pinChange0) <> 0 Then
                PasswordForm.Label2.Text = "GarroNex Change Pin"
                password = 12
                PasswordForm.ShowDialog()
                Me.BringToFront()
                ' A cancel returns before any panel or button changes, so the current screen stays
                ' as it was.
                If password = 0 Then
                    Exit Sub
                End If
            End If
        End If

        If FileListBox.Visible = True Then
            FileListBox_DoubleClick(sender, e)
        End If

        popupBut()
        staffBut.BackgroundImage = My.Resources.butbarIn

        custPanel.Visible = False
        staffPanel.Visible = True
        stockpanel.Visible = False
        scanPanel.Visible = False
        toolsPanel.Visible = False
        itemPanel.Visible = False
        keyPanel.Visible = False
        HotKeyPanel.Visible = False

        If posmode = 4 Then
            editRetotal(1)
            fillboxs()
            editBut.Visible = True
            editokBut.Visible = False
            rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
        End If
        ' Only customer mode 7 saves the name here, and pressing the button again while already in
        ' mode 5 does not save it.
        If posmode = 7 Then
            savecustname()
        End If
        posmode = 5
        hotkeyshow.Visible = False
        salesCombo.Select()
    End Sub

    ''' <summary>
    ''' This also runs when the customer name label is clicked.
    ''' </summary>
    Private Sub custBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custBut.Click, CustNameLabel.Click
        If FileListBox.Visible = True Then
            FileListBox_DoubleClick(sender, e)
        End If
        popupBut()

        custBut.BackgroundImage = My.Resources.butbarIn

        custPanel.Left = 1
        custPanel.Top = 50
        scanPanel.Visible = False
        toolsPanel.Visible = False
        itemPanel.Visible = False
        stockpanel.Visible = False
        staffPanel.Visible = False

        custPanel.Visible = True
        HotKeyPanel.Visible = False

        If posmode = 4 Then
            editRetotal(1)
            fillboxs()
            editBut.Visible = True
            editokBut.Visible = False
            rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
        End If
        ' The name is saved when coming from staff mode 5, but not from mode 7, since the screen
        ' stays the same.
        If posmode = 5 Then
            savecustname()
        End If

        keyPanel.Visible = True
        hotkeyshow.Visible = False
        posmode = 7
        nameBox.Select()
    End Sub

    Private Sub setupBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setupBut.Click
        popupBut()

        setupBut.BackgroundImage = My.Resources.butbarIn

        ' Unlike the staff button, this prompt does not depend on LockStaffCk, and Trim runs
        ' before Val. popupBut already ran, so a cancel runs it again to unmark setupBut and
        ' leaves no button pressed.
        If Val(Trim(pinSetup0.pinChange0)) <> 0 Then
            PasswordForm.Label2.Text = "GarroNex Change Pin"
            password = 12
            PasswordForm.ShowDialog()
            If password = 0 Then
                popupBut()
                Exit Sub
            End If
        End If
        staffPanel.Visible = False

        If FileListBox.Visible = True Then
            FileListBox_DoubleClick(sender, e)
        End If

        If posmode = 4 Then
            editRetotal(1)
            fillboxs()
            editBut.Visible = True
            editokBut.Visible = False
            rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
        End If

        If posmode = 7 Or posmode = 5 Then
            savecustname()
        End If
        ' Mode 8 holds only while the modal setup dialog is open. Once the dialog closes,
        ' scanBut_Click sets posmode to 1 and puts the form back on the scan screen.
        posmode = 8

        setupform.ShowDialog()
        scanBut_Click(sender, e)
        Me.Show()
        Me.BringToFront()
    End Sub
    'sets the files displayed
    Private Sub stockfilebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stockfilebut.Click
        ' The button toggles the list: a press while the list is open closes it and restores the
        ' button images, and any other press opens it.
        If FileListBox.Visible = True Then
            FileListBox_DoubleClick(sender, e)
            stockfilebut.BackgroundImage = My.Resources.butbar1
            ' The scan button is re-marked only if the scan screen is behind the list. keyPanel
            ' was hidden when the list opened and returns only in modes 7, 3 and 1, so staff mode
            ' 5 keeps it hidden.
            If scanPanel.Visible = True Then
                scanBut.BackgroundImage = My.Resources.butbarIn
            End If
            If posmode = 7 Or posmode = 3 Or posmode = 1 Then
                keyPanel.Visible = True
            End If
        Else
            popupBut()

            stockfilebut.BackgroundImage = My.Resources.butbarIn
            ' Edit mode 4 is closed out with a retotal, refill and save, while posmode itself is
            ' left unchanged by this handler.
            If posmode = 4 Then
                editRetotal(1)
                fillboxs()
                rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
            End If
            If posmode = 7 Or posmode = 5 Then
                savecustname()
            End If

            keyPanel.Visible = False
            staffPanel.Visible = False
            custPanel.Visible = False

            ' The list is placed at 577,50 and brought in front of the other panels.
            FileListBox.Left = 577
            FileListBox.Top = 50

            FileListBox.BringToFront()
            FileListBox.Visible = True
            FileListBox.Refresh()
            For I = 0 To FileListBox.Items.Count - 1
                FileListBox.SetSelected(I, True)
                If UCase(Trim(FileListBox.Text)) = UCase(Trim(filebox.Text) & ".Pbf") Then
                    Exit For
                End If
            Next
            FileListBox.Focus()
        End If
    End Sub
End Class
