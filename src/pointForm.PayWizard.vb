' Runs the checkout payment flow for the current sale. It rejects a zero total, settles any
' pending edit or customer-name state, prepares the payment-type toggles on utilform, shows that
' dialog modally and then acts on the mode left in P. Tendered amounts are kept in tpaid slots 1
' to 8: five named cards, cheque, EFTPOS and cash. They are checked against temptot, the balance
' still owed. Mode 1 finalises a paid sale, 2 records a part payment and 3 a layby deposit; each
' gets an invoice number if needed, saves, deletes the working Curbot/Curtop files, may open the
' drawer and may print. Failed checks jump back to PayAgain to show the dialog again, and every
' path that reaches the end re-enables the form and calls resetpos.
Option Strict Off
Option Explicit On
Imports System.Resources
Imports Microsoft.Win32
Imports C1.Win.C1Spell
Imports RareFind.DigitalDocumentCreation

Partial Public Class pointForm
    Inherits Form

    ''' <summary>
    ''' State passes through module-level fields shared with utilform and other parts of pointForm
    ''' (P, tpaid, tendedtot, temptot, PosTop0), so the order of the steps below matters.
    ''' </summary>
    Public Sub payBut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles paywizBut.Click
        loaddate()
        ' Stamps the sale header with the date just loaded by loaddate.
        PosTop0.day0 = dateday0
        PosTop0.month0 = datemonth0
        PosTop0.year0 = dateyear0

        ' Val gives 0 for an empty or non-numeric total as well, so those are refused too: the
        ' code beeps and returns focus to the scan box.
        If Val(PosTop0.total0) = 0 Then
            Beep()
            scanBox.Select()
            Exit Sub
        End If
        popupBut()
        ' If the file list is still open, its double-click handler runs first so that selection is
        ' finished before payment.
        If FileListBox.Visible = True Then
            FileListBox_DoubleClick(sender, e)
        End If

        ' In edit mode (4) the sale is retotalled and redrawn, and its lines are saved to this
        ' computer's Curbot file before paying.
        If posmode = 4 Then
            'edit boot saved here
            editRetotal(1)
            fillboxs()
            editBut.Visible = True
            editokBut.Visible = False
            saveone("Curbot" + computer + ".pos", 1, 1, 27, posbotln)
            'end edit boot
        End If

        ' Modes 5 and 7 store the customer name before the mode is switched to 9 below.
        If posmode = 7 Or posmode = 5 Then
            savecustname()
        End If

        staffPanel.Visible = False
        custPanel.Visible = False
        HotKeyPanel.Visible = False
        itemPanel.Visible = True
        scanPanel.Visible = False
        toolsPanel.Visible = False
        keyPanel.Visible = False
        posmode = 9
        utilform.onActBut.Enabled = True
        ' With MustHave8days0 set to 1, charging to account is blocked for customer 1 and for a
        ' customer whose md0 is "D" with term0 under 8. For example, term0 = 7 disables the
        ' account button.
        If Val(posCompSetup0.MustHave8days0) = 1 Then
            If custaray0(Val(PosTop0.actnum0)).md0 = "D" And custaray0(Val(PosTop0.actnum0)).term0 < 8 Then utilform.onActBut.Enabled = False
            If Val(PosTop0.actnum0) = 1 Then utilform.onActBut.Enabled = False
        End If
        utilform.layByBut.Enabled = False

        ' Captions change only when a name is configured; the leading "&1" to "&5" give each card
        ' toggle an Alt-key mnemonic.
        If Trim(AllSetup0.card1name0) <> "" Then utilform.card1ck.Text = "&1 " + Trim(AllSetup0.card1name0)
        If Trim(AllSetup0.card2name0) <> "" Then utilform.card2Ck.Text = "&2 " + Trim(AllSetup0.card2name0)
        If Trim(AllSetup0.card3name0) <> "" Then utilform.Card3Ck.Text = "&3 " + Trim(AllSetup0.card3name0)
        If Trim(AllSetup0.card4name0) <> "" Then utilform.card4Ck.Text = "&4 " + Trim(AllSetup0.card4name0)
        If Trim(AllSetup0.card5name0) <> "" Then utilform.Card5Ck.Text = "&5 " + Trim(AllSetup0.card5name0)

        ' When SkipPayWizzTag is 0, all eight toggles and their images are cleared so the last
        ' sale's choices do not carry over. A nonzero tag keeps them and also skips the dialog
        ' once below.
        If SkipPayWizzTag = 0 Then
            utilform.cashoutBut.Enabled = False
            utilform.paidSaleBut.Enabled = False
            utilform.card1ck.Checked = False
            utilform.card2Ck.Checked = False
            utilform.Card3Ck.Checked = False
            utilform.card4Ck.Checked = False
            utilform.Card5Ck.Checked = False
            utilform.ChequeCk.Checked = False
            utilform.EftposCk.Checked = False
            utilform.cashCk.Checked = False
            utilform.card1ck.BackgroundImage = Nothing
            utilform.card2Ck.BackgroundImage = Nothing
            utilform.Card3Ck.BackgroundImage = Nothing
            utilform.card4Ck.BackgroundImage = Nothing
            utilform.Card5Ck.BackgroundImage = Nothing
            utilform.ChequeCk.BackgroundImage = Nothing
            utilform.EftposCk.BackgroundImage = Nothing
            utilform.cashCk.BackgroundImage = Nothing

        End If

        ' New Decimal(8) gives indices 0 to 8. Slot 0 is unused, 1 to 5 are the cards, 6 is
        ' cheque, 7 is EFTPOS and 8 is cash. The retry paths use ReDim tpaid(8) to zero them
        ' again.
        tpaid = New Decimal(8) {}
