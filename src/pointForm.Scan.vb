' Adds a stock part to the open invoice and drives the scan box used to pick parts. AddPartToInv
' rereads the part record and finds a blank invoice line. It then prompts through utilform for
' quantity, price and discount, as the part's flags and the form's checkboxes require, and checks
' stock. Finally it merges the sale into a matching line or fills the blank one, and moves
' botrecnum to the next blank line. utilform's dialog returns its text in the shared Rub. The scan
' box handlers do a prefix lookup in parttemp0 while the user types and pass the code to
' ScanOkSame on Enter.
Imports C1.Win.C1Spell
Imports System.Drawing.Printing
Partial Public Class pointForm
    Inherits System.Windows.Forms.Form


    Private Sub AddPartToInv()
        Dim qutext As String
        Dim Reply2 As MsgBoxResult
        qutext = ""
        ' Rereads the part record at partrecnum. If its part number no longer matches the cached
        ' part0 entry, ignoring case and surrounding spaces, the sale stops before anything is
        ' written.
        rwmod.loadone(FILENAME & ".Pbf", 0, partrecnum, 1, 416)
        If UCase(Trim(partrec0.partnum0)) <> UCase(Trim(part0(partrecnum).partnum0)) Then
            MsgBox("This Part has been move or changed by another user! (refresh Stock list)", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' A line counts as used when any of part number, name, cost or sell is set. The search
        ' stops at the last line, index 79.
        If Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0 Then
            ' The search starts at the current botrecnum and moves forward only, so blank lines
            ' above it are not reused.
            Do
                If botrecnum >= 79 Then
                    MsgBox("BW did not find a blank line on this Invoice or Invoice full", MsgBoxStyle.OkOnly)
                    Exit Sub
                End If

                botrecnum = botrecnum + 1
                If Trim(posBot0.posItem0(botrecnum).partnum0) = "" And Trim(posBot0.posItem0(botrecnum).partname0) = "" And Val(posBot0.posItem0(botrecnum).cost0) = 0 And Val(posBot0.posItem0(botrecnum).Sell0) = 0 Then Exit Do
            Loop


        End If
        ' lastRec and lastposline0 keep the chosen line number and a copy of its contents as they
        ' were before this add writes to it.
        lastRec = botrecnum
        lastposline0 = posBot0.posItem0(botrecnum)
        ' J works as a flag here. When it is 1 on arrival at SetQutLoop, the quantity prompt is
        ' forced after a rejected quantity or a refused must-have stock override. From
        ' StockInvoice on, J is reused as a line index.
        J = 0
SetQutLoop:
        ' Parts with AskCostAt0 = 1 skip the quantity prompt entirely, because their quantity is
        ' worked out later from the amount entered as a price.
        If Val(partrec0.AskCostAt0) = 0 Then
            If Val(partrec0.AskQut0) = 1 Or AskQutCk.Checked Or J = 1 Or QtyNxCk.Checked Then
                HotKeyPanel.Visible = False
                keyPanel.Visible = False
                If posCompSetup0.Isoundoff0 <> "1" Then
                    ' Only a failure of the sound itself is skipped, so a missing sound file does
                    ' not stop the sale.
                    On Error Resume Next
                    Dim player As New System.Media.SoundPlayer("posqut.wav")
                    player.Play()
                    On Error GoTo 0
                End If
                utilform.inputPanel.BackgroundImage = My.Resources.yelbacklt
                utilform.ExTaxKey.Visible = False
                utilform.inputPanel.Visible = True
                utilform.InputLabel.Text = "Input Quantity for " & Trim(partrec0.partnum0) & " - " & Trim(partrec0.partname0)
                utilform.TextBox.Text = "1"
                utilform.ShowDialog()
                ' Val reads only the leading number, while qutext keeps the remaining characters
                ' as a unit suffix. For example, "2.5KG" gives qty 2.5 and qutext "KG".
                qty = Val(Rub)
                qutext = UCase(Trim(Rub))
                getstring(qutext)
                ' A quantity above 999999 is discarded, and the prompt is shown again with J set
                ' to 1.
                If qty > 999999 Then
                    Beep()
                    MsgBox("Quantity to big! " & qty.ToString, MsgBoxStyle.Critical, "QUANTITY ERROR")
                    qty = 0
                    J = 1 : GoTo SetQutLoop
                End If
                ' An empty reply cancels the add with a sound or beep, and no invoice line is
                ' written.
                If Trim(Rub) = "" Then
                    If posCompSetup0.Isoundoff0 <> "1" Then
                        On Error Resume Next
                        Dim player As New System.Media.SoundPlayer("poscans.wav")
                        player.Play()
                    Else
                        Beep()
                    End If
                    Exit Sub

                End If

            Else
                qty = 1
            End If
        End If

        ' The price level checks run in order, so a later one overrides an earlier one: Bulk beats
        ' Trade, Trade beats Wholesale, and Wholesale beats Retail.
        sell = Val(partrec0.Retail0)
        If WholeCk.Checked Then sell = Val(partrec0.wholeSale0)
        If TradeCk.Checked Then sell = Val(partrec0.Trade0)
        If bulkCk.Checked Then sell = Val(partrec0.Bulk0)
        ' For tax-exempt sales, the tax that GetTaxF computes from cost, sell, tax rate and the
        ' tax-before-markup flag is removed. The result is rounded through the format string.
        If taxexempCk.Checked Then sell = Format(sell - GetTaxF(Val(partrec0.cost0), sell, Val(partrec0.tax0), Val(partrec0.TaxBeforMarkup0)), "0.00##")
        ' tot1 keeps the unit price from before any prompt. The AskCostAt division below needs
        ' this value.
        tot1 = sell
        If Val(partrec0.AskCostAt0) = 1 Or Val(partrec0.AskPrice0) = 1 Or AskPriceCk.Checked Or sell = 0 Or PriceNxCk.Checked Then

            ' The loop repeats only while the entered price is above 9999999.
            Do While True
                If posCompSetup0.Isoundoff0 <> "1" Then
                    On Error Resume Next
                    Dim player As New System.Media.SoundPlayer("posprice.wav")
                    player.Play()
                    On Error GoTo 0
                End If
                HotKeyPanel.Visible = False
                keyPanel.Visible = False
                utilform.inputPanel.BackgroundImage = My.Resources.blueback
                If posCompSetup0.showcost0 = "1" Then
                    utilform.costLabel.Visible = True
                    ' The label is built from characters 1–2 and 4–5 of PartDate0, followed by the
                    ' cost to two decimals.
                    utilform.costLabel.Text = Mid(Trim(partrec0.PartDate0), 1, 2) & "-" & Mid(Trim(partrec0.PartDate0), 4, 2) & ".0" & Format(Val(partrec0.cost0), "0.00")
                End If



                utilform.ExTaxKey.Visible = True
                utilform.inputPanel.Visible = True
                If taxexempCk.Checked = False Then
                    utilform.InputLabel.Text = "Input Sell Price with tax for " & Trim(partrec0.partnum0) & " - " & Trim(partrec0.partname0)
                Else
                    utilform.InputLabel.Text = "Input Sell Price without tax for " & Trim(partrec0.partnum0) & " - " & Trim(partrec0.partname0)
                End If

                utilform.TextBox.Text = Format(sell, "0.00")
                utilform.ShowDialog()
                utilform.costLabel.Visible = False
                sell = Val(Rub)
                If sell > 9999999 Then
                    Beep()
                    MsgBox("Price to big! " & sell.ToString, MsgBoxStyle.Critical, "PRICE ERROR")
                    Continue Do
                End If
                Exit Do
            Loop
            ' A zero price, whether entered or left in place, cancels the add.
            If sell = 0 Then
                If posCompSetup0.Isoundoff0 <> "1" Then
                    On Error Resume Next
                    Dim player As New System.Media.SoundPlayer("poscans.wav")
                    player.Play()
                Else
                    Beep()
                End If
                Exit Sub
            End If
        End If
        ' For cost-at parts, the entered amount is divided by the unit price. For example, a unit
        ' price of 2.50 and an amount of 10 give qty 4, and sell is reset to 2.50. A zero unit
        ' price gives qty 1.
        If Val(partrec0.AskCostAt0) = 1 Then
            If tot1 <> 0 Then qty = sell / tot1 Else qty = 1
            sell = tot1
        End If

        If Val(partrec0.LinkPartrecnum0) > 0 Then
            ' Stock on the linked record is compared with qty times LinkPartQut0, so qty 3 with
            ' LinkPartQut0 2 needs 6. The check is skipped when the invoice status Stat0 contains
            ' "BEQ".
            rwmod.loadone(FILENAME & ".Pbf", 0, CInt(Val(partrec0.LinkPartrecnum0)), 23, 416)
            If Val(linkpartrec0.Stock0) < qty * Val(partrec0.LinkPartQut0) And InStr(IvTopRec0.Stat0, "BEQ") = 0 Then
                ' A shortfall prompts only when either part has Musthave0 = 1. Yes continues with
                ' the sale, and No returns to the quantity prompt.
                If Val(partrec0.Musthave0) = 1 Or Val(linkpartrec0.Musthave0) = 1 Then
                    Reply2 = MsgBox("The Must have Stock option was Ticked and the linked stock item does not have enough stock!" & vbCr & "In stock -> " & linkpartrec0.Stock0 & "Needed -> " & qty.ToString & " * " & partrec0.LinkPartQut0 & " = " & (CDbl(qty) * Val(partrec0.LinkPartQut0)).ToString & vbCr & "Press YES to overide Must have Stock  OR  No to re-Enter Quantity.", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
                    If Reply2 = MsgBoxResult.No Then J = 1 : GoTo SetQutLoop
                End If
            End If

        Else


            ' Parts without a link are checked against their own stock, and only when Musthave0 is
            ' 1. Yes goes straight to the discount step.
            If Val(partrec0.Musthave0) = 1 Then
                If Val(partrec0.Stock0) < qty And InStr("BEQ", IvTopRec0.Stat0) = 0 Then
                    Reply2 = MsgBox("The Must have Stock option was Ticked and this item does not have enough stock!" & vbCr & "In stock -> " & partrec0.Stock0 & "Needed -> " & qty.ToString & vbCr & "Press YES to overide Must have Stock  OR  No to re-Enter Quantity.", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
                    If Reply2 = MsgBoxResult.No Then J = 1 : GoTo SetQutLoop Else GoTo AskDiscount


                End If

            End If
        End If
AskDiscount:

        If Val(partrec0.AskDiscount0) = 1 Or AskDisCk.Checked Or DiscountNxCk.Checked Then
            HotKeyPanel.Visible = False
            keyPanel.Visible = False

DisAgainsk:

            utilform.inputPanel.BackgroundImage = My.Resources._4TanBack
            utilform.ExTaxKey.Visible = False
            If posCompSetup0.showcost0 = "1" Then
                utilform.costLabel.Visible = True
                ' The maximum discount shown is the margin as a truncated percent of sell. For
                ' example, sell 10 and cost 6 give 10/4 = 2.5, and 100/2.5 = 40, shown as "max =
                ' 40%".
                utilform.costLabel.Text = "max = " & Fix(100 / (sell / (sell - Val(partrec0.cost0)))) & "%"
            End If
            utilform.inputPanel.Visible = True
            utilform.InputLabel.Text = "Input Discount Eg. 15 for " & Trim(partrec0.partnum0) & " - " & Trim(partrec0.partname0)
            utilform.TextBox.Text = " "


            utilform.ShowDialog()

            utilform.costLabel.Visible = False
            ' An empty reply cancels the whole add, not just the discount.
            If Rub = "" Then
                If posCompSetup0.Isoundoff0 <> "1" Then
                    On Error Resume Next
                    Dim player As New System.Media.SoundPlayer("poscans.wav")
                    player.Play()
                Else
                    Beep()
                End If
                Exit Sub
            End If
            ' A discount above 100 asks again.
            If Val(Rub) > 100 Then GoTo DisAgainsk
            tot1 = CDec(Val(Rub))
            ' A percentage discount is applied to the unit price. For example, 15 on a sell of 20
            ' gives 17. A value of 0 leaves the price unchanged.
            If tot1 <> 0 Then sell = sell - sell * (tot1 / 100)

        End If


        'loads part record info into invoice record info
        part0(partrecnum) = partrec0
        J = 0
StockInvoice:

        Do
            ' Linked parts are matched by their link record number, because that number is what
            ' their invoice lines store.
            If Trim(partrec0.LinkPartrecnum0) <> "" Then
                Rub = Trim(partrec0.LinkPartrecnum0)
            Else
                Rub = Trim(partrec0.recordNum0)
            End If
            ' A line with the same record, file, cost and sell is reused, so their quantities add
            ' together. The same part at a different sell, for example after a discount, gets its
            ' own line.
            If Trim(posBot0.posItem0(J).recordNum0) = Rub And Trim(UCase(posBot0.posItem0(J).FileName0)) = UCase(FILENAME) And Val(posBot0.posItem0(J).cost0) = Val(partrec0.cost0) And Val(posBot0.posItem0(J).Sell0) = sell Then
                If posCompSetup0.Isoundoff0 <> "1" Then
                    On Error Resume Next
                    Dim player As New System.Media.SoundPlayer("posrep.wav")
                    player.Play()
                    On Error GoTo 0
                End If
                ' When DCollateCk is checked, a match does not merge. Instead, the blank line
                ' found earlier is cleared and filled.
                If DCollateCk.Checked Then GoTo CleanPosline
                botrecnum = J
                lastRec = botrecnum
                lastposline0 = posBot0.posItem0(botrecnum)
                GoTo WriteToPosline
            End If
            J = J + 1
        Loop Until J > 79
        If posCompSetup0.Isoundoff0 <> "1" Then
            On Error Resume Next
            Dim player As New System.Media.SoundPlayer("posdone.wav")
            player.Play()
            On Error GoTo 0
        End If
CleanPosline:

        ' Only a fresh line is cleared. The merge path jumps past this step, so the existing Qty0
        ' and linkQty0 are kept and added to.
        cleanposbot(posBot0.posItem0(botrecnum))
WriteToPosline:

        If Trim(partrec0.LinkPartrecnum0) <> "" Then
            posBot0.posItem0(botrecnum).recordNum0 = Trim(partrec0.LinkPartrecnum0).PadRight(5)
            ' Each add adds qty times LinkPartQut0 to linkQty0.
            posBot0.posItem0(botrecnum).linkQty0 = (Val(posBot0.posItem0(botrecnum).linkQty0) + CDbl(qty) * Val(partrec0.LinkPartQut0)).ToString.PadRight(6)
        Else
            posBot0.posItem0(botrecnum).recordNum0 = Trim(partrec0.recordNum0).PadRight(5)
            posBot0.posItem0(botrecnum).linkQty0 = Space(6)
        End If
        posBot0.posItem0(botrecnum).FileName0 = FILENAME.PadRight(8)
        ' Val reads the leading number of the stored quantity, so a unit suffix does not break the
        ' sum. For example, "2KG" plus 3 with qutext "KG" stores "5KG". Each field is right-padded
        ' to its record width.
        posBot0.posItem0(botrecnum).Qty0 = ((Val(posBot0.posItem0(botrecnum).Qty0) + CDbl(qty)).ToString & qutext).PadRight(6)
        posBot0.posItem0(botrecnum).partnum0 = Trim(partrec0.partnum0).PadRight(15)
        posBot0.posItem0(botrecnum).partname0 = Trim(partrec0.partname0).PadRight(45)
        posBot0.posItem0(botrecnum).Points0 = Trim(partrec0.Points0).PadRight(1)
        posBot0.posItem0(botrecnum).cost0 = Trim(partrec0.cost0).PadRight(10)
        ' Tax-exempt sales store a tax rate of 0 on the line.
        If taxexempCk.Checked = False Then posBot0.posItem0(botrecnum).tax0 = Trim(partrec0.tax0).PadRight(4) Else posBot0.posItem0(botrecnum).tax0 = "0   "
        posBot0.posItem0(botrecnum).Sell0 = sell.ToString.PadRight(10)
        posBot0.posItem0(botrecnum).Retail0 = Trim(partrec0.Retail0).PadRight(10)
        posBot0.posItem0(botrecnum).Bulk0 = Trim(partrec0.Bulk0).PadRight(10)
        posBot0.posItem0(botrecnum).Trade0 = Trim(partrec0.Trade0).PadRight(10)
        posBot0.posItem0(botrecnum).Wholesale0 = Trim(partrec0.wholeSale0).PadRight(10)
        posBot0.posItem0(botrecnum).TaxBeforMarkup0 = Trim(partrec0.TaxBeforMarkup0)

        ' With items on the pole display, the line's unit price and name are shown and TimerPole
        ' is restarted with a 4000 interval. Otherwise, the timer is set to fire after 100.
        If posCompSetup0.poleOn0 = "1" Then

            If posCompSetup0.itemsOnPole0 = "1" Then
                TimerPole.Enabled = False
                setupform.displaypole("EACH = " & Format(Val(posBot0.posItem0(botrecnum).Sell0), CF), Trim(posBot0.posItem0(botrecnum).partname0), False)
                TimerPole.Interval = 4000
                TimerPole.Enabled = True
            Else
                TimerPole.Interval = 100
                TimerPole.Enabled = True
            End If
        End If
        ' The "next item" options are cleared so that they apply to this one add only.
        QtyNxCk.BackgroundImage = Nothing
        QtyNxCk.Checked = False
        QtyNCk.BackgroundImage = Nothing
        QtyNCk.Checked = False
        PriceNxCk.BackgroundImage = Nothing
        PriceNxCk.Checked = False
        PriceNCk.BackgroundImage = Nothing
        PriceNCk.Checked = False
        DiscountNxCk.BackgroundImage = Nothing
        DiscountNxCk.Checked = False
        DisNCk.BackgroundImage = Nothing
        DisNCk.Checked = False

scanIncr:
        ' Moves to the next blank line; at the last line, 79, the invoice is retotalled and opened
        ' for editing.
        If botrecnum >= 79 Then
            editRetotal(1)
            fillboxs()
            editBut_Click(Nothing, Nothing)
            Exit Sub
        Else
            botrecnum = botrecnum + 1
        End If

        ' Lines that are already in use are skipped by looping back to scanIncr.
        If Trim(posBot0.posItem0(botrecnum).partnum0) <> "" Or Trim(posBot0.posItem0(botrecnum).partname0) <> "" Or Val(posBot0.posItem0(botrecnum).cost0) <> 0 Or Val(posBot0.posItem0(botrecnum).Sell0) <> 0 Then
            GoTo scanIncr

        Else
            ' The invoice is redrawn and the keypads are shown again. If the stock panel is open,
            ' Timer1 is restarted at 300.
            fillboxs()
            If hotkeyShowoff = 0 Then
                HotKeyPanel.Visible = True
            End If
            keyPanel.Visible = True
            Me.Show()
            Me.BringToFront()

            If stockpanel.Visible = True Then
                Timer1.Enabled = False
                Timer1.Interval = 300
                Timer1.Enabled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Strips digits, commas and periods from the caller's string in place, keeping the rest in
    ''' order. For example, "12.5kg" becomes "kg", and "10" becomes empty.
    ''' </summary>
    Public Sub getstring(ByRef qutext As String)
        Dim temp As String
        temp = ""
        For I = 1 To Len(qutext)
            If InStr(",0123456789.", Mid(qutext, I, 1)) = 0 Then
                temp = temp & Mid(qutext, I, 1)
            End If
        Next I
        qutext = temp
    End Sub

    ''' <summary>
    ''' Records the scan box as the target of the on-screen keypad and shows the keypad.
    ''' </summary>
    Private Sub scanBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles scanBox.Enter
        Eboxtext = sender
        keyenter = 1
        keyPanel.Visible = True
    End Sub
    ''' <summary>
    ''' Left and Right are suppressed. Enter sends the trimmed upper-case text to ScanOkSame, and
    ''' any other key reruns the prefix search.
    ''' </summary>
    Private Sub scanBox_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles scanBox.KeyUp
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Enter Then
            keysfind = Trim(UCase(scanBox.Text))
            ScanOkSame()
        Else
            scanBoxpartfind()
        End If
    End Sub

    ''' <summary>
    ''' Picks the first entry from 1 to temparayENDI whose part number starts with the typed text,
    ''' ignoring case, and shows it in the labels. If there is no match, plistnum stays 0 and the
    ''' labels keep their old text. Empty text matches the first entry.
    ''' </summary>
    Private Sub scanBoxpartfind()
        keysfind = Trim(UCase(scanBox.Text))
        plistnum = 0
        For I = 1 To temparayENDI
            If Mid(UCase(parttemp0(I).partnum0), 1, Len(keysfind)) = keysfind Then
                plistnum = I
                partnumLabel.Text = parttemp0(I).partnum0
                partDesLabel.Text = parttemp0(I).partname0
                GoTo partfindout
            End If
        Next I
partfindout:
    End Sub

    Private Sub scanBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles scanBox.KeyDown


    End Sub

    ''' <summary>
    ''' A click clears the box and the search text, so that a new code starts fresh.
    ''' </summary>
    Private Sub scanBox_Click(sender As Object, e As EventArgs) Handles scanBox.Click
        scanBox.Text = ""
        keysfind = ""
    End Sub

    ''' <summary>
    ''' A leading "=" switches to the find box. Both boxes are cleared, and the find checkbox and
    ''' find button handlers are run.
    ''' </summary>
    Private Sub scanBox_TextChanged(sender As Object, e As EventArgs) Handles scanBox.TextChanged
        If Mid(Trim(scanBox.Text), 1, 1) = "=" Then
            scanBox.Text = ""
            findbox.Text = ""
            findCk_Click(Nothing, Nothing)
            findBut_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub scanBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles scanBox.KeyPress

    End Sub

End Class
