Imports Point.PointModule
Imports Point.rwmod

''' <summary>
''' Paying for a sale and the files the payment leaves: invoice, archive, takings and ledger.
''' </summary>
Public Class PayTests

    ''' <summary>
    ''' n starts at 0 and is passed with record numbers 0 and 0. The value returned is what the
    ''' tests compare with the number of records the file should hold.
    ''' </summary>
    Private Shared Function Records(ByVal name As String, ByVal recLen As Integer) As Integer
        Dim n As Integer
        loadone(name, n, 0, 0, recLen)
        Return n
    End Function

    ''' <summary>Ticks the pay types on the pay panel and presses one of its buttons.</summary>
    Private Shared Sub PayPanel(ByVal button As Func(Of utilform, Button), ByVal ParamArray types() As Func(Of utilform, CheckBox))
        ' The ticks and the press happen inside the pay dialog's handler, so PayPanel is called
        ' before the button that opens that dialog.
        Till.OnForm(Of utilform)(Sub(u)
                                     For Each t In types
                                         Till.Click(t(u))
                                     Next
                                     button(u).PerformClick()
                                 End Sub)
    End Sub

    ''' <summary>
    ''' HAM1 at 24.95 paid with 50 gives 25.05 change and invoice 1 with status P. It leaves one
    ''' record each in the month's archive, the day's takings and the month's ledger; the next sale
    ''' becomes invoice 2.
    ''' </summary>
    <Fact>
    Public Sub AQuickCashSaleIsNumberedArchivedTakenAndLedgered()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "HAM1")
                     Assert.True(f.PayCashBut.Visible)
                     Till.Input("50")
                     f.PayCashBut.PerformClick()
                     Assert.Equal("P", IvTopRec0.Stat0)
                     Assert.Equal("1", Trim(IvTopRec0.invoiceNo0))
                     Assert.Equal(24.95, Val(IvTopRec0.invTotal0))
                     Assert.Equal(Format(25.05, "c"), f.changeLabel.Text)
                     ' Mid takes the third and fourth characters of the year, its last two digits
                     ' for a four-digit year, for the archive's month-year name.
                     Dim period As String = datemonth0 & "-" & Mid(dateyear0, 3, 2)
                     Assert.Equal(1, Records("Artop" & period & ".pos", postopln))
                     Assert.Equal(1, Records("Takings" & dateday0 & "-" & datemonth0 & "-" & dateyear0 & ".fil", takeln))
                     Assert.Equal(1, Records("Ledger" & datemonth0 & "-" & dateyear0 & ".fil", ledgerln))
                     ' After payment the sale is cleared, ready for the next one.
                     Assert.Equal(0, Val(PosTop0.total0))
                     Assert.Equal("", Trim(posBot0.posItem0(0).partnum0))
                     Till.Scan(f.scanBox, "TAPE")
                     Till.Input("9.95")
                     f.PayCashBut.PerformClick()
                     Assert.Equal("2", Trim(IvTopRec0.invoiceNo0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AnAccountSalePartPaidIsSavedInTheInvoiceBook()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "CC00004")
                     f.custdoneBut.PerformClick()
                     Till.Scan(f.scanBox, "HAM1")
                     ' The account sale is paid 10 in cash out of 24.95. It lands in book A as
                     ' invoice 1, with the part payment and a *PART PAID* note after the HAM1
                     ' line.
                     PayPanel(Function(u) u.onActBut, Function(u) u.cashCk)
                     Till.Input("10")
                     f.paywizBut.PerformClick()
                     loadInvoice("A", 1)
                     Assert.Equal("N", IvTopRec0.Stat0)
                     Assert.Equal(4, Val(IvTopRec0.Actnum0))
                     Assert.Equal(10, Val(IvTopRec0.PartPaid0))
                     Assert.Equal("HAM1", Trim(ivlist0(1).partnum0))
                     Assert.Equal("*PART PAID*", Trim(ivlist0(2).partnum0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ThePartPaymentNoteTakesTheLastLineAndAFullSaleGoesWithoutIt()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     For Each lines As Integer In {79, 80}
                         Till.Scan(f.scanBox, "CC00004")
                         f.custdoneBut.PerformClick()
                         ' DCollateCk is clicked only while it is unticked, so the second round
                         ' does not untick it again.
                         If Not f.DCollateCk.Checked Then Till.Click(f.DCollateCk)
                         For n As Integer = 1 To lines
                             Till.Scan(f.scanBox, "TAPE")
                         Next
                         If lines = 80 Then
                             ' The 80th line fills the sale, which opens for editing.
                             Assert.Equal(4, f.posmode)
                             f.editokBut.PerformClick()
                         End If
                         PayPanel(Function(u) u.onActBut, Function(u) u.cashCk)
                         Till.Input("10")
                         If lines = 80 Then Till.Msg("OK")
                         f.paywizBut.PerformClick()
                     Next
                     loadInvoice("A", 1)
                     Assert.Equal("*PART PAID*", Trim(ivlist0(80).partnum0))
                     loadInvoice("A", 2)
                     Assert.Equal("TAPE", Trim(ivlist0(80).partnum0))
                     Assert.Contains("Part Payment Note Will not be placed", Till.Messages(0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ALayByTakesTheNextNumberOfTheBook()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' Customer CC00002 pays 20 of PAINT4L on EFTPOS as a lay-by. The invoice is
                     ' A1 with status L, and 20 shows as both part paid and EFTPOS.
                     Till.Scan(f.scanBox, "CC00002")
                     f.custdoneBut.PerformClick()
                     Till.Scan(f.scanBox, "PAINT4L")
                     PayPanel(Function(u) u.layByBut, Function(u) u.EftposCk)
                     Till.Input("20")
                     f.paywizBut.PerformClick()
                     loadInvoice("A", 1)
                     Assert.Equal("L", IvTopRec0.Stat0)
                     Assert.Equal(20, Val(IvTopRec0.PartPaid0))
                     Assert.Equal(20, Val(IvTopRec0.eftpos0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ACashSaleWithNoCustomerCannotGoOnAccount()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "HAM1")
                     PayPanel(Function(u) u.onActBut, Function(u) u.cashCk)
                     ' Without a customer the account sale is refused after an OK message. The
                     ' customer panel opens and the 24.95 stays on the sale.
                     Till.Msg("OK")
                     f.paywizBut.PerformClick()
                     Assert.True(f.custPanel.Visible)
                     Assert.Equal(24.95, Val(PosTop0.total0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AFullInvoiceBookRefusesTheSale()
        ' The second argument sets InvPerBook0 in AllSetup.fil to "0", so book A is full. The sale
        ' stays at 24.95 and the message says "is Full".
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "CC00004")
                     f.custdoneBut.PerformClick()
                     Till.Scan(f.scanBox, "HAM1")
                     PayPanel(Function(u) u.onActBut, Function(u) u.cashCk)
                     Till.Input("10")
                     Till.Msg("OK")
                     f.paywizBut.PerformClick()
                     Assert.Equal(24.95, Val(PosTop0.total0))
                     Assert.Contains("is Full", Till.Messages(0))
                 End Sub, Sub() AllSetup0Book("0"))
    End Sub

    ''' <summary>
    ''' Loads record 1 of posSetup1.fil, lets the caller change posCompSetup0, then saves it back. A
    ''' change made outside this pair of calls would not reach the file.
    ''' </summary>
    Private Shared Sub Settings(ByVal change As Action)
        loadone("posSetup1.fil", 0, 1, 17, posCompSetupln)
        change()
        saveone("posSetup1.fil", 0, 1, 17, posCompSetupln)
    End Sub

    <Fact>
    Public Sub TheSettingsDecideWhatAPaidSaleLeaves()
        ' With all sales sent to invoicing and archives, takings and ledger turned off, the paid
        ' sale becomes invoice A1 but leaves no Ar*.pos, Takings or Ledger file.
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "TAPE")
                     Till.Input("20")
                     f.PayCashBut.PerformClick()
                     loadInvoice("A", 1)
                     Assert.Equal("P", IvTopRec0.Stat0)
                     Assert.Equal("A1", Trim(IvTopRec0.invoiceNo0))
                     Assert.Empty(Directory.GetFiles(Till.Folder, "Ar*.pos"))
                     Assert.Empty(Directory.GetFiles(Till.Folder, "Takings*"))
                     Assert.Empty(Directory.GetFiles(Till.Folder, "Ledger*"))
                 End Sub, Sub() Settings(Sub()
                                             posCompSetup0.AllToInvoicing0 = "1"
                                             posCompSetup0.KeepArchives0 = "0"
                                             posCompSetup0.KeepDaysTakings0 = "0"
                                             posCompSetup0.logByInv0 = "0"
                                         End Sub))
    End Sub

    <Fact>
    Public Sub CashIsRoundedToFiveCents()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' PriceNxCk is ticked before 10.02 is typed, and TAPE then sells at that
                     ' price. With round0 set, the total rounds to 10.00, so 20 paid gives 10
                     ' change.
                     Till.Click(f.PriceNxCk)
                     Till.Input("10.02")
                     Till.Scan(f.scanBox, "TAPE")
                     Till.Input("20")
                     f.PayCashBut.PerformClick()
                     Assert.Equal(10, Val(IvTopRec0.invTotal0))
                     Assert.Equal(Format(10, "c"), f.changeLabel.Text)
                     ' A refund rounds towards the same five cents, -10.03 to -10.05.
                     Till.Click(f.PriceNxCk)
                     Till.Input("-10.03")
                     Till.Scan(f.scanBox, "TAPE")
                     Till.Input("-10.05")
                     f.PayCashBut.PerformClick()
                     Assert.Equal(-10.05, Val(IvTopRec0.invTotal0))
                 End Sub, Sub() Settings(Sub() posCompSetup0.round0 = "1"))
    End Sub

    <Fact>
    Public Sub EftposWithCashOutAddsTheCashOutLine()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "TAPE")
                     ' Yes answers the cash-out question, and the 20 is the cash out. Worked: 9.95
                     ' + 20 = 29.95 on the invoice, a - CASH OUT - line after TAPE, and 20 shown
                     ' as change.
                     Till.Msg("Yes")
                     Till.Input("20")
                     PayPanel(Function(u) u.paidSaleBut)
                     f.payEftBut.PerformClick()
                     Assert.Equal(29.95, Val(IvTopRec0.invTotal0))
                     Assert.Equal(20, Val(IvTopRec0.cashout0))
                     Assert.Equal("- CASH OUT -", Trim(ivlist0(2).partnum0))
                     Assert.Equal(Format(20, "c"), f.changeLabel.Text)
                 End Sub, Sub() Settings(Sub() posCompSetup0.CashOutCk0 = "0"))
    End Sub

    ''' <summary>
    ''' Loads record 1 of AllSetup.fil with a 1024 record length, sets the invoices per book and
    ''' saves it back, the same load-change-save pattern as Settings.
    ''' </summary>
    Private Shared Sub AllSetup0Book(ByVal perBook As String)
        loadone("AllSetup.fil", 0, 1, 6, 1024)
        AllSetup0.InvPerBook0 = perBook
        saveone("AllSetup.fil", 0, 1, 6, 1024)
    End Sub

End Class
