' Loads a saved invoice into the point-of-sale screen, and adds or removes the special lines on a
' sale's 80 bottom lines: payment notes, cash out, total adjustments and discounts, and deletions.
' Every routine works on the shared posBot0.posItem0 array through the cursor botrecnum. A line
' counts as blank when its part number and name trim to empty and its cost and sell read as zero
' by Val. Each adder moves botrecnum to a blank line, sets lastRec and lastposline0 from it,
' writes the new line, steps to the next blank line and calls fillboxs to redraw. Cash out and
' adjustment amounts come from the modal utilform dialog and are read back from Rub once it
' closes.
Partial Public Class pointForm
    Inherits System.Windows.Forms.Form


    Public Sub loadOldInvToPos()

        'load Invoice
        rwmod.loadInvoice(Pre, InvNumber)

        'load Current posstat ---------------------------
        IvToptemp0 = IvTopRec0

        'BOTTOM

        For I = 0 To 79
            ' All 80 lines (0 to 79) are cleared first, so fields the copy loop below never sets
            ' start out blank rather than holding the previous sale's values.
            cleanposbot(posBot0.posItem0(I))
        Next

        cleanpostop()

        ' The cleared state is written to the files named from computer before any invoice data is
        ' copied in; the loaded state is written again near the end.
        rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
        rwmod.saveone("Curtop" & computer & ".pos", 1, 1, 28, postopln)

        PosTop0.loadedInv0 = "1"
        PosTop0.Stat0 = IvTopRec0.Stat0
        ' invoiceNo0 joins the prefix and number, e.g. Pre "A" and InvNumber 123 give "A123".
        PosTop0.invoiceNo0 = Pre & InvNumber.ToString
        PosTop0.orderNo0 = IvTopRec0.order0
        PosTop0.actnum0 = IvTopRec0.Actnum0
        PosTop0.Name0 = IvTopRec0.name0
        PosTop0.add0 = IvTopRec0.add0
        PosTop0.city0 = IvTopRec0.city0
        PosTop0.post0 = IvTopRec0.post0
        PosTop0.ph0 = IvTopRec0.ph0
        PosTop0.rate0 = IvTopRec0.rate0
        ' The date comes from dateday0, datemonth0 and dateyear0, not from the invoice record.
        PosTop0.day0 = dateday0
        PosTop0.month0 = datemonth0
        PosTop0.year0 = dateyear0
        PosTop0.total0 = IvTopRec0.invTotal0
        PosTop0.partpaid0 = IvTopRec0.PartPaid0
        PosTop0.tottax0 = IvTopRec0.invtaxtot0
        PosTop0.points0 = IvTopRec0.pointBAL0
        PosTop0.Staff0 = IvTopRec0.Staff0
        ' chequeNo0 takes the payment type, which PartPaidLineSet later prints on the payment
        ' note.
        PosTop0.chequeNo0 = IvTopRec0.PaymentType0


        ' load bottom -----------
        For row = 0 To 79
            ' ivlist0 is read from index 1, so invoice line n+1 fills sale line n.
            posBot0.posItem0(row).linkQty0 = ivlist0(row + 1).linkQty0
            posBot0.posItem0(row).recordNum0 = ivlist0(row + 1).recordNum0
            posBot0.posItem0(row).FileName0 = ivlist0(row + 1).FileName0
            posBot0.posItem0(row).Qty0 = ivlist0(row + 1).Qty0
            posBot0.posItem0(row).partnum0 = ivlist0(row + 1).partnum0
            posBot0.posItem0(row).partname0 = ivlist0(row + 1).partname0
            posBot0.posItem0(row).Points0 = ivlist0(row + 1).Points0
            posBot0.posItem0(row).cost0 = ivlist0(row + 1).cost0
            posBot0.posItem0(row).tax0 = ivlist0(row + 1).tax0
            posBot0.posItem0(row).Sell0 = ivlist0(row + 1).Sell0
            posBot0.posItem0(row).Retail0 = ivlist0(row + 1).Retail0
            ' Bulk0, Trade0 and Wholesale0 are not copied, so they keep whatever cleanposbot left
            ' in them.
            posBot0.posItem0(row).TaxBeforMarkup0 = ivlist0(row + 1).TaxBeforMarkup0
        Next
        ' Page2recnum0 is blanked, so the next save of lines 21 to 80 takes a new invbot2.iv4 record
        IvTopRec0.Page2recnum0 = Space(5)


        nameBox.Text = Trim(PosTop0.Name0)
        ' The account number goes through Val, so padding drops, e.g. "   42" shows as "42", and
        ' custrecnum gets the same number 42.
        customerLabel.Text = "Account No." & Val(PosTop0.actnum0).ToString & " Customer Details"
        custrecnum = Val(PosTop0.actnum0)
        CustNameLabel.Text = nameBox.Text
        nameBotPan.Text = CustNameLabel.Text
        addBox.Text = Trim(PosTop0.add0)
        CityBox.Text = Trim(PosTop0.city0)
        PostBox.Text = Trim(PosTop0.post0)
        phBox.Text = Trim(PosTop0.ph0)
        ' taxempt0 is not among the fields copied from IvTopRec0, so the box shows what PosTop0
        ' holds after cleanpostop.
        If PosTop0.taxempt0 = "1" Then
            taxexempCk.Checked = True
        Else
            taxexempCk.Checked = False
        End If

        ' Each of the rate codes R, W, B and T checks its own button and gives it the butinorg
        ' image while the other three lose the image; Checked is only ever set to True here, and
        ' any other code leaves all four without the image.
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


        rowstart = 0
        botrecnum = 0
        lastRec = 0
        lastposline0 = posBot0.posItem0(botrecnum)

        row = 0

        ' Saved again so the files now hold the loaded invoice instead of the blank state written
        ' above.
        rwmod.saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
        rwmod.saveone("Curtop" & computer & ".pos", 1, 1, 28, postopln)

        fillboxs()

        newInv = 0

        ' The scan handler is called directly with Nothing for both sender and e.
        scanBut_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Writes a payment note line for tendedtot into the first blank line at or after botrecnum; a
    ''' zero tendedtot adds nothing.
    ''' </summary>
    Private Sub PartPaidLineSet()
        If tendedtot = 0 Then
            Exit Sub
        End If
        While Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0
            If botrecnum < 79 Then
                botrecnum = botrecnum + 1
            Else
                MsgBox("BW did not find a blank line on this Invoice or Invoice full" & vbCr & "Part Payment Note Will not be placed on Invoice!", MsgBoxStyle.Exclamation, "Part Payment")
                Exit Sub
            End If
        End While


        lastRec = botrecnum
        lastposline0 = posBot0.posItem0(botrecnum)
        tax = 0
        cleanposbot(posBot0.posItem0(botrecnum))
        posBot0.posItem0(botrecnum).recordNum0 = Space(5)
        posBot0.posItem0(botrecnum).linkQty0 = Space(6)
        posBot0.posItem0(botrecnum).FileName0 = Space(8)
        posBot0.posItem0(botrecnum).Qty0 = Space(6)
        ' Status "P" gives "*FULLY PAID*", any other status "*PART PAID*"; the name shows the
        ' amount in the current culture's currency format, then the date as day-month-year and the
        ' payment type.
        If PosTop0.Stat0 = "P" Then
            posBot0.posItem0(botrecnum).partnum0 = "*FULLY PAID*".PadRight(15)
            posBot0.posItem0(botrecnum).partname0 = Format(tendedtot, "c") & " on " & dateday0 & "-" & datemonth0 & "-" & dateyear0 & " by " & Trim(PosTop0.chequeNo0).PadRight(45)

        Else
            posBot0.posItem0(botrecnum).partnum0 = "*PART PAID*".PadRight(15)
            posBot0.posItem0(botrecnum).partname0 = Format(tendedtot, "c") & " on " & dateday0 & "-" & datemonth0 & "-" & dateyear0 & " by " & Trim(PosTop0.chequeNo0).PadRight(45)

        End If
        ' Cost and Sell0 are zero and only Retail0 carries the tendered amount, e.g. tendedtot 50
        ' stores "50" padded to 10 characters.
        posBot0.posItem0(botrecnum).Points0 = "0"
        posBot0.posItem0(botrecnum).cost0 = "0".PadRight(10)
        posBot0.posItem0(botrecnum).tax0 = "0   "
        posBot0.posItem0(botrecnum).Sell0 = "0".PadRight(10)
        posBot0.posItem0(botrecnum).Retail0 = tendedtot.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Bulk0 = "0".PadRight(10)
        posBot0.posItem0(botrecnum).Trade0 = "0".PadRight(10)
        posBot0.posItem0(botrecnum).Wholesale0 = "0".PadRight(10)
        posBot0.posItem0(botrecnum).TaxBeforMarkup0 = AllSetup0.TaxBeforMarkup0


        ' The note line is no longer blank, so this loop steps at least once and leaves botrecnum
        ' on the next blank line, or on 79 if none follows; both exits redraw.
        While Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0
            If botrecnum < 79 Then
                botrecnum = botrecnum + 1
            Else
                fillboxs()
                Exit Sub
            End If
        End While


        fillboxs()

    End Sub

    ''' <summary>
    ''' Asks for a cash out amount and writes it as a line at the first blank line at or after
    ''' botrecnum.
    ''' </summary>
    Private Sub cashoutset()
        ' check line if blank
        ' asky ofr amount
        ' add line
        If (Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0) Then
            ' AndAlso stops the test before posItem0(80) is read; reaching 80 means no line from
            ' botrecnum to 79 is blank.
            While botrecnum < 80 AndAlso (Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0)
                botrecnum = botrecnum + 1

            End While


            If botrecnum = 80 Then
                MsgBox("BW did not find a blank line on this Invoice or Invoice full" & vbCr & "Please select a blank line", MsgBoxStyle.Exclamation, "Retotal Invoice")
                Exit Sub
            End If

            While botrecnum < 80 AndAlso (Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0)
                botrecnum = botrecnum + 1
            End While


        End If

        ' lastRec and lastposline0 are set from the chosen line before it is overwritten.
        lastRec = botrecnum
        lastposline0 = posBot0.posItem0(botrecnum)

        utilform.inputPanel.BackgroundImage = Nothing
        utilform.inputPanel.BackColor = RGB(255, 192, 192)

        If posCompSetup0.Isoundoff0 <> "1" Then
            ' Once reached, On Error Resume Next stays in force for the rest of this Sub, so later
            ' run-time errors here are passed over too.
            On Error Resume Next
            Dim player As New Media.SoundPlayer("posmbox.wav")
            player.Play()
        End If
        utilform.ExTaxKey.Visible = False
        utilform.inputPanel.Visible = True
        utilform.InputLabel.Text = "Input Cash Out Amount"
        utilform.TextBox.Text = ""
        Me.BringToFront()
        Application.DoEvents()
        ' ShowDialog blocks until utilform closes; the amount is then read from Rub.
        utilform.ShowDialog()
        utilform.inputPanel.BackColor = RGB(215, 238, 187)

        sell = Val(Rub)

        ' A zero or non-numeric entry (Val gives 0) cancels with a sound or beep and writes no
        ' line.
        If Val(Rub) = 0 Then
            If posCompSetup0.Isoundoff0 <> "1" Then
                On Error Resume Next
                Dim player As New Media.SoundPlayer("poscans.wav")
                player.Play()
            Else
                Beep()
            End If
            Exit Sub
        End If
        Me.Show()
        Me.BringToFront()
        tax = 0
        cleanposbot(posBot0.posItem0(botrecnum))
        posBot0.posItem0(botrecnum).recordNum0 = Space(5)
        posBot0.posItem0(botrecnum).linkQty0 = Space(6)
        posBot0.posItem0(botrecnum).FileName0 = Space(8)


        ' The amount goes into Sell0 and all four price tiers, so the line carries the same value
        ' at any rate, e.g. entering 20 stores "20" padded to 10 characters in each.
        posBot0.posItem0(botrecnum).Qty0 = "1".PadRight(6)
        posBot0.posItem0(botrecnum).partnum0 = "- CASH OUT -".PadRight(15)
        posBot0.posItem0(botrecnum).partname0 = "*** CASH OUT Added To Total ***".PadRight(45)
        posBot0.posItem0(botrecnum).Points0 = "0"
        posBot0.posItem0(botrecnum).cost0 = "0".PadRight(10)
        posBot0.posItem0(botrecnum).tax0 = "0   "
        posBot0.posItem0(botrecnum).Sell0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Retail0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Bulk0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Trade0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Wholesale0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).TaxBeforMarkup0 = AllSetup0.TaxBeforMarkup0


        ' Moves the cursor to the next blank line; if none is left it stops at 80, and both paths
        ' redraw.
        While botrecnum < 80 AndAlso (Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0)
            botrecnum = botrecnum + 1
        End While

        If botrecnum = 80 Then
            fillboxs()
            Exit Sub
        End If

        fillboxs()


    End Sub
    ''' <summary>
    ''' Serves both buttons; the late-bound sender.name chooses between a new total and a percent
    ''' discount, and either way the change is written as one line for the difference.
    ''' </summary>
    Private Sub adjTotBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adjTotBut.Click, discountTotBut.Click
        If Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0 Then
            While botrecnum < 80 AndAlso (Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0)
                botrecnum = botrecnum + 1

            End While
            If botrecnum = 80 Then
                MsgBox("BW did not find a blank line on this Invoice or Invoice full" & vbCr & "Please select a blank line", MsgBoxStyle.Exclamation, "Retotal Invoice")
                Exit Sub
            End If
            While botrecnum < 80 AndAlso (Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0)
                botrecnum = botrecnum + 1
            End While
        End If

        lastRec = botrecnum
        lastposline0 = posBot0.posItem0(botrecnum)

        utilform.inputPanel.BackgroundImage = My.Resources.blueback
        ' The adjust branch shows the tax-excluding key, while the discount branch leaves that key
        ' as it stands.
        If sender.name = "adjTotBut" Then

            If posCompSetup0.Isoundoff0 <> "1" Then
                On Error Resume Next
                Dim player As New Media.SoundPlayer("posprice.wav")
                player.Play()
            End If
            utilform.ExTaxKey.Visible = True
            utilform.inputPanel.Visible = True
            utilform.InputLabel.Text = "Input New Total with tax"
            ' The box is prefilled with the total without cash out, e.g. ivTotAmt 250 with
            ' ivcashout 50 shows "200.00".
            utilform.TextBox.Text = Format(ivTotAmt - ivcashout, "0.00")
            Me.BringToFront()
            Application.DoEvents()

            utilform.ShowDialog()
            Me.Show()
            Me.BringToFront()
            sell = Val(Rub)
        Else
            If posCompSetup0.Isoundoff0 <> "1" Then
                On Error Resume Next
                Dim player As New Media.SoundPlayer("posok.wav")
                player.Play()
            End If


            utilform.inputPanel.Visible = True
            utilform.InputLabel.Text = "Enter percent Discount on Total"
            utilform.TextBox.Text = ""
            Me.BringToFront()
            Application.DoEvents()
            utilform.ShowDialog()
            Me.BringToFront()
            Me.Show()
            sell = Val(Rub)
            ' The discounted total: a base of 200 and an entry of 10 give 20 off, so sell is 180.
            sell = (ivTotAmt - ivcashout) * (sell / 100)
            sell = (ivTotAmt - ivcashout) - sell
        End If


        ' A blank entry cancels; sell was already computed, but the exit comes before any line is
        ' changed.
        If Trim(Rub) = "" Then
            If posCompSetup0.Isoundoff0 <> "1" Then
                On Error Resume Next
                Dim player As New Media.SoundPlayer("poscans.wav")
                player.Play()
            Else
                Beep()
            End If
            scanBox.Select()
            Exit Sub
        End If

        ' sell becomes the difference from the base, e.g. 180 - 200 = -20 for a discount, or a new
        ' total of 230 on 200 gives +30.
        sell = sell - (ivTotAmt - ivcashout)
        tax = GettaxonsubF(sell, ivTotAmt - ivcashout, ivTotTax)


        ' The value from GettaxonsubF is turned into (sell - tax) / tax; a zero result is kept as
        ' 0, which avoids dividing by zero.
        If tax <> 0 Then tax = (sell - tax) / tax
        cleanposbot(posBot0.posItem0(botrecnum))
        posBot0.posItem0(botrecnum).recordNum0 = Space(5)
        posBot0.posItem0(botrecnum).linkQty0 = Space(6)
        posBot0.posItem0(botrecnum).FileName0 = Space(8)

        posBot0.posItem0(botrecnum).Qty0 = "1".PadRight(6)
        ' A positive difference is labelled Surcharge; zero or negative is labelled Discount.
        If sell > 0 Then
            posBot0.posItem0(botrecnum).partnum0 = "- Surcharge".PadRight(15)
            posBot0.posItem0(botrecnum).partname0 = "Adjustment / Surcharge on Total".PadRight(45)
        Else
            posBot0.posItem0(botrecnum).partnum0 = "- Discount".PadRight(15)
            posBot0.posItem0(botrecnum).partname0 = "Adjustment / Discount on Total".PadRight(45)
        End If
        ' PadRight(1) only turns an empty PointsPerDoll0 into one space and never shortens it.
        posBot0.posItem0(botrecnum).Points0 = AllSetup0.PointsPerDoll0.PadRight(1)
        posBot0.posItem0(botrecnum).cost0 = "0".PadRight(10)
        ' tax0 holds four characters: two-decimal text cut to four, e.g. 0.1 gives "0.10" and 12.5
        ' gives "12.5".
        posBot0.posItem0(botrecnum).tax0 = Mid(Format(tax, "0.00") & "    ", 1, 4)
        posBot0.posItem0(botrecnum).Sell0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Retail0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Bulk0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Trade0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Wholesale0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).TaxBeforMarkup0 = AllSetup0.TaxBeforMarkup0


        While botrecnum < 80 AndAlso (Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0)
            botrecnum = botrecnum + 1
        End While

        ' With no blank line left, the screen is redrawn and edit mode is entered; otherwise
        ' TimerPole starts with a 100 ms interval and focus returns to scanBox.
        If botrecnum = 80 Then
            fillboxs()
            editBut_Click(Nothing, Nothing)
            Exit Sub
        End If
        fillboxs()
        TimerPole.Interval = 100
        TimerPole.Enabled = True
        scanBox.Select()
    End Sub

    Private Sub deletebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletebut.Click

        ' A line with content is cleared where it stands, and every other line keeps its position.
        If Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0 Then

            fillboxs()
            cleanposbot(posBot0.posItem0(botrecnum))
            fillboxs()

        Else
            ' A blank line is removed instead by moving each later line up one place.
            fillboxs()
            For I = botrecnum To 78
                posBot0.posItem0(I) = posBot0.posItem0(I + 1)
            Next
            cleanposbot(posBot0.posItem0(I))

            lastRec = botrecnum
            lastposline0 = posBot0.posItem0(botrecnum)
            fillboxs()
        End If

        ' Focus returns to scanBox in mode 1 or to desbox(row) in mode 4; other modes leave focus
        ' where it is.
        If posmode = 1 Then scanBox.Select()
        If posmode = 4 Then desbox(row).Select()

    End Sub


End Class