' Retry target. A jump here from a zero multi-tender amount leaves the amounts already entered in
' tpaid.
PayAgain:

        utilform.payPanel.BackgroundImage = My.Resources.lGreenbaklt
        utilform.payLabel.Text = "Select One or More Payment Types"
        ' A set skip tag bypasses the dialog only once, because clearing it here makes any later
        ' loop show the dialog.
        If SkipPayWizzTag = 0 Then
            utilform.payPanel.Visible = True
            utilform.ShowDialog()
            Me.Show()
            Me.BringToFront()
        Else
            SkipPayWizzTag = 0
        End If
        ' After a cash-out request, cashoutset runs and the dialog is shown again.
        If cashoutTag = 1 Then
            cashoutset()
            cashoutTag = 0
            GoTo PayAgain
        End If
        Me.BringToFront()
        ' P = 0 returns to scanning and P = 4 to the customer screen. For any other value the form
        ' stays disabled while the payment is processed.
        If P = 0 Then
            Me.Enabled = True
            scanBut_Click(sender, e)
            Exit Sub
        End If
        If P = 4 Then
            Me.Enabled = True
            custBut_Click(sender, e)
            Exit Sub
        End If
        Me.Enabled = False

        ' icnt counts the checked payment types. It decides whether amounts are asked per type,
        ' how payname is built and whether anything was selected at all.
        Dim icnt As Integer = 0
        Dim payname As String = ""
        If utilform.card1ck.Checked = True Then icnt = icnt + 1
        If utilform.card2Ck.Checked = True Then icnt = icnt + 1
        If utilform.Card3Ck.Checked = True Then icnt = icnt + 1
        If utilform.card4Ck.Checked = True Then icnt = icnt + 1
        If utilform.Card5Ck.Checked = True Then icnt = icnt + 1
        If utilform.ChequeCk.Checked = True Then icnt = icnt + 1
        If utilform.EftposCk.Checked = True Then icnt = icnt + 1
        If utilform.cashCk.Checked = True Then icnt = icnt + 1
        PosTop0.chequeNo0 = ""
        ivPartPaid = Val(PosTop0.partpaid0)
        tendedtot = 0
        ' The balance owed is the total less earlier part payments. For example, a 50.00 total
        ' with 20.00 already paid gives temptot 30.00.
        temptot = ivTotAmt - ivPartPaid
        ' Cash rounding applies only for paid or part-paid modes (P below 3) when round0 is 1. The
        ' adjustment returned in Round is added to both ivTotAmt and the header total, so the
        ' label and the saved total agree.
        If utilform.cashCk.Checked And P < 3 And Val(posCompSetup0.round0) = 1 Then
            Round = 0
            payRound(temptot, Round)
            ivTotAmt = ivTotAmt + Round
            PosTop0.total0 = (CDec(Val(PosTop0.total0)) + Round).ToString
            GtotLabel.Text = Format(ivTotAmt, "c")
        End If
        ' Amounts are asked when more than one type is chosen, when cash is chosen, or for
        ' part-paid and layby modes. A single non-cash type in paid mode instead takes the full
        ' balance in the Else branch.
        If icnt > 1 Or utilform.cashCk.Checked Or P > 1 Then
            If utilform.card1ck.Checked Then
                utilform.InputLabel.Text = "Input " + UCase(Trim(AllSetup0.card1name0)) + " Tendered Amount"
                payamtshow(tpaid(1))
                ' A single type is named in full. With several types, each adds its first four
                ' characters, and a zero amount for any of them sends the user back to the dialog.
                ' For example, Visa plus cash gives "Visa Cash ".
                If icnt = 1 Then
                    payname = Trim(AllSetup0.card1name0)
                Else
                    payname = payname + Mid(AllSetup0.card1name0, 1, 4) + " "
                    If tpaid(1) = 0 Then GoTo PayAgain
                End If
            End If
            If utilform.card2Ck.Checked Then
                utilform.InputLabel.Text = "Input " + UCase(Trim(AllSetup0.card2name0)) + " Tendered Amount"
                payamtshow(tpaid(2))
                If icnt = 1 Then
                    payname = Trim(AllSetup0.card2name0)
                Else
                    payname = payname + Mid(AllSetup0.card2name0, 1, 4) + " "
                    If tpaid(2) = 0 Then GoTo PayAgain
                End If
            End If
            If utilform.Card3Ck.Checked Then
                utilform.InputLabel.Text = "Input " + UCase(Trim(AllSetup0.card3name0)) + " Tendered Amount"
                payamtshow(tpaid(3))
                If icnt = 1 Then
                    payname = Trim(AllSetup0.card3name0)
                Else
                    payname = payname + Mid(AllSetup0.card3name0, 1, 4) + " "
                    If tpaid(3) = 0 Then GoTo PayAgain
                End If
            End If
            If utilform.card4Ck.Checked Then
                utilform.InputLabel.Text = "Input " + UCase(Trim(AllSetup0.card4name0)) + " Tendered Amount"
                payamtshow(tpaid(4))
                If icnt = 1 Then
                    payname = Trim(AllSetup0.card4name0)
                Else
                    payname = payname + Mid(AllSetup0.card4name0, 1, 4) + " "
                    If tpaid(4) = 0 Then GoTo PayAgain
                End If
            End If
            If utilform.Card5Ck.Checked Then
                utilform.InputLabel.Text = "Input " + UCase(Trim(AllSetup0.card5name0)) + " Tendered Amount"
                payamtshow(tpaid(5))
                If icnt = 1 Then
                    payname = Trim(AllSetup0.card5name0)
                Else
                    payname = payname + Mid(AllSetup0.card5name0, 1, 4) + " "
                    If tpaid(5) = 0 Then GoTo PayAgain
                End If
            End If
            If utilform.ChequeCk.Checked Then
                utilform.InputLabel.Text = "Input CHEQUE Tendered Amount"
                payamtshow(tpaid(6))
                If icnt = 1 Then
                    payname = "Cheque"
                Else
                    payname = payname + "Chq. "
                    If tpaid(6) = 0 Then GoTo PayAgain
                End If
            End If
            If utilform.EftposCk.Checked Then
                utilform.InputLabel.Text = "Input EFTPOS Tendered Amount"
                payamtshow(tpaid(7))
                If icnt = 1 Then
                    payname = "Eftpos"
                Else
                    payname = payname + "EFT. "
                    If tpaid(7) = 0 Then GoTo PayAgain
                End If
            End If

            ' Cash is always appended and a zero cash amount always retries, even when cash is the
            ' only type, giving "Cash ".
            If utilform.cashCk.Checked Then
                utilform.InputLabel.Text = "Input CASH Tendered Amount"
                payamtshow(tpaid(8))
                payname = payname + "Cash "
                If tpaid(8) = 0 Then GoTo PayAgain
            End If
            ' The payment description is stored in chequeNo0 with a trailing space.
            PosTop0.chequeNo0 = payname + " "
        Else
            ' Here exactly one non-cash type is checked, or none. The full balance is recorded in
            ' its slot, and with none checked chequeNo0 stays empty for the P = 1 check below to
            ' reject.
            tendedtot = temptot
            If utilform.card1ck.Checked Then tpaid(1) = temptot : PosTop0.chequeNo0 = Trim(AllSetup0.card1name0) + " "
            If utilform.card2Ck.Checked Then tpaid(2) = temptot : PosTop0.chequeNo0 = Trim(AllSetup0.card2name0) + " "
            If utilform.Card3Ck.Checked Then tpaid(3) = temptot : PosTop0.chequeNo0 = Trim(AllSetup0.card3name0) + " "
            If utilform.card4Ck.Checked Then tpaid(4) = temptot : PosTop0.chequeNo0 = Trim(AllSetup0.card4name0) + " "
            If utilform.Card5Ck.Checked Then tpaid(5) = temptot : PosTop0.chequeNo0 = Trim(AllSetup0.card5name0) + " "
            If utilform.ChequeCk.Checked Then tpaid(6) = temptot : PosTop0.chequeNo0 = "Cheque "
            If utilform.EftposCk.Checked Then tpaid(7) = temptot : PosTop0.chequeNo0 = "Eftpos "
            If utilform.cashCk.Checked Then tpaid(8) = temptot : PosTop0.chequeNo0 = "Cash "
        End If
        ' Change is shown only when the overpayment exceeds one cent, and any cash-out amount is
        ' added to it. For example, owing 27.50 with 30.00 tendered and no cash-out gives change
        ' 2.50 and paidamt 27.50.
        If tendedtot - temptot > 0.01 Then
            changeLabel.Text = Format(cashout + tendedtot - temptot, "c")
            changeamount = Format(cashout + tendedtot - temptot, "0.00")
            paidamt = temptot
        Else
            changeamount = CStr(cashout)
            paidamt = tendedtot
        End If

        ' Only the cash slot is trimmed so the slots sum to the balance. For example, with 30.00
        ' owed, 10.00 on card and 25.00 cash, cash becomes 20.00.
        If tpaid(8) <> 0 Then If tpaid(8) + tpaid(7) + tpaid(6) + tpaid(5) + tpaid(4) + tpaid(3) + tpaid(2) + tpaid(1) > temptot Then tpaid(8) = temptot - (tpaid(7) + tpaid(6) + tpaid(5) + tpaid(4) + tpaid(3) + tpaid(2) + tpaid(1))

