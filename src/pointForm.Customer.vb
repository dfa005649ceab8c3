' Handles line-item editing and customer details on a point-of-sale form. Each of the seven
' on-screen row boxes maps to an entry in posBot0.posItem0 through its Tag plus rowstart minus
' one. Enter handlers switch the form into edit mode (posmode 4) and record the active box in
' Eboxtext and keyenter. Leave handlers write the box text back into the item as fixed-width
' padded strings. Customer handlers copy a chosen customer record into the entry boxes, and
' savecustname writes those boxes into PosTop0 and saves it. The rate checkboxes can reprice every
' stored line at once.
Imports System.Runtime
Imports System.Security.Cryptography
Imports System.Drawing
Imports System.Drawing.Printing

Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row index is Tag + rowstart - 1, so Tag 3 with rowstart 1 edits item 3. The price goes
    ''' through Val, so non-numeric text is stored as 0, right-aligned in 10 characters.
    ''' </summary>
    Private Sub priceBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles priceBox1.Leave, priceBox2.Leave, priceBox3.Leave, priceBox4.Leave, priceBox5.Leave, priceBox6.Leave, priceBox7.Leave
        posBot0.posItem0(Val(sender.tag) + rowstart - 1).Sell0 = Val(sender.Text).ToString.PadLeft(10)
        ' Any rate price that is still zero is seeded with the typed price. A later switch to that
        ' rate then keeps this price instead of dropping the line to zero.
        If Val(posBot0.posItem0(Val(sender.tag) + rowstart - 1).Wholesale0) = 0 Then
            posBot0.posItem0(Val(sender.tag) + rowstart - 1).Wholesale0 = Val(sender.Text).ToString.PadLeft(10)
        End If
        If Val(posBot0.posItem0(Val(sender.tag) + rowstart - 1).Bulk0) = 0 Then
            posBot0.posItem0(Val(sender.tag) + rowstart - 1).Bulk0 = Val(sender.Text).ToString.PadLeft(10)
        End If
        If Val(posBot0.posItem0(Val(sender.tag) + rowstart - 1).Trade0) = 0 Then
            posBot0.posItem0(Val(sender.tag) + rowstart - 1).Trade0 = Val(sender.Text).ToString.PadLeft(10)
        End If
        If Val(posBot0.posItem0(Val(sender.tag) + rowstart - 1).Retail0) = 0 Then
            posBot0.posItem0(Val(sender.tag) + rowstart - 1).Retail0 = Val(sender.Text).ToString.PadLeft(10)
        End If
        ' After storing, the box shows the line total rather than the unit price. For example,
        ' sell 2.5 and qty 4 displays 10. priceBox_Enter puts the unit price back when the box is
        ' entered again.
        sender.Text = (Val(posBot0.posItem0(Val(sender.tag) + rowstart - 1).Sell0) * Val(posBot0.posItem0(Val(sender.tag) + rowstart - 1).Qty0))

    End Sub

    ''' <summary>
    ''' A default tax code is filled in only when four things hold: autotax is set to 1, the sale is
    ''' not tax exempt, the line has a non-zero sell price, and the box is empty.
    ''' </summary>
    Private Sub TaxBox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxBox1.Leave, TaxBox2.Leave, TaxBox3.Leave, TaxBox4.Leave, TaxBox5.Leave, TaxBox6.Leave, TaxBox7.Leave
        If Val(posCompSetup0.autotax0) = 1 And taxexempCk.Checked = False Then
            If Val(posBot0.posItem0(Val(sender.tag) + rowstart - 1).Sell0) <> 0 Then
                If sender.Text = "" Then
                    sender.Text = AllSetup0.taxdefault0
                End If
            End If
        End If

        ' Exemption clears the box whatever was typed, including a default just filled in above.
        If taxexempCk.Checked = True Then
            sender.Text = ""
        End If

        ' The code is trimmed and stored left-aligned in 4 characters, so a cleared box is saved
        ' as blanks.
        posBot0.posItem0(Val(sender.tag) + rowstart - 1).tax0 = Trim(sender.Text).PadRight(4)
    End Sub

    Private Sub QtyBox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QtyBox1.Leave, QtyBox2.Leave, QtyBox3.Leave, QtyBox4.Leave, QtyBox5.Leave, QtyBox6.Leave, QtyBox7.Leave
        ' Quantity is stored as the trimmed text, right-aligned in 6 characters. Unlike price it
        ' is not passed through Val, so the raw text is kept.
        posBot0.posItem0(Val(sender.tag) + rowstart - 1).Qty0 = Trim(sender.Text).PadLeft(6)

    End Sub

    Private Sub textBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Enter, TextBox2.Enter, TextBox3.Enter, TextBox4.Enter, TextBox5.Enter, TextBox6.Enter, TextBox7.Enter
        ' Eboxtext keeps the focused box so that other handlers know which control the on-screen
        ' keypad should type into.
        Eboxtext = sender
        ' keyenter tells the other handlers which kind of box is being edited: 1 scan, 2 text, 3
        ' price, 4 tax, 5 qty, 6 find, 0 customer fields.
        keyenter = 2
        keyPanel.Visible = True
        HotKeyPanel.Visible = False
        ' The panel switch runs only when the form first enters edit mode. Moving between boxes
        ' while already in mode 4 skips it.
        If posmode <> 4 Then
            scanPanel.Visible = False
            toolsPanel.Visible = False
            hotkeyshow.Visible = False
            editmodeLabel.Visible = True
            editokBut.Visible = True
            editBut.Visible = False
            popupBut()
            posmode = 4
        End If

        ' botrecnum is set to this row's item before fillboxs runs, so fillboxs sees the item
        ' being edited.
        botrecnum = Val(sender.tag) + rowstart - 1
        fillboxs()

    End Sub

    ''' <summary>
    ''' Matches textBox_Enter except that it sets keyenter 3, leaves hotkeyshow alone, and finishes
    ''' by restoring the unit price.
    ''' </summary>
    Private Sub priceBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles priceBox1.Enter, priceBox2.Enter, priceBox3.Enter, priceBox4.Enter, priceBox5.Enter, priceBox6.Enter, priceBox7.Enter
        Eboxtext = sender
        keyenter = 3
        keyPanel.Visible = True
        HotKeyPanel.Visible = False
        If posmode <> 4 Then
            scanPanel.Visible = False
            toolsPanel.Visible = False
            editmodeLabel.Visible = True
            editokBut.Visible = True
            editBut.Visible = False
            popupBut()
            posmode = 4
        End If
        botrecnum = Val(sender.tag) + rowstart - 1
        fillboxs()
        ' This runs after fillboxs, so the box ends up holding the unit sell price rather than the
        ' line total written by priceBox_Leave.
        sender.text = Trim(posBot0.posItem0(Val(sender.Tag) + rowstart - 1).Sell0)

    End Sub

    ''' <summary>
    ''' Tax box entry uses keyenter 4 and otherwise follows the same edit-mode switch as the price
    ''' box.
    ''' </summary>
    Private Sub taxBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxBox1.Enter, TaxBox2.Enter, TaxBox3.Enter, TaxBox4.Enter, TaxBox5.Enter, TaxBox6.Enter, TaxBox7.Enter
        Eboxtext = sender
        keyenter = 4
        keyPanel.Visible = True
        HotKeyPanel.Visible = False
        If posmode <> 4 Then
            scanPanel.Visible = False
            toolsPanel.Visible = False
            editmodeLabel.Visible = True
            editokBut.Visible = True
            editBut.Visible = False
            popupBut()
            posmode = 4
        End If
        botrecnum = Val(sender.tag) + rowstart - 1
        fillboxs()
    End Sub
    ''' <summary>
    ''' Quantity box entry uses keyenter 5 and otherwise follows the same edit-mode switch.
    ''' </summary>
    Private Sub qutBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QtyBox1.Enter, QtyBox2.Enter, QtyBox3.Enter, QtyBox4.Enter, QtyBox5.Enter, QtyBox6.Enter, QtyBox7.Enter
        Eboxtext = sender
        keyenter = 5
        keyPanel.Visible = True
        HotKeyPanel.Visible = False
        If posmode <> 4 Then
            scanPanel.Visible = False
            toolsPanel.Visible = False
            editmodeLabel.Visible = True
            editokBut.Visible = True
            editBut.Visible = False
            popupBut()
            posmode = 4
        End If
        botrecnum = Val(sender.tag) + rowstart - 1
        fillboxs()
    End Sub

    ''' <summary>
    ''' Works as a toggle. In edit mode it hands back to scanBut_Click and shows the hotkeys again.
    ''' Otherwise it enters edit mode, refills the rows and focuses the description box of the
    ''' current row.
    ''' </summary>
    Private Sub editBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editBut.Click
        If posmode = 4 Then
            scanBut_Click(Nothing, Nothing)
            editmodeLabel.Visible = False
            hotkeyshow.Visible = True
            Exit Sub
        End If
        If posmode <> 4 Then
            scanPanel.Visible = False
            toolsPanel.Visible = False
            HotKeyPanel.Visible = False
            editmodeLabel.Visible = True
            editokBut.Visible = True
            editBut.Visible = False
            posmode = 4
        End If
        hotkeyshow.Visible = False
        editmodeLabel.Visible = True
        fillboxs()
        popupBut()
        desbox(row).Select()
    End Sub
    ''' <summary>
    ''' Only leaves edit mode. Outside mode 4 it does nothing.
    ''' </summary>
    Private Sub editokBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editokBut.Click
        If posmode = 4 Then
            scanBut_Click(Nothing, Nothing)
            editmodeLabel.Visible = False
            hotkeyshow.Visible = True
        End If

    End Sub

    Private Sub AskcustCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AskcustCk.Click
        ' Showing the customer list depends on asking for a customer, so turning off asking also
        ' turns off the list.
        If AskcustCk.Checked = False Then
            ShowCustListCk.Checked = False
            posCompSetup0.Customerlistshow0 = "0"
        End If
        If AskcustCk.Checked = True Then
            posCompSetup0.CustomerAsk0 = "1"
        Else
            posCompSetup0.CustomerAsk0 = "0"
        End If
        ' The setup record is written to disk straight after every click.
        saveone("posSetup" + computer + ".fil", 0, 1, 17, posCompSetupln)

    End Sub

    Private Sub ShowCustListCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCustListCk.Click
        ' Setting AskcustCk.Checked from code does not raise its Click event, so CustomerAsk0 is
        ' set here directly rather than through AskcustCk_Click.
        If ShowCustListCk.Checked = True And AskcustCk.Checked = False Then
            AskcustCk.Checked = True
            posCompSetup0.CustomerAsk0 = "1"
        End If
        If ShowCustListCk.Checked = True Then
            posCompSetup0.Customerlistshow0 = "1"
        Else
            posCompSetup0.Customerlistshow0 = "0"
        End If
        saveone("posSetup" + computer + ".fil", 0, 1, 17, posCompSetupln)
    End Sub

    ''' <summary>
    ''' Customer fields use keyenter 0 and, unlike the row boxes, do not switch the form into edit
    ''' mode.
    ''' </summary>
    Private Sub nameBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nameBox.Enter, addBox.Enter, CityBox.Enter, PostBox.Enter, phBox.Enter
        Eboxtext = sender
        keyenter = 0
        keyPanel.Visible = True
    End Sub

    Private Sub nameBoxs_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles nameBox.KeyDown, addBox.KeyDown, CityBox.KeyDown, phBox.KeyDown, PostBox.KeyDown, taxexempCk.KeyDown
        ' Enter and Down move focus forward and Up moves it back, wrapping at the ends.
        ' SuppressKeyPress stops the key from also reaching the control.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub CustListBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustListBut.Click
        Dim custrecnumsave As Integer
        newInv = 0
        subfind = 0
        Pre = posCompSetup0.ivprefix0
        ' custrecnum is kept at least 1 and saved first. If the dialog leaves it below 1, that is
        ' treated as no selection and the previous account is restored.
        If custrecnum < 1 Then custrecnum = 1
        custrecnumsave = custrecnum
        custForm.ShowDialog()
        Me.Show()
        Me.BringToFront()
        If custrecnum < 1 Then
            custrecnum = custrecnumsave
            custdoneBut.Select()
            Exit Sub
        End If
        nameBox.Text = Trim(custrec0.name0)
        ' A non-zero add2Tag0 makes the boxes use the D-prefixed address fields instead of the
        ' main address.
        If Val(custrec0.add2Tag0) = 0 Then
            addBox.Text = Trim(custrec0.add0)
            CityBox.Text = Trim(custrec0.city0)
            PostBox.Text = Trim(custrec0.post0)
        Else
            addBox.Text = Trim(custrec0.Dadd0)
            CityBox.Text = Trim(custrec0.Dcity0)
            PostBox.Text = Trim(custrec0.Dpost0)
        End If
        phBox.Text = Trim(custrec0.ph0)
        customerLabel.Text = "Account No." + custrecnum.ToString + " Customer Details"
        ' The warning label appears only for accounts above 1.
        If custrecnum > 1 Then custWarnLabel.Visible = True Else custWarnLabel.Visible = False
        ' Checking a rate box here raises its CheckedChanged handler. For Retail and Trade, that
        ' handler may offer to reprice the invoice when custPanel is visible and ivTotAmt is
        ' non-zero. The other boxes only lose their highlight; their Checked state is not changed
        ' here.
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
        ' Loads this account's memo. A memo that starts with "*" is shown to the user as a popup.
        loadone("ANameMemo.bw1", 0, custrecnum, 11, 256)
        If Mid(memo0.TextMemo0, 1, 1) = "*" Then
            MsgBox(memo0.TextMemo0, , "Customers Memo")
        End If

        custdoneBut.Select()

        Me.BringToFront()

    End Sub

    Private Sub addCustBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addCustBut.Click
        ' Sets custeditTag to 1 and then runs the same selection flow as the list button.
        custeditTag = 1
        CustListBut_Click(Nothing, Nothing)
    End Sub

    Sub savecustname()

        ' Copies the on-screen customer details into the invoice header PosTop0 and saves it.
        ' PadRight pads short text but never truncates, so the widths are minimums.
        CustNameLabel.Text = nameBox.Text
        nameBotPan.Text = CustNameLabel.Text
        If taxexempCk.Checked = True Then
            PosTop0.taxempt0 = "1"
        Else
            PosTop0.taxempt0 = "0"
        End If
        PosTop0.Name0 = (nameBox.Text).PadRight(40)
        PosTop0.add0 = (addBox.Text).PadRight(40)
        PosTop0.city0 = (CityBox.Text).PadRight(30)
        PosTop0.post0 = (PostBox.Text).PadRight(8)
        PosTop0.ph0 = (phBox.Text).PadRight(14)
        ' The "####0" format always yields at least one digit, so account 0 becomes "0".
        PosTop0.actnum0 = Format(custrecnum, "####0")
        customerLabel.Text = "Account No." + custrecnum.ToString + " Customer Details"
        If custrecnum > 1 Then custWarnLabel.Visible = True Else custWarnLabel.Visible = False
        ' These checks run in order, so if several boxes are checked the last one wins (Trade over
        ' Bulk over Wholesale over Retail). If none is checked, rate0 keeps its previous value.
        If RetailCk.Checked = True Then PosTop0.rate0 = "R"
        If WholeCk.Checked = True Then PosTop0.rate0 = "W"
        If bulkCk.Checked = True Then PosTop0.rate0 = "B"
        If TradeCk.Checked = True Then PosTop0.rate0 = "T"
        ' The staff code is the first two characters of the selected entry. The label shows
        ' characters 6 to 29, padded to 30 first so Mid never runs short.
        PosTop0.Staff0 = Mid(salesCombo.SelectedItem.ToString, 1, 2)
        StaffLabel.Text = Trim(Mid(salesCombo.SelectedItem.PadRight(30), 6, 24))
        saveone("Curtop" + computer + ".pos", 1, 1, 28, postopln)
    End Sub

    Private Sub custdoneBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custdoneBut.Click
        ' Clamps the account to at least 1 so the invoice keeps a valid account number, then
        ' returns to scan mode.
        If custrecnum < 1 Then custrecnum = 1
        scanBut_Click(sender, e)
    End Sub

    Private Sub taxexempCk_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taxexempCk.Enter
        ' Highlights the exemption box while it has focus. The Leave handler clears the highlight.
        Me.taxexempCk.BackColor = System.Drawing.Color.LightSkyBlue
    End Sub

    Private Sub taxexempCk_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taxexempCk.Leave
        Me.taxexempCk.BackColor = System.Drawing.Color.Transparent
    End Sub

    Private Sub taxexempCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taxexempCk.CheckedChanged

    End Sub

    Private Sub RetailCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailCk.CheckedChanged
        ' Changes made while the customer panel is hidden are ignored, so code that sets the box
        ' elsewhere never reprices the invoice.
        If custPanel.Visible = False Then Exit Sub
        If RetailCk.Checked = True Then
            RetailCk.BackgroundImage = My.Resources.butinorg
            If ivTotAmt <> 0 Then
                ' Repricing is offered only when the invoice total is non-zero. Answering No keeps
                ' the highlight but leaves every price unchanged.
                If MsgBox("Do you wish to reset sell amounts to the Retail rate?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Change Price Rate") = MsgBoxResult.No Then Exit Sub
                ' Walks all 80 item slots and skips empty ones, those with a blank FileName0.
                For I = 0 To 79
                    If Trim(posBot0.posItem0(I).FileName0) <> "" Then
                        ' Each price change is bracketed by AdjustStockAndSales calls whose last
                        ' argument is 1 before the change and 0 after. Both calls use the invoice
                        ' header's month and year.
                        AdjustStockAndSales(0, posBot0.posItem0(I), "N", Val(PosTop0.month0), Val(PosTop0.year0), 1)
                        posBot0.posItem0(I).Sell0 = posBot0.posItem0(I).Retail0
                        AdjustStockAndSales(0, posBot0.posItem0(I), "N", Val(PosTop0.month0), Val(PosTop0.year0), 0)
                    End If

                Next
                fillboxs()
                ' fillboxs redraws the visible rows, and then the repriced lines are saved to the
                ' current bottom file.
                saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
            End If
        Else
            RetailCk.BackgroundImage = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Same flow as RetailCk_CheckedChanged, but it copies each line's Trade0 price into Sell0.
    ''' </summary>
    Private Sub TradeCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TradeCk.CheckedChanged
        If custPanel.Visible = False Then Exit Sub
        If TradeCk.Checked = True Then
            TradeCk.BackgroundImage = My.Resources.butinorg
            If ivTotAmt <> 0 Then
                If MsgBox("Do you wish to reset sell amounts to the Trade rate?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Change Price Rate") = MsgBoxResult.No Then Exit Sub
                For I = 0 To 79
                    If Trim(posBot0.posItem0(I).FileName0) <> "" Then
                        AdjustStockAndSales(0, posBot0.posItem0(I), "N", Val(PosTop0.month0), Val(PosTop0.year0), 1)
                        posBot0.posItem0(I).Sell0 = posBot0.posItem0(I).Trade0
                        AdjustStockAndSales(0, posBot0.posItem0(I), "N", Val(PosTop0.month0), Val(PosTop0.year0), 0)
                    End If

                Next
                fillboxs()
                saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
            End If
        Else
            TradeCk.BackgroundImage = Nothing
        End If

    End Sub

    End Class
