' Handles the payment and after-sale steps of the till form: choosing how an invoice prints,
' rounding a total to five cents, taking tendered amounts, and saving a paid sale. The saving step
' writes the per-computer working files, the optional archive and day takings, ledger entries per
' tender, loyalty points and the invoicing record. The form then resets for the next sale. The
' same working state (PosTop0 for the head, posBot0 for up to 80 lines, tpaid, tendedtot,
' custrecnum, newInv) is shared by every routine here, and utilform and listForm serve as dialogs.
' The abort, hold and recall routines all finish through resetpos or its steps so the form and the
' Curtop/Curbot files agree.
Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

    Public Sub PrintInvType()
        ' An empty status means no invoice is loaded, so there is nothing to print.
        If Trim(IvTopRec0.Stat0) = "" Then
            MsgBox("No Invoice was Found", MsgBoxStyle.Critical, " Print")
            Exit Sub
        End If
        ' A second copy is printed when IxTwo0 is 1, or for status "L" when Printlaybyx20 is 1.
        doctype = Val(posCompSetup0.InvLayout0)
        If Val(posCompSetup0.IxTwo0) = 1 Then
            copys = 2
        Else
            copys = 1
        End If
        If IvTopRec0.Stat0 = "L" And Val(posCompSetup0.Printlaybyx20) = 1 Then copys = 2

        ' With a docket printer and option 2 the user chooses; a No falls through to the checks
        ' below, where option 2 matches neither docket branch and so prints through listForm.
        If Val(posCompSetup0.IDockPrint0) = 1 And Val(posCompSetup0.IusePrinterOpt0) = 2 Then
            If MsgBox("Print to the Docket Printer", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Print") = MsgBoxResult.Yes Then
                doctype = 2
                setupform.PrintPosType()

                Exit Sub
            End If
        End If

        ' Option 1 sends only status "P" sales to the docket printer and option 0 sends every sale
        ' there; everything else prints with listForm.printtype(1).
        If Val(posCompSetup0.IDockPrint0) = 1 And Val(posCompSetup0.IusePrinterOpt0) = 1 And IvTopRec0.Stat0 = "P" Then
            doctype = 2
            setupform.PrintPosType()

        ElseIf Val(posCompSetup0.IDockPrint0) = 1 And Val(posCompSetup0.IusePrinterOpt0) = 0 Then
            doctype = 2
            setupform.PrintPosType()
        Else
            listForm.printtype(1)
        End If
    End Sub

    ''' <summary>
    ''' Rounds itot to the nearest five cents from its cents digit and returns in r the adjustment
    ''' applied, e.g. 12.37 becomes 12.35 (r = -0.02), 12.38 becomes 12.40 (r = +0.02) and -12.37
    ''' becomes -12.35 (r = +0.02).
    ''' </summary>
    Private Sub payRound(ByRef itot As Decimal, ByRef r As Decimal)
        Dim origTot As Decimal
        origTot = itot
        ' The size of the total is rounded; a negative total (a refund) gets its sign back below.
        A = Format(Math.Abs(itot), "0.00")
        ' Only the last digit of the two-decimal text counts, so any fraction below a cent is
        ' settled by Format first, and the total is taken from that text.
        itot = CDec(A)
        ' Right(A, 1) is the hundredths digit, so r is 0.00 to 0.09 here before it is reused for
        ' the adjustment.
        r = Val(Strings.Right(A, 1)) / 100

        ' Digits 0 to 2 drop to the ten cents below, 3 to 7 go to the five, and 8 and 9 go up to
        ' the next ten cents.
        If r < 0.03 Then itot = itot - r
        If r > 0.02 And r < 0.08 Then itot = itot - r + 0.05
        If r > 0.07 Then itot = itot - r + 0.1
        If origTot < 0 Then itot = -itot
        ' The adjustment is measured against the unformatted total, so a sub-cent part is
        ' included: 12.374 formats to 12.37, rounds to 12.35, and r is -0.024.
        r = itot - origTot
    End Sub

    Private Sub paySavingData()
        Dim s As String
        ' The order number is asked for only when AskOrderNo0 is 1, and is skipped for a paid
        ' ("P") sale when OrderOnlyUnpaid0 is 1. Cancel is hidden so the dialog must be closed by
        ' entry, and an empty entry leaves the stored number unchanged.
        If Val(posCompSetup0.AskOrderNo0) = 1 Then
            If Val(posCompSetup0.OrderOnlyUnpaid0) = 1 And PosTop0.Stat0 = "P" Then
            Else
                utilform.inputPanel.BackgroundImage = My.Resources.lGreenbaklt
                utilform.ExTaxKey.Visible = False
                utilform.inputPanel.Visible = True
                utilform.InputLabel.Text = "ENTER ORDER NUMBER."
                utilform.TextBox.Text = ""
                utilform.canBut.Visible = False
                Me.BringToFront()
                Application.DoEvents()
                utilform.ShowDialog()
                utilform.canBut.Visible = True
                If Trim(Rub) <> "" Then PosTop0.orderNo0 = Trim(Rub) & " "
                Me.Show()
            End If
        End If

        ' The cheque number is asked for only when cheque is among the chosen tenders.
        If Val(posCompSetup0.AskchequeNo0) = 1 And utilform.ChequeCk.Checked Then
            utilform.inputPanel.BackgroundImage = My.Resources.lGreenbaklt
            utilform.ExTaxKey.Visible = False
            utilform.inputPanel.Visible = True
            utilform.InputLabel.Text = "ENTER CHEQUE NUMBER."
            utilform.TextBox.Text = ""
            utilform.canBut.Visible = False
            Me.BringToFront()
            Application.DoEvents()
            utilform.ShowDialog()
            utilform.canBut.Visible = True
            If Trim(Rub) <> "" Then PosTop0.chequeNo0 = Trim(Rub) & " "
            Me.Show()
        End If

        ' tpaid slots map to tenders as 1 to 5 for the five cards, 6 cheque, 7 eftpos and 8 cash;
        ' each amount is stored as text with a trailing space.
        PosTop0.cash0 = tpaid(8).ToString & " "
        PosTop0.Cheque0 = tpaid(6).ToString & " "
        PosTop0.card10 = tpaid(1).ToString & " "
        PosTop0.card20 = tpaid(2).ToString & " "
        PosTop0.card30 = tpaid(3).ToString & " "
        PosTop0.card40 = tpaid(4).ToString & " "
        PosTop0.card50 = tpaid(5).ToString & " "
        PosTop0.eftpos0 = tpaid(7).ToString & " "
        ' The working head and lines files carry the computer number in their names, so each till
        ' writes its own pair.
        rwmod.saveone("Curtop" & computer & ".pos", 1, 1, 28, postopln)
        rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)


        ' The archive name is month, a dash and the last two digits of the year text.
        If posCompSetup0.KeepArchives0 = "1" Then rwmod.saveArchive(datemonth0 & "-" & Mid(dateyear0, 3, 2))
        If posCompSetup0.KeepDaysTakings0 <> "0" Then
            s = ""
            ' logByInv0 "1" logs as "I" and "0" as "T"; "2" uses "T" when the invoice number
            ' starts with a non-zero digit (e.g. "5123") and "I" otherwise (e.g. "A12" or "0123");
            ' any other value passes an empty string.
            If posCompSetup0.logByInv0 = "1" Then s = "I"
            If posCompSetup0.logByInv0 = "2" And Val(Mid(PosTop0.invoiceNo0, 1, 1)) > 0 Then s = "T"
            If posCompSetup0.logByInv0 = "2" And Val(Mid(PosTop0.invoiceNo0, 1, 1)) = 0 Then s = "I"
            If posCompSetup0.logByInv0 = "0" Then s = "T"
            rwmod.saveDayTake(s)
        End If

        If Val(posCompSetup0.logByInv0) > 0 Then '  Payment Logging 
            ' In mode 2 a sale whose invoice number starts with a non-zero digit writes no ledger
            ' entries; modes 1 and above otherwise log every tender with a non-zero amount.
            If Val(posCompSetup0.logByInv0) = 2 And Val(Mid(PosTop0.invoiceNo0, 1, 1)) > 0 Then

            Else
                If Val(PosTop0.card10) <> 0 Then rwmod.saveinvToLedger(datemonth0 & "-" & dateyear0, AllSetup0.card1cat0, AllSetup0.card1bank0, PosTop0.card10, Trim(AllSetup0.card1name0))
                If Val(PosTop0.card20) <> 0 Then rwmod.saveinvToLedger(datemonth0 & "-" & dateyear0, AllSetup0.card2cat0, AllSetup0.card2bank0, PosTop0.card20, Trim(AllSetup0.card2name0))
                If Val(PosTop0.card30) <> 0 Then rwmod.saveinvToLedger(datemonth0 & "-" & dateyear0, AllSetup0.card3cat0, AllSetup0.card3bank0, PosTop0.card30, Trim(AllSetup0.card3name0))
                If Val(PosTop0.card40) <> 0 Then rwmod.saveinvToLedger(datemonth0 & "-" & dateyear0, AllSetup0.card4cat0, AllSetup0.card4bank0, PosTop0.card40, Trim(AllSetup0.card4name0))
                If Val(PosTop0.card50) <> 0 Then rwmod.saveinvToLedger(datemonth0 & "-" & dateyear0, AllSetup0.card5cat0, AllSetup0.card5bank0, PosTop0.card50, Trim(AllSetup0.card5name0))
                If Val(PosTop0.Cheque0) <> 0 Then rwmod.saveinvToLedger(datemonth0 & "-" & dateyear0, AllSetup0.chequecat0, AllSetup0.chequebank0, PosTop0.Cheque0, "Cheque")
                If Val(PosTop0.eftpos0) <> 0 Then rwmod.saveinvToLedger(datemonth0 & "-" & dateyear0, AllSetup0.eftposcat0, AllSetup0.eftposbank0, PosTop0.eftpos0, "Eftpos")
                ' Cash goes to the ledger net of cash-out: cash 100 with cash-out 20 posts 80 as
                ' "Cash - Cashout", and cash 0 with cash-out 20 posts -20.
                If Val(PosTop0.cash0) <> 0 Or Val(PosTop0.cashout0) <> 0 Then
                    If Val(PosTop0.cashout0) <> 0 Then
                        rwmod.saveinvToLedger(datemonth0 & "-" & dateyear0, AllSetup0.cashcat0, AllSetup0.cashbank0, ((Val(PosTop0.cash0) - Val(PosTop0.cashout0))).ToString, "Cash - Cashout")
                    Else
                        rwmod.saveinvToLedger(datemonth0 & "-" & dateyear0, AllSetup0.cashcat0, AllSetup0.cashbank0, PosTop0.cash0, "Cash")
                    End If
                End If
            End If
        End If

        custrecnum = Val(PosTop0.actnum0)
        ' Points are added only for paid sales on account numbers above 1 whose record has
        ' pointYN0 set.
        If custrecnum > 1 And PosTop0.Stat0 = "P" Then
            rwmod.loadone("ANamedata.bw1", 0, custrecnum, 10, custln)
            If custrec0.pointYN0 = "1" Then
                If custrec0.locktag0 = "1" Then
                    ' A record tagged in use is reloaded after the user confirms, so the balance
                    ' added to is the one on file at that moment.
                    MsgBox("THIS CUSTOMER IS TAGGED AS IN USE BY ANOTHER USER PLEASE CHECK" & Chr(13) & "THAT NO OTHER USER HAS THIS RECORD OPEN " & Chr(13) & "Press OK if safe.", MsgBoxStyle.Information, Nothing)
                    rwmod.loadone("ANamedata.bw1", 0, custrecnum, 10, custln)
                End If
                tot = Val(PosTop0.points0)
                ' The balance is kept as a whole-number string: "120" plus 15 points gives "135".
                custrec0.pointBAL0 = Format(CDec(Val(custrec0.pointBAL0)) + tot, "0")
                custrec0.locktag0 = "0"
                rwmod.saveone("ANamedata.bw1", 0, custrecnum, 10, custln)
            End If
        End If

        ' The head and lines go to the invoicing record only after the totals, ledger and points
        ' above are written.
        rwmod.loadPosToInvoicingREC(PosTop0, posBot0)

        changeLabel.Text = Format(Val(changeamount), "c")
        ' Stopping the timer keeps its tick from replacing the change shown on the pole with the
        ' sale total.
        TimerPole.Enabled = False
        If posCompSetup0.poleOn0 = "1" Then
            setupform.displaypole("CHANGE = " & Trim(changeLabel.Text), Trim(posCompSetup0.poleMess0), True)
        End If
    End Sub

    Private Sub payamtshow(ByRef paidt As Decimal)
        If posCompSetup0.Isoundoff0 <> "1" Then
            ' Any error loading or playing the sound is passed over so payment carries on.
            On Error Resume Next
            Dim player As New System.Media.SoundPlayer("posmbox.wav")
            player.Play()
        End If

        utilform.inputPanel.BackgroundImage = My.Resources.brownbaklt
        utilform.ExTaxKey.Visible = False
        utilform.inputPanel.Visible = True
        ' The entry is prefilled with the given amount, or else with what is still owed: temptot
        ' 50 with 20 tendered shows "30.00".
        If paidt <> 0 Then
            utilform.TextBox.Text = Format(paidt.ToString, "0.00")
        Else
            utilform.TextBox.Text = Format(temptot - tendedtot, "0.00")
        End If
        Me.BringToFront()
        Application.DoEvents()
        utilform.ShowDialog()
        ' The till form is shown and raised, then disabled again, so it stays inactive while the
        ' payment steps continue.
        Me.Enabled = True
        Me.Show()
        Me.BringToFront()
        Me.Enabled = False
        ' An empty entry gives 0. The amount is added to the running tendered total and returned
        ' through paidt.
        paidt = Val(Rub)
        tendedtot = tendedtot + paidt

    End Sub

    Public Sub resetpos()
        Me.Cursor = Cursors.WaitCursor
        tendedtot = 0
        paidamt = 0
        Round = 0
        ' All 80 line slots and the head are cleared and written out, so the working files match
        ' the empty sale.
        For I = 0 To 79
            cleanposbot(posBot0.posItem0(I))
        Next
        cleanpostop()
        rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
        rwmod.saveone("Curtop" & computer & ".pos", 1, 1, 28, postopln)
        ' The staff label skips the first five characters of the selected entry and keeps up to
        ' 24; padding to 30 gives Mid enough text.
        StaffLabel.Text = Trim(Mid(salesCombo.SelectedItem.PadRight(30), 6, 24))
        ' Staff numbers are the list index plus one, so the first entry is staff 1.
        PosTop0.Staff0 = salesCombo.SelectedIndex + 1
        PosTop0.day0 = dateday0
        PosTop0.month0 = datemonth0
        PosTop0.year0 = dateyear0
        nameBox.Text = Trim(PosTop0.Name0)
        customerLabel.Text = "Account No." & Val(PosTop0.actnum0).ToString & " Customer Details"
        custrecnum = Val(PosTop0.actnum0)
        ' The customer warning shows only for account numbers above 1.
        If custrecnum > 1 Then
            custWarnLabel.Visible = True
        Else
            custWarnLabel.Visible = False
        End If
        CustNameLabel.Text = nameBox.Text
        nameBotPan.Text = CustNameLabel.Text
        addBox.Text = Trim(PosTop0.add0)
        CityBox.Text = Trim(PosTop0.city0)
        PostBox.Text = Trim(PosTop0.post0)
        phBox.Text = Trim(PosTop0.ph0)
        If PosTop0.taxempt0 = "1" Then
            taxexempCk.Checked = True
        Else
            taxexempCk.Checked = False
        End If
        If PosTop0.rate0 = "R" Then
            RetailCk.Checked = True
            RetailCk.BackgroundImage = My.Resources.butinorg
        Else
            RetailCk.BackgroundImage = Nothing
        End If
        If PosTop0.rate0 = "W" Then
            WholeCk.Checked = True
            WholeCk.BackgroundImage = My.Resources.butinorg
        Else
            WholeCk.BackgroundImage = Nothing
        End If
        If PosTop0.rate0 = "B" Then
            bulkCk.Checked = True
            bulkCk.BackgroundImage = My.Resources.butinorg
        Else
            bulkCk.BackgroundImage = Nothing
        End If
        If PosTop0.rate0 = "T" Then
            TradeCk.Checked = True
            TradeCk.BackgroundImage = My.Resources.butinorg
        Else
            TradeCk.BackgroundImage = Nothing
        End If
        payEftBut.Visible = False
        PayCashBut.Visible = False
        rowstart = 0 : botrecnum = 0 : lastRec = 0
        lastposline0 = posBot0.posItem0(botrecnum)
        cashoutTag = 0
        fillboxs()
        ' newInv is set before the start-up steps, so the customer list opens only if it is still
        ' 1 after the customer step.
        newInv = 1
        ' A new sale starts with staff selection when that check is on and enabled, otherwise with
        ' customer entry when CustomerAsk0 is "1", otherwise with scanning.
        If staffCk.Checked = True And staffCk.Enabled = True Then
            staffBut_Click(Nothing, Nothing)
        Else
            If posCompSetup0.CustomerAsk0 = "1" Then
                custBut_Click(Nothing, Nothing)
                If newInv = 1 And posCompSetup0.Customerlistshow0 = "1" Then CustListBut_Click(Nothing, Nothing)
            Else
                scanBut_Click(Nothing, Nothing)
            End If
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub filebox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles filebox.Click
        stockfilebut_Click(Nothing, e)
    End Sub

    Private Sub PayCashBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayCashBut.Click
        ' Every tender choice is cleared so cash is the only one selected when payBut_Click runs;
        ' SkipPayWizzTag and P are set to 1 first.
        utilform.card1ck.BackgroundImage = Nothing
        utilform.card2Ck.BackgroundImage = Nothing
        utilform.Card3Ck.BackgroundImage = Nothing
        utilform.card4Ck.BackgroundImage = Nothing
        utilform.Card5Ck.BackgroundImage = Nothing
        utilform.ChequeCk.BackgroundImage = Nothing
        utilform.EftposCk.BackgroundImage = Nothing
        utilform.cashCk.BackgroundImage = Nothing

        utilform.card1ck.Checked = False
        utilform.card2Ck.Checked = False
        utilform.Card3Ck.Checked = False
        utilform.card4Ck.Checked = False
        utilform.Card5Ck.Checked = False
        utilform.ChequeCk.Checked = False
        utilform.EftposCk.Checked = False
        utilform.cashCk.Checked = True
        utilform.cashCk.BackgroundImage = My.Resources.butinorg
        utilform.paidSaleBut.Enabled = True
        SkipPayWizzTag = 1
        P = 1
        payBut_Click(Nothing, Nothing)
    End Sub

    Private Sub payEftBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles payEftBut.Click
        ' As the cash button, but eftpos is the tender chosen and a cash-out question may come
        ' first.
        utilform.card1ck.BackgroundImage = Nothing
        utilform.card2Ck.BackgroundImage = Nothing
        utilform.Card3Ck.BackgroundImage = Nothing
        utilform.card4Ck.BackgroundImage = Nothing
        utilform.Card5Ck.BackgroundImage = Nothing
        utilform.ChequeCk.BackgroundImage = Nothing
        utilform.EftposCk.BackgroundImage = Nothing
        utilform.cashCk.BackgroundImage = Nothing

        utilform.card1ck.Checked = False
        utilform.card2Ck.Checked = False
        utilform.Card3Ck.Checked = False
        utilform.card4Ck.Checked = False
        utilform.Card5Ck.Checked = False
        utilform.ChequeCk.Checked = False
        utilform.EftposCk.Checked = True
        utilform.EftposCk.BackgroundImage = My.Resources.butinorg
        utilform.cashCk.Checked = False
        utilform.paidSaleBut.Enabled = True

        ' The question is asked only when CashOutCk0 is 0. Yes enables cash-out, No carries on
        ' without it, and Cancel returns before payment with eftpos still selected.
        If Val(posCompSetup0.CashOutCk0) = 0 Then
            ' Yes, No and Cancel, with No as the default.
            I = MsgBox("Do you need CASH-OUT", MsgBoxStyle.YesNoCancel + MsgBoxStyle.DefaultButton2, " CASH OUT ")
            If I = MsgBoxResult.Yes Then
                cashoutTag = 1
                utilform.cashoutBut.Enabled = True
            End If
            If I = MsgBoxResult.Cancel Then Exit Sub
        End If

        SkipPayWizzTag = 1
        P = 1
        payBut_Click(Nothing, Nothing)
    End Sub

    Private Sub printlastBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printlastBut.Click
        PrintInvType()
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Drops the sale once the user agrees: the stock its lines took is put back and the till starts
    ''' a new sale. A recalled invoice keeps its stock, which belongs to the invoice still in its book.
    ''' </summary>
    Public Sub AbortBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbortBut.Click
        If MsgBox("Abort this sale and clear all of its lines?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Abort Sale") = MsgBoxResult.No Then
            ' On No the scan box gets focus back when posmode is 1.
            If posmode = 1 Then scanBox.Select()
            Exit Sub
        End If
        If PosTop0.loadedInv0 <> "1" Then
            For I = 0 To 79
                ' Each of the 80 line slots is passed back through AdjustStockAndSales, empty ones
                ' included.
                AdjustStockAndSales(0, posBot0.posItem0(I), "N", Val(PosTop0.month0), Val(PosTop0.year0), 1)
            Next
        End If
        ' resetpos leaves the total labels as they were, so they are blanked afterwards.
        resetpos()
        taxtotLabel.Text = "0.00"
        GtotLabel.Text = ""
        changeLabel.Text = ""
    End Sub

    ''' <summary>
    ''' A sale with a total goes on hold, head and lines, in a file of its own; on an empty sale the
    ''' held sales are listed and the one chosen comes back as the current sale.
    ''' </summary>
    Private Sub onholdbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onholdbut.Click
        Dim holdfile As String
        Dim stamp As Date = Now
        If Val(PosTop0.total0) <> 0 Then
            ' A second hold within the same second takes the next free second.
            Do
                ' The name is month, day and time to the second, then ".h" and the computer number
                ' in two digits (computer "3" gives ".h03").
                holdfile = "Hold" & Format(stamp, "MMddHHmmss") & ".h" & Format(Val(computer), "00")
                stamp = stamp.AddSeconds(1)
            Loop While System.IO.File.Exists(NetPath & holdfile)
            saveone(holdfile, 1, 1, 27, posbotln)
            saveone(holdfile, 1, 2, 28, posbotln)
            resetpos()
        Else
            Holdform.ShowDialog()
            Me.BringToFront()
            holdfile = Trim(Holdform.holdfile)
            ' An empty name means nothing was chosen and the current sale is left alone.
            If holdfile = "" Then Exit Sub
            loadone(holdfile, 1, 1, 27, posbotln)
            loadone(holdfile, 1, 2, 28, posbotln)
            ' The hold file is deleted once loaded, so a held sale can be taken back only once.
            Kill(NetPath & holdfile)
            nameBox.Text = Trim(PosTop0.Name0)
            addBox.Text = Trim(PosTop0.add0)
            CityBox.Text = Trim(PosTop0.city0)
            PostBox.Text = Trim(PosTop0.post0)
            phBox.Text = Trim(PosTop0.ph0)
            ' The rate buttons are set from the restored head with only the matching one checked.
            taxexempCk.Checked = PosTop0.taxempt0 = "1"
            RetailCk.Checked = PosTop0.rate0 = "R"
            WholeCk.Checked = PosTop0.rate0 = "W"
            bulkCk.Checked = PosTop0.rate0 = "B"
            TradeCk.Checked = PosTop0.rate0 = "T"
            custrecnum = Val(PosTop0.actnum0)
            savecustname()
            ' The restored lines are written to this computer's working lines file before the grid
            ' is refilled from the first row.
            rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
            rowstart = 0 : botrecnum = 0 : lastRec = 0
            lastposline0 = posBot0.posItem0(botrecnum)
            fillboxs()
            ' newInv 0 marks the restored sale as a continuing one rather than a fresh start.
            newInv = 0
            scanBut_Click(Nothing, Nothing)
        End If
        ' Lit while held sales are waiting, as at start-up.
        Holdform.FileListBox1.Refresh()
        If Holdform.FileListBox1.Items.Count > 0 Then
            onholdbut.BackgroundImage = My.Resources.butinorg
        Else
            onholdbut.BackgroundImage = Nothing
        End If
    End Sub

    Private Sub listInvBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listInvBut.Click, invbut.Click
        ' An invoice is recalled only into an empty sale, as a held sale is taken back.
        If Val(PosTop0.total0) <> 0 Then
            MsgBox("Finish or abort this sale before recalling an invoice", MsgBoxStyle.Exclamation, "Invoices")
            Exit Sub
        End If
        ' Mode 1 opens the list for recalling invoices; the archive button uses mode 2.
        listForm.listmode = 1
        listForm.ShowDialog()
        Me.BringToFront()
    End Sub

    Private Sub ArchiveBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArchiveBut.Click
        listForm.listmode = 2
        listForm.ShowDialog()
        Me.BringToFront()
    End Sub

    Private Sub abkbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles abkbut.Click
        ' Opens customer entry and then the customer list in one press.
        custBut_Click(sender, e)
        CustListBut_Click(sender, e)
    End Sub

    Private Sub pricebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pricebut.Click
        findBut_Click(sender, e)
    End Sub

    Private Sub menuBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuBut.Click
        hotkeyshow_Click(sender, e)
    End Sub

    Private Sub ordbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ordbut.Click
        utilform.inputPanel.BackgroundImage = My.Resources.lGreenbaklt
        utilform.ExTaxKey.Visible = False
        utilform.inputPanel.Visible = True
        utilform.InputLabel.Text = "ENTER ORDER NUMBER."
        ' The entry is prefilled with the current order number. An empty entry keeps it, and a new
        ' one is saved to the working head file at once.
        utilform.TextBox.Text = Trim(PosTop0.orderNo0)
        utilform.ShowDialog()
        Me.BringToFront()
        If Trim(Rub) <> "" Then
            PosTop0.orderNo0 = Trim(Rub) & " "
            saveone("Curtop" & computer & ".pos", 1, 1, 28, postopln)
        End If
        If posmode = 1 Then scanBox.Select()
    End Sub

    ''' <summary>
    ''' Once the delay set by the caller has passed, the pole display shows the sale's total.
    ''' </summary>
    Private Sub TimerPole_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPole.Tick
        ' The timer is one-shot: it turns itself off on the first tick before updating the pole.
        TimerPole.Enabled = False
        If posCompSetup0.poleOn0 = "1" Then setupform.displaypole("TOTAL = " & Trim(GtotLabel.Text), Trim(posCompSetup0.poleMess0), False)
    End Sub

End Class