' The layby branch jumps here with P set to 1 when a deposit covers the whole balance.
PaidSale:
        If P = 1 Then      ' paid process
            ' No type selected clears the amounts and retries.
            If icnt < 1 Then
                MsgBox("Payment Type was not Selected", MsgBoxStyle.Critical, "Check")
                ReDim tpaid(8)
                GoTo PayAgain
            End If
            ' A shortfall of up to 0.03 is accepted as paid in full.
            If tendedtot < temptot - 0.03 Then
                MsgBox("Amount tendered is to low to pay invoice", MsgBoxStyle.Critical, "Check")
                ReDim tpaid(8)
                GoTo PayAgain
            End If
            PosTop0.Stat0 = "P"              'paid
            'save layby line here in ppay file
            If PosTop0.loadedInv0 = 1 Then PartPaidLineSet()
            ppaylabel.Visible = False
            PosTop0.tended0 = tendedtot
            PosTop0.partpaid0 = "0"
            ' A number is assigned only when the sale has none. With AllToInvoicing0 set to "1",
            ' the next free number comes from the prefix's invtop.iv4 file. A result of 0 means
            ' the book is full, so the user is warned and returned to scanning without saving.
            ' Otherwise the number comes from the counter in PosInvNo.fil.
            If Trim(PosTop0.invoiceNo0) = "" Then
                If posCompSetup0.AllToInvoicing0 = "1" Then
                    cleanInvTop(IvTopRec0)
                    FindEmptyInvoice(posCompSetup0.ivprefix0 + "invtop.iv4", 0, InvNumber, IvTopLn)
                    If InvNumber = 0 Then MsgBox("Invoice max size is set to " + AllSetup0.InvPerBook0 + vbCr + "And Invoice book " + posCompSetup0.ivprefix0 + " is Full!" + vbCr + "Please change Book Prefix first.", vbCritical, Nothing) : Me.Enabled = True : scanBut_Click(sender, e) : Exit Sub
                    PosTop0.invoiceNo0 = posCompSetup0.ivprefix0 + CStr(InvNumber) + " "
                Else

                    CNT = 0
                    loadPosInvNo("PosInvNo.fil", CNT, 10)
                    PosTop0.invoiceNo0 = CNT

                End If
            End If
            paySavingData()
            ' saveInvoice runs only when the number starts with an uppercase letter (ASCII 65 to
            ' 90), so counter numbers starting with a digit skip it. Padding with Space(5) keeps
            ' Mid valid for short numbers. For example, "A123 " gives prefix "A" and number 123.
            If Asc(Mid(PosTop0.invoiceNo0, 1, 1)) > 64 And Asc(Mid(PosTop0.invoiceNo0, 1, 1)) < 91 Then
                saveInvoice(Mid(PosTop0.invoiceNo0, 1, 1), Val(Mid(PosTop0.invoiceNo0 + Space(5), 2, 5)))
            End If
            ' Missing working files do not stop the flow. On Error Resume Next stays in effect for
            ' the rest of the method.
            On Error Resume Next
            Kill(NetPath + "Curbot" + computer + ".pos") : Kill(NetPath + "Curtop" + computer + ".pos")
            ' The drawer opens when IDrawPrint0 is "1". If StopDrawCards0 is also "1", it opens
            ' only when cash or cheque was tendered.
            If posCompSetup0.IDrawPrint0 = "1" Then
                If posCompSetup0.StopDrawCards0 = "1" Then
                    If tpaid(8) <> 0 Or tpaid(6) <> 0 Then setupform.draw()
                Else
                    setupform.draw() 'DrawerType
                End If
            End If
