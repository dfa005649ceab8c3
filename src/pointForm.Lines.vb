' Runs the seven-row line-item grid of the sale screen over the 80 slots of posBot0.posItem0,
' keeping the visible window, the selected line and the totals in step. Every move of the selected
' line changes botrecnum and then calls fillboxs; moves come from the arrow buttons, the
' held-button timer, arrow and Enter keys in the grid boxes, and clicks on a part box. fillboxs
' first calls editRetotal, which compares the line being left with the lastposline0 snapshot taken
' when that line was entered. It then scrolls the window, repaints the rows, takes a new snapshot
' and calls AddTotals. AddTotals rescans all 80 lines into the PosTop0 header and the total
' labels, and both it and editRetotal hand records to saveone.
Option Strict Off
Option Explicit On
Partial Public Class pointForm
	Inherits System.Windows.Forms.Form

    Sub fillboxs()
		
		' row indexes the box arrays as 1 to 7, so 0 is lifted to 1 before the old row is greyed
		' below.
		If row = 0 Then row = 1
		
        ' This must run before lastRec and lastposline0 are reset below, because it compares the
        ' line just left with its snapshot. With tag 0, the cost fill and save happen only if
        ' botrecnum has moved off lastRec.
        editRetotal(0)
		
        If botrecnum < 0 Then botrecnum = 0
        ' row still holds the previously highlighted position here, so this greys the old row; row
        ' is recomputed after the window shifts.
        desbox(row).BackColor = PointModule.RGB(240, 240, 240)
        taxbox(row).BackColor = PointModule.RGB(240, 240, 240)
        sellbox(row).BackColor = PointModule.RGB(240, 240, 240)
        Qtybox(row).BackColor = PointModule.RGB(240, 240, 240)
		
		If botrecnum < rowstart Then rowstart = botrecnum
		
		If botrecnum > rowstart + 6 Then rowstart = botrecnum - 6
		
        lastRec = botrecnum
        ' This snapshot of the newly selected line is what editRetotal compares against on the
        ' next move to detect sell or qty edits.
        lastposline0 = posBot0.posItem0(botrecnum)
        ' row is the screen row (1 to 7) of the selected line; with rowstart 4 and botrecnum 10,
        ' row is 7.
        row = botrecnum - rowstart + 1
        For I = 1 To 7

            partbox(I).Text = Trim(posBot0.posItem0(rowstart + I - 1).partnum0)
            desbox(I).Text = Trim(posBot0.posItem0(rowstart + I - 1).partname0)
            taxbox(I).Text = Trim(posBot0.posItem0(rowstart + I - 1).tax0)
            '5/4/2010 if no value for qty and sell is not 0 put 1 in qty
            If Val(posBot0.posItem0(rowstart + I - 1).Qty0) = 0 And Val(posBot0.posItem0(rowstart + I - 1).Sell0) <> 0 Then _
                posBot0.posItem0(rowstart + I - 1).Qty0 = "1".PadLeft(6)
            ' The sell box shows the extended amount, Sell0 times Qty0, while Sell0 itself stays
            ' the unit price; 2.50 at qty 3 shows $7.50.
            sellbox(I).Text = Format(Val(posBot0.posItem0(rowstart + I - 1).Sell0) * Val(posBot0.posItem0(rowstart + I - 1).Qty0), "c")
            Qtybox(I).Text = Trim(posBot0.posItem0(rowstart + I - 1).Qty0)
        Next I
        ' The selected row is marked by a white background against the grey of the other rows.
        desbox(row).BackColor = Color.White
        taxbox(row).BackColor = Color.White
        sellbox(row).BackColor = Color.White
        Qtybox(row).BackColor = Color.White
        ' The labels show 1-based line numbers, so slot rowstart shows as rowstart+1.
        Labelnum1.Text = rowstart + 1
        Labelnum2.Text = rowstart + 2
        Labelnum3.Text = rowstart + 3
        Labelnum4.Text = rowstart + 4
        Labelnum5.Text = rowstart + 5
        Labelnum6.Text = rowstart + 6
        Labelnum7.Text = rowstart + 7
		
		AddTotals() 'JUST IN CASE SC TAX IS CHEAECKED AND ETC.

    End Sub

    ''' <summary>
    ''' Totals are rebuilt from scratch on every call. Sell0 is treated as tax-inclusive, so tax is
    ''' backed out of the price rather than added to it.
    ''' </summary>
    Sub AddTotals()
        'tax amounts= items that total = -total- and not calculate your cost
        Dim TrxSell As Decimal
        ' These accumulators are shared fields, so they must be zeroed before the loop adds to
        ' them.
        taxtot = 0
        subtot = 0
        cashout = 0
        PointsTot = 0
        costTot = 0
        'add tax and sub totals this is blank rate and zeros out
        For I = 0 To 79
            ' Marker lines "- TOTAL -" and "- SUB-TOTAL -" contribute nothing to any total.
            If Trim(posBot0.posItem0(I).partnum0) = "- TOTAL -" Or Trim(posBot0.posItem0(I).partnum0) = "- SUB-TOTAL -" Then
                TrxSell = 0
            Else
                TrxSell = Val(posBot0.posItem0(I).Sell0)
                ' Cash-out lines get their tax forced to zero and are summed into cashout without
                ' earning points, but they still fall through to subtot below.
                If Trim(posBot0.posItem0(I).partnum0) = "- CASH OUT -" Then
                    posBot0.posItem0(I).tax0 = "0".PadRight(4)
                    cashout = cashout + TrxSell
                Else
                    ' An empty Points0 is filled with the store default, and that default is
                    ' written back into the line.
                    If Trim(posBot0.posItem0(I).Points0) = "" Then posBot0.posItem0(I).Points0 = AllSetup0.PointsPerDoll0
                    ' Points are sell × qty × rate, e.g. 5.00 × 2 × 1 = 10. Qty0 is read before
                    ' the qty default further down, so a priced line still at qty 0 earns no
                    ' points on this pass.
                    PointsTot = PointsTot + CDbl(TrxSell) * Val(posBot0.posItem0(I).Qty0) * Val(posBot0.posItem0(I).Points0)
                End If
                If Val(posBot0.posItem0(I).tax0) <> 0 Then
                    TaxPer = Val(posBot0.posItem0(I).tax0)
                    ' Tax is backed out of the inclusive price: a sell of 11.00 at rate 10 gives
                    ' 11/110×10 = 1.00 per unit.
                    tax = (TrxSell / (100 + TaxPer)) * TaxPer
                Else
                    tax = 0
                End If
                'POINTS CALCULATION IF sell with no qty make qty 1
                If TrxSell <> 0 And Val(posBot0.posItem0(I).Qty0) = 0 Then posBot0.posItem0(I).Qty0 = "1 "
                ' Subtotal and tax both scale by qty, and cash-out lines are included here as
                ' well.
                subtot = subtot + CDbl(TrxSell) * Val(posBot0.posItem0(I).Qty0)
                taxtot = taxtot + CDbl(tax) * Val(posBot0.posItem0(I).Qty0)
                '5/4/2010
                If Mid(posBot0.posItem0(I).partnum0, 1, 11) = "- Surcharge" Or Mid(posBot0.posItem0(I).partnum0, 1, 10) = "- Discount" Then
                    'don't add
                Else
                    ' Lines whose part number starts with "- Surcharge" or "- Discount" are left
                    ' out of the cost total.
                    costTot = costTot + Val(posBot0.posItem0(I).cost0) * Val(posBot0.posItem0(I).Qty0)
                End If

            End If
        Next I
        ' The results go to the iv fields and to the PosTop0 header as formatted strings. Fix
        ' truncates points, so 12.9 becomes 12.
        ivTotAmt = subtot
        ivTotTax = taxtot
        ivcashout = cashout
        ivPointsTot = Fix(PointsTot)
        PosTop0.cost0 = Format(costTot, "0.00")
        PosTop0.cashout0 = cashout.ToString
        PosTop0.total0 = Format(ivTotAmt, "0.00")
        PosTop0.tottax0 = Format(ivTotTax, "0.00")
        PosTop0.points0 = ivPointsTot.ToString

        ivPartPaid = Val(PosTop0.partpaid0)
        'reactivate paytcash and eft button if exist
        If Val(PosTop0.total0) <> 0 And Val(posCompSetup0.QCashCk0) = 0 Then
            ' The pay buttons are only ever shown here, never hidden, and only when the total is
            ' nonzero and QCashCk0 is zero.
            payEftBut.Visible = True
            PayCashBut.Visible = True
        End If
        ' The labels and TimerPole are refreshed only when subtot is nonzero; with a zero subtotal
        ' they keep their previous values.
        If subtot <> 0 Then
            taxtotLabel.Text = Trim(PosTop0.tottax0)
            ' The amount due subtracts any part payment and adds Round; a total of 50.00 with
            ' 20.00 part paid and Round 0 shows $30.00.
            GtotLabel.Text = Format(ivTotAmt - ivPartPaid + Round, "c")
            changeLabel.Text = Format(cashout, "c")
            ' The part-payment notice appears only when something is part-paid and Stat0 is not
            ' "P".
            If ivPartPaid <> 0 And PosTop0.Stat0 <> "P" Then
                ppaylabel.Text = "PART PAYMENT MADE = " + Format(ivPartPaid, "c")
                ppaylabel.Visible = True
            Else
                ppaylabel.Visible = False
            End If
            TimerPole.Interval = 2000 '2 seconds 1 gets it point form activated
            TimerPole.Enabled = True
        End If
        ' The header record goes to saveone after every recalculation.
        saveone("Curtop" & computer & ".pos", 1, 1, 28, postopln)
    End Sub
   

    ''' <summary>
    ''' Books edits to the line being left. tag 1 forces the cost fill and save even when the
    ''' selection has not moved.
    ''' </summary>
    Sub editRetotal(ByVal tag As Integer)
        ' Change cost taking off tax she does it here only when qty sell cost or changes  when
        'fillboxes hit as yymmdd last record screen write screen or down arrow
        'When lastrec has a sell or qty entry
        Dim TrxSellT As Decimal
        Dim TrxSell As Decimal
        ' Edits are detected by comparing numeric values, so "1" against "  1.00" counts as
        ' unchanged.
        If Val(posBot0.posItem0(lastRec).Sell0) <> Val(lastposline0.Sell0) _
        Or Val(posBot0.posItem0(lastRec).Qty0) <> Val(lastposline0.Qty0) Then
            ' A linked line keeps linkQty0 at its qty times the pack's LinkPartQut0.
            If Trim(lastposline0.linkQty0) <> "" And Val(lastposline0.Qty0) <> 0 Then posBot0.posItem0(lastRec).linkQty0 = (Val(lastposline0.linkQty0) * Val(posBot0.posItem0(lastRec).Qty0) / Val(lastposline0.Qty0)).ToString.PadRight(6)
            ' After the linkQty rescale above (e.g. 12 at qty 1 becomes 36 at qty 3), the snapshot
            ' is passed first with last argument 1, then the edited line with 0, both dated by the
            ' header's month and year.
            AdjustStockAndSales(0, lastposline0, "N", CInt(Val(PosTop0.month0)), CInt(Val(PosTop0.year0)), 1)
            AdjustStockAndSales(0, posBot0.posItem0(lastRec), "N", CInt(Val(PosTop0.month0)), CInt(Val(PosTop0.year0)), 0)
        End If
        ' The cost fill runs only when the selection has left lastRec or tag is 1.
        If lastRec <> botrecnum Or tag = 1 Then
            ' A cost is derived only for lines with no cost or no FileName0.
            If Val(posBot0.posItem0(lastRec).cost0) = 0 Or Trim(posBot0.posItem0(lastRec).FileName0) = "" Then
                If Mid(posBot0.posItem0(lastRec).partnum0, 1, 11) <> "- Surcharge" And Mid(posBot0.posItem0(lastRec).partnum0, 1, 10) <> "- Discount" Then
                    TrxSell = Val(posBot0.posItem0(lastRec).Sell0)
                    If Val(posBot0.posItem0(lastRec).tax0) <> 0 Then
                        TaxPer = Val(posBot0.posItem0(lastRec).tax0)
                        ' Tax is rounded to 4 decimals before it is taken off. Sell 11 at rate 10
                        ' gives tax 1.0000 and cost 10, left-padded to 10 characters.
                        tax = Val(Format((TrxSell / (100 + TaxPer)) * TaxPer, "0.0000"))
                        TrxSellT = TrxSell - tax
                        posBot0.posItem0(lastRec).cost0 = TrxSellT.ToString.PadLeft(10)
                    Else
                        posBot0.posItem0(lastRec).cost0 = TrxSell.ToString.PadLeft(10)
                    End If
                End If
            End If
            ' The bottom-line records go to saveone whenever the cost step is reached, even if no
            ' cost was filled.
            saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
        End If
    End Sub

    Private Sub listUpBut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles listUpBut.Click
        If botrecnum > 0 Then
            botrecnum = botrecnum - 1
        Else
            Beep()
        End If
        ' fillboxs is needed even with no move, because it books pending edits and recalculates
        ' totals.
        fillboxs()
        'Sets focus back to the box you were in when you clicked arrow botton (don't set to part box)
        If posmode = 4 Then desbox(row).Select()
        If posmode = 1 Then scanBox.Select()
    End Sub

    Private Sub listDnBut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles listDnBut.Click
        ' 79 is the last of the 80 slots.
        If botrecnum < 79 Then
            botrecnum = botrecnum + 1
        Else
            Beep()
        End If
        fillboxs()
        'Sets focus back to the box you were in when you clicked arrow botton (don't set to part box)
        If posmode = 4 Then desbox(row).Select()
        If posmode = 1 Then scanBox.Select()
    End Sub

    Private Sub Timerscroll_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timerscroll.Tick
        ' This gives auto-repeat: the first tick comes after the 700 ms set on release, then ticks
        ' every 50 ms while scrollbut is nonzero.
        Timerscroll.Interval = 50
        If scrollbut = 1 Then
            listDnBut_Click(Nothing, Nothing)
        ElseIf scrollbut = 2 Then
            listUpBut_Click(Nothing, Nothing)
        ElseIf scrollbut = 3 Then
            PartupBut_Click(Nothing, Nothing)
        ElseIf scrollbut = 4 Then
            PartDnBut_Click(Nothing, Nothing)
        ElseIf scrollbut = 5 Then
            PartPgUpBut_Click(Nothing, Nothing)
        ElseIf scrollbut = 6 Then
            PartPgDnBut_Click(Nothing, Nothing)
        Else
            ' scrollbut 0 (set on release) stops the timer and restores the 700 ms start delay for
            ' the next hold.
            Timerscroll.Enabled = False
            Timerscroll.Interval = 700
        End If
    End Sub

    Private Sub listDnBut_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles listDnBut.MouseDown
        ' Holding starts the timer. On release the Click handler still moves one line, so a short
        ' press moves exactly one line.
        scrollbut = 1
        Timerscroll.Enabled = True
    End Sub

    Private Sub listUpBut_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles listUpBut.MouseDown
        scrollbut = 2
        Timerscroll.Enabled = True
    End Sub

    Private Sub listUpBut_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles listUpBut.MouseUp, listDnBut.MouseUp, PartPgUpBut.MouseUp, PartupBut.MouseUp, PartDnBut.MouseUp, PartPgDnBut.MouseUp
        ' One release handler serves all six scroll buttons.
        scrollbut = 0
        Timerscroll.Enabled = False
        Timerscroll.Interval = 700
    End Sub

    Private Sub TextBox1_KeyDown(ByVal eventSender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, TextBox2.KeyDown, TextBox7.KeyDown, TextBox6.KeyDown, TextBox5.KeyDown, TextBox4.KeyDown, TextBox3.KeyDown
        ' Field order in a row is description → sell → tax → qty. SuppressKeyPress keeps the key
        ' out of the box.
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Tab Then
            sellbox(row).Select()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            If botrecnum < 79 Then
                ' Focus moves to scanBut before botrecnum and rowstart change, so the Leave
                ' handler of the box being left stores its text into the line given by its Tag and
                ' the old rowstart, before fillboxs overwrites the boxes.
                scanBut.Select()
                botrecnum = botrecnum + 1
                fillboxs()
                desbox(row).Select()
            Else
                Beep()
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            If botrecnum > 0 Then
                scanBut.Select()
                botrecnum = botrecnum - 1
                fillboxs()
                desbox(row).Select()
            Else
                Beep()
            End If
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub priceBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles priceBox1.KeyDown, priceBox2.KeyDown, priceBox7.KeyDown, priceBox6.KeyDown, priceBox5.KeyDown, priceBox4.KeyDown, priceBox3.KeyDown
        Dim newSell As Decimal
        ' X adds tax to the typed price using the row's rate, or the store default when the tax
        ' box is zero: 10.00 at rate 8 becomes 10.80. Here tax holds a fraction, not the tax
        ' amount it holds in AddTotals.
        If e.KeyData = Keys.X Then
            If Val(taxbox(row).Text) = 0 Then
                tax = CDbl(Trim(AllSetup0.taxdefault0)) / 100
                ' The line index is Tag + rowstart - 1, the same mapping used by the part-box
                ' click and description Leave handlers.
                posBot0.posItem0(CInt(Val(sender.tag) + rowstart - 1)).tax0 = Trim(AllSetup0.taxdefault0)
            Else
                tax = Val(taxbox(row).Text) / 100
            End If
            newSell = Val(sender.text)
            If tax <> 0 Then newSell = newSell + newSell * tax
            sender.text = newSell.ToString
            taxbox(row).Select()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Tab Then
            taxbox(row).Select()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            If botrecnum < 79 Then
                scanBut.Select()
                botrecnum = botrecnum + 1
                fillboxs()
                desbox(row).Select()
            Else
                Beep()
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            If botrecnum > 0 Then
                scanBut.Select()
                botrecnum = botrecnum - 1
                fillboxs()
                desbox(row).Select()
            Else
                Beep()
            End If
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub TaxBox1_KeyDown(ByVal eventSender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TaxBox1.KeyDown, TaxBox2.KeyDown, TaxBox7.KeyDown, TaxBox6.KeyDown, TaxBox5.KeyDown, TaxBox4.KeyDown, TaxBox3.KeyDown
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Tab Then
            Qtybox(row).Select()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            If botrecnum < 79 Then
                scanBut.Select()
                botrecnum = botrecnum + 1
                fillboxs()
                desbox(row).Select()
            Else
                Beep()
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            If botrecnum > 0 Then
                scanBut.Select()
                botrecnum = botrecnum - 1
                fillboxs()
                desbox(row).Select()
            Else
                Beep()
            End If
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub QtyBox1_KeyDown(ByVal eventSender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles QtyBox1.KeyDown, QtyBox2.KeyDown, QtyBox7.KeyDown, QtyBox6.KeyDown, QtyBox5.KeyDown, QtyBox4.KeyDown, QtyBox3.KeyDown
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Tab Then
            ' Qty is the last field in a row, so Enter or Tab here advances to the next line
            ' exactly as Down does.
            If botrecnum < 79 Then
                scanBut.Select()
                botrecnum = botrecnum + 1
                fillboxs()
                desbox(row).Select()
            Else
                Beep()
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            If botrecnum < 79 Then
                scanBut.Select()
                botrecnum = botrecnum + 1
                fillboxs()
                desbox(row).Select()
            Else
                Beep()
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            If botrecnum > 0 Then
                scanBut.Select()
                botrecnum = botrecnum - 1
                fillboxs()
                desbox(row).Select()
            Else
                Beep()
            End If
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub partBox7_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles partBox7.MouseClick, partBox6.MouseClick, partBox5.MouseClick, partBox4.MouseClick, partBox3.MouseClick, partBox2.MouseClick, partBox1.MouseClick
        botrecnum = CInt(Val(sender.tag) + rowstart - 1)
        fillboxs()
        ' Focus is passed forward to the next control in tab order, so the part box does not keep
        ' it.
        Me.SelectNextControl(CType(sender, Control), True, True, True, True)
    End Sub

    Private Sub TextBox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Leave, TextBox2.Leave, TextBox7.Leave, TextBox6.Leave, TextBox5.Leave, TextBox4.Leave, TextBox3.Leave
        ' The description is written back trimmed and padded to 45 characters, using the rowstart
        ' in force when focus leaves the box.
        posBot0.posItem0(CInt(Val(sender.tag) + rowstart - 1)).partname0 = Trim(CStr(sender.Text)).PadRight(45)
    End Sub

End Class
