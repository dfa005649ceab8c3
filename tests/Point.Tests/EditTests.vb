Imports Point.PointModule
Imports Point.rwmod

''' <summary>
''' Editing the lines of a sale, adjusting its total and aborting it.
''' </summary>
Public Class EditTests

    <Fact>
    Public Sub ChangingALineQuantityMovesTheStockByTheDifference()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' One HAM1 takes the stock of record 1 in Main.Pbf from 25 to 24.
                     Till.Scan(f.scanBox, "HAM1")
                     Assert.Equal(24, ScanTests.Stock("Main.Pbf", 1))
                     ' Entering the quantity box switches posmode to 4, the line-editing mode;
                     ' editokBut brings it back to 1.
                     Till.Enter(f.QtyBox1)
                     Assert.Equal(4, f.posmode)
                     f.QtyBox1.Text = "3"
                     ' Worked change: quantity 1 to 3 takes 2 more from stock, 24 to 22. The total
                     ' becomes 3 × 24.95 = 74.85.
                     Till.Leave(f.QtyBox1)
                     Till.Key(f.QtyBox1, Keys.Enter)
                     Assert.Equal(22, ScanTests.Stock("Main.Pbf", 1))
                     Assert.Equal("74.85", Trim(PosTop0.total0))
                     f.editokBut.PerformClick()
                     Assert.Equal(1, f.posmode)
                 End Sub)
    End Sub

    <Fact>
    Public Sub XOnThePriceAddsTaxAndDeleteClearsTheLine()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "TAPE")
                     ' Pressing X after a price of 10 adds ten per cent and stores 11. deletebut
                     ' then blanks the whole line.
                     Till.Enter(f.priceBox1)
                     f.priceBox1.Text = "10"
                     Till.Key(f.priceBox1, Keys.X)
                     Assert.Equal(11, Val(posBot0.posItem0(0).Sell0))
                     f.deletebut.PerformClick()
                     Assert.Equal("", Trim(posBot0.posItem0(0).partnum0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ANewTotalAddsASurchargeAndADiscountTakesThePercentOff()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "HAM1")
                     ' A new total of 100 over a 24.95 sale adds a surcharge line of 100 − 24.95 =
                     ' 75.05, carrying tax 10.
                     Till.Input("100")
                     f.adjTotBut.PerformClick()
                     Assert.Equal("- Surcharge", Trim(posBot0.posItem0(1).partnum0))
                     Assert.Equal(75.05, Val(posBot0.posItem0(1).Sell0))
                     Assert.Equal(10, Val(posBot0.posItem0(1).tax0))
                     Assert.Equal("100.00", Trim(PosTop0.total0))
                     ' A 10 % discount on 100 adds a Discount line and brings the total to 90.00.
                     Till.Input("10")
                     f.discountTotBut.PerformClick()
                     Assert.Equal("- Discount", Trim(posBot0.posItem0(2).partnum0))
                     Assert.Equal("90.00", Trim(PosTop0.total0))
                     ' A 0 % discount writes a zero Discount line without tax.
                     Till.Input("0")
                     f.discountTotBut.PerformClick()
                     Assert.Equal("- Discount", Trim(posBot0.posItem0(3).partnum0))
                     Assert.Equal(0, Val(posBot0.posItem0(3).Sell0))
                     Assert.Equal(0, Val(posBot0.posItem0(3).tax0))
                     Assert.Equal("90.00", Trim(PosTop0.total0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ANewRateRepricesTheLines()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "HAM1")
                     ' Choosing a customer raises a question, answered Yes. Ticking WholeCk then
                     ' reprices HAM1 from 24.95 to 20.
                     f.custBut.PerformClick()
                     Till.Msg("Yes")
                     Till.Click(f.WholeCk)
                     Assert.Equal(20, Val(posBot0.posItem0(0).Sell0))
                     Assert.Equal("20.00", Trim(PosTop0.total0))
                     ' Reloading Curbot1.pos shows the new price was written to the saved sale as
                     ' well as shown.
                     loadone("Curbot1.pos", 0, 1, 27, posbotln)
                     Assert.Equal(20, Val(posBot0.posItem0(0).Sell0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AnAbortedSaleIsEmptyWithItsStockPutBack()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "HAM1")
                     Till.Scan(f.scanBox, "NAIL10")
                     ' Answering No to the exit question keeps the form open and leaves the sale
                     ' of 24.95 + 1.2 as it was.
                     Till.Msg("No")
                     f.texitbut.PerformClick()
                     Assert.Equal(24.95 + 1.2, Val(PosTop0.total0))
                     Assert.True(f.Visible)
                     ' Yes confirms the abort. The total, grand total label and first line are
                     ' emptied, and stock comes back: 25 for record 1 and 5000 for record 4.
                     Till.Msg("Yes")
                     f.AbortBut.PerformClick()
                     Assert.Equal(0, Val(PosTop0.total0))
                     Assert.Equal("", f.GtotLabel.Text)
                     Assert.Equal("", Trim(posBot0.posItem0(0).partnum0))
                     Assert.Equal(25, ScanTests.Stock("Main.Pbf", 1))
                     Assert.Equal(5000, ScanTests.Stock("Main.Pbf", 4))
                 End Sub)
    End Sub

End Class