skipDraw1:
            If Val(posCompSetup0.Alwaysprint0) = 1 Then PrintInvType()
            ' Resetting P stops the later mode blocks from also running.
            P = 0
        End If


        If P = 2 Then       'cash out part paid  
            ' The cash-out check applies only when something is owed.
            If ivcashout > tendedtot And temptot > 0 Then
                MsgBox("Cash Out Amount is greater than the tendered amount", MsgBoxStyle.Critical, "Stop")
                ReDim tpaid(8)
                GoTo PayAgain
            End If
            PosTop0.Stat0 = "N" ' partclear
            PosTop0.tended0 = tendedtot
            ' Unlike paid mode, this always draws the number from the invoice book and always
            ' calls saveInvoice.
            cleanInvTop(IvTopRec0)
            If Trim(PosTop0.invoiceNo0) = "" Then
                FindEmptyInvoice(posCompSetup0.ivprefix0 + "invtop.iv4", 0, InvNumber, IvTopLn)
                If InvNumber = 0 Then MsgBox("Invoice max size is set to " + AllSetup0.InvPerBook0 + vbCr + "And Invoice book " + posCompSetup0.ivprefix0 + " is Full!" + vbCr + "Please change Book Prefix first.", vbCritical, Nothing) : Me.Enabled = True : scanBut_Click(sender, e) : Exit Sub
                PosTop0.invoiceNo0 = posCompSetup0.ivprefix0 + CStr(InvNumber) + " "
            End If
            ' When the balance is positive, a shortfall adds to the part-paid total with status
            ' "N"; otherwise the sale is paid with status "P". For example, owing 30.00 with 10.00
            ' tendered and 20.00 already paid stores "30". With a negative balance the comparison
            ' is reversed.
            If temptot > 0 Then 'shortout and set out with paidline
                If (temptot - tendedtot) > 0 Then
                    PosTop0.partpaid0 = CStr(tendedtot + ivPartPaid)
                    PosTop0.Stat0 = "N"
                    PartPaidLineSet()
                Else
                    PosTop0.partpaid0 = "0"
                    PosTop0.Stat0 = "P"
                    ppaylabel.Visible = False
                    If PosTop0.loadedInv0 = 1 Then PartPaidLineSet()
                End If
            Else 'shortout update with paidline
                If (temptot - tendedtot) < 0 Then
                    PosTop0.partpaid0 = CStr(tendedtot + ivPartPaid)
                    PosTop0.Stat0 = "N"
                    PartPaidLineSet()
                Else
                    PosTop0.partpaid0 = "0"
                    PosTop0.Stat0 = "P"
                    ppaylabel.Visible = False
                    If PosTop0.loadedInv0 = 1 Then PartPaidLineSet()
                End If
            End If
            paySavingData()
            saveInvoice(Mid(PosTop0.invoiceNo0, 1, 1), Val(Mid(PosTop0.invoiceNo0 + Space(5), 2, 5)))
            On Error Resume Next
            Kill(NetPath + "Curbot" + computer + ".pos") : Kill(NetPath + "Curtop" + computer + ".pos")
            If posCompSetup0.IDrawPrint0 = "1" Then
                If posCompSetup0.StopDrawCards0 = "1" Then
                    If tpaid(8) <> 0 Or tpaid(6) <> 0 Then setupform.draw()
                Else
                    setupform.draw() 'DrawerType
                End If
            End If
