Imports Point.PointModule
Imports Point.rwmod

''' <summary>
''' Scanning parts and loyalty cards in the scan box.
''' </summary>
Public Class ScanTests

    ''' <summary>
    ''' Reads record recNum of a part file straight from disk and returns its stock. Tests use it to
    ''' see what a scan wrote back.
    ''' </summary>
    Public Shared Function Stock(ByVal file As String, ByVal recNum As Integer) As Decimal
        loadone(file, 0, recNum, 1, 416)
        Return Val(partrec0.Stock0)
    End Function

    <Fact>
    Public Sub AScannedPartIsAddedTakesItsStockAndCollates()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' Lower-case "ham1" finds the same part as "HAM1", so both scans collate into
                     ' one line. That gives quantity 2 and a total of 2 × 24.95 = 49.90.
                     Till.Scan(f.scanBox, "ham1")
                     Till.Scan(f.scanBox, "HAM1")
                     Assert.Equal("HAM1", Trim(posBot0.posItem0(0).partnum0))
                     Assert.Equal(2, Val(posBot0.posItem0(0).Qty0))
                     Assert.Equal("", Trim(posBot0.posItem0(1).partnum0))
                     Assert.Equal("49.90", Trim(PosTop0.total0))
                     Assert.Equal(23, Stock("Main.Pbf", 1))
                     ' A partial number is not matched, and only the description label reports the
                     ' miss.
                     Till.Scan(f.scanBox, "HAM")
                     Assert.Equal("** NOT FOUND **", f.partDesLabel.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DontCollatePutsTheSamePartOnANewLine()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' Ticking "don't collate" makes a second scan of the same part start its own
                     ' line, row 1, with quantity 1.
                     Till.Click(f.DCollateCk)
                     Till.Scan(f.scanBox, "SCR10")
                     Till.Scan(f.scanBox, "SCR10")
                     Assert.Equal("SCR10", Trim(posBot0.posItem0(1).partnum0))
                     Assert.Equal(1, Val(posBot0.posItem0(1).Qty0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheNextItemBoxesAskQuantityPriceAndDiscountOnce()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Click(f.QtyNxCk)
                     Till.Click(f.PriceNxCk)
                     Till.Click(f.DiscountNxCk)
                     ' Answers are queued in the order the three boxes ask: quantity, price, then
                     ' discount. A price of 10.00 less 10 gives the 9.00 asserted below.
                     Till.Input("3")
                     Till.Input("10.00")
                     Till.Input("10")
                     Till.Scan(f.scanBox, "TAPE")
                     Assert.Equal(3, Val(posBot0.posItem0(0).Qty0))
                     Assert.Equal(9D, CDec(Val(posBot0.posItem0(0).Sell0)))
                     ' The boxes untick after one item, so the second TAPE gets no prompts and
                     ' sells at 9.95.
                     Assert.False(f.QtyNxCk.Checked Or f.PriceNxCk.Checked Or f.DiscountNxCk.Checked)
                     Till.Scan(f.scanBox, "TAPE")
                     Assert.Equal(9.95, Val(posBot0.posItem0(1).Sell0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AMustHavePartShortOfStockAsksAgainForTheQuantity()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Click(f.QtyNxCk)
                     Till.Input("2")
                     ' Answering "No" to the short-of-stock message makes the till ask the
                     ' quantity again. The second answer of 1 leaves record 7 at 0.
                     Till.Msg("No")
                     Till.Input("1")
                     Till.Scan(f.scanBox, "DRILL")
                     Assert.Equal(1, Val(posBot0.posItem0(0).Qty0))
                     Assert.Equal(0, Stock("Main.Pbf", 7))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ALinkedPartTakesTheStockOfItsLinkByTheQuantity()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "NAIL10")
                     Assert.Equal("NAIL10", Trim(posBot0.posItem0(0).partnum0))
                     ' NAIL10 keeps record 4 as its link, and each unit sold takes 10 from record
                     ' 4's stock.
                     Assert.Equal(4, Val(posBot0.posItem0(0).recordNum0))
                     Assert.Equal(4990, Stock("Main.Pbf", 4))
                     Till.Click(f.QtyNxCk)
                     Till.Input("3")
                     Till.Scan(f.scanBox, "NAIL10")
                     Assert.Equal(4, Val(posBot0.posItem0(0).Qty0))
                     ' After three more units the line holds 4 and the stock reads 4990 − 3 × 10 =
                     ' 4960.
                     Assert.Equal(4960, Stock("Main.Pbf", 4))
                     Till.Enter(f.QtyBox1)
                     f.QtyBox1.Text = "2"
                     Till.Leave(f.QtyBox1)
                     Till.Key(f.QtyBox1, Keys.Enter)
                     ' Editing the line to 2 gives back 2 × 10: 4960 + 20 = 4980.
                     Assert.Equal(4980, Stock("Main.Pbf", 4))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ALoyaltyCardLoadsTheCustomerAndRate()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' The card number "CC00003" loads customer 3, and closing the panel sets the
                     ' trade rate "T". HAM1 then sells at 19 instead of 24.95.
                     Till.Scan(f.scanBox, "CC00003")
                     Assert.Equal(3, custrecnum)
                     Assert.True(f.custPanel.Visible)
                     Assert.Equal("Brown Builders", f.nameBox.Text)
                     Assert.True(f.TradeCk.Checked)
                     f.custdoneBut.PerformClick()
                     Assert.Equal("T", PosTop0.rate0)
                     Till.Scan(f.scanBox, "HAM1")
                     Assert.Equal(19, Val(posBot0.posItem0(0).Sell0))
                 End Sub)
    End Sub

End Class