skipDraw:
            If Val(posCompSetup0.Alwaysprint0) = 1 Then PrintInvType()
            P = 0
        End If

        If P = 3 Then     'layby a sale 
            ' No type selected retries, but the amounts are not cleared here.
            If icnt < 1 Then
                MsgBox("Payment Type was not Selected", MsgBoxStyle.Critical, "Check")
                GoTo PayAgain
            End If
            If ivcashout > tendedtot Then
                MsgBox("Cash Out Amount is greater than the tendered amount", MsgBoxStyle.Critical, "Stop")
                ReDim tpaid(8)
                GoTo PayAgain
            End If
            ' A deposit covering the balance asks to convert the sale: OK switches to paid mode,
            ' and Cancel clears the amounts and retries.
            If tendedtot >= temptot Then
                If MsgBox("The Tendered amount makes this Layby Paid in full" + vbCr + "Ok = Now Paid in Full" + vbCr + "Cancel = Redo Wrong Payment ", (MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel), "Stop Layby is Paid") = MsgBoxResult.Ok Then P = 1 : GoTo PaidSale
                ReDim tpaid(8)
                GoTo PayAgain
            End If
            PosTop0.tended0 = tendedtot
            cleanInvTop(IvTopRec0)
            If Trim(PosTop0.invoiceNo0) = "" Then
                FindEmptyInvoice(posCompSetup0.ivprefix0 + "invtop.iv4", 0, InvNumber, IvTopLn)
                If InvNumber = 0 Then MsgBox("Invoice max size is set to " + AllSetup0.InvPerBook0 + vbCr + "And Invoice book " + Pre + " is Full!" + vbCr + "Please change Book Prefix first.", vbCritical, Nothing) : Me.Enabled = True : scanBut_Click(sender, e) : Exit Sub
                PosTop0.invoiceNo0 = posCompSetup0.ivprefix0 + CStr(InvNumber) + " "

            End If
            ' The deposit adds to earlier part payments, and the sale is stored with layby status
            ' "L".
            PosTop0.partpaid0 = CStr(tendedtot + ivPartPaid)
            PosTop0.Stat0 = "L"
            PartPaidLineSet()
            paySavingData()
            saveInvoice(Mid(PosTop0.invoiceNo0, 1, 1), Val(Mid(PosTop0.invoiceNo0 + Space(5), 2, 5)))
            On Error Resume Next
            Kill(NetPath + "Curbot" + computer + ".pos") : Kill(NetPath + "Curtop" + computer + ".pos")
            If posCompSetup0.IDrawPrint0 = "1" Then
                If posCompSetup0.StopDrawCards0 = "1" Then
                    If tpaid(8) <> 0 Or tpaid(6) <> 0 Then setupform.draw()
                Else
                    setupform.draw() 'DrawerType
                End If
            End If
skipDrawL:
            If Val(posCompSetup0.Alwaysprint0) = 1 Then PrintInvType()
            P = 0
        End If
' Every completed mode reaches this point, where the form is re-enabled and the sale is reset for
' the next one.
SkipPay:
        Me.Enabled = True
        resetpos()
        Me.Show()
        Me.BringToFront()
    End Sub

End Class  'pointform
