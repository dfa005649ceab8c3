Imports Point.PointModule

''' <summary>
''' Each check reads the till's state right after it opens on a fresh copy of the sample shop.
''' Nothing is clicked or scanned first, so the values are those the sample data and startup
''' produce.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheTillOpensOnTheSampleShopInTheScanView()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Assert.True(f.scanPanel.Visible)
                     Assert.True(f.itemPanel.Visible)
                     Assert.Equal(1, f.posmode)
                     Assert.Equal("Till 1", f.TillNumlabel.Text)
                     Assert.Contains("Sample Hardware", f.Text)
                     Assert.EndsWith("Trial", f.Text)
                     ' 50 staff names are in the combo, and 8 entries are counted in temparayENDI.
                     Assert.Equal(50, f.salesCombo.Items.Count)
                     Assert.Equal("Manager", f.StaffLabel.Text)
                     Assert.Equal(8, temparayENDI)
                     Assert.Equal("Hammer", f.b1.Text)
                     Assert.Equal(4, custendi)
                     ' Curbot1.pos exists in the data folder once the till has opened.
                     Assert.True(File.Exists(Till.DataFile("Curbot1.pos")))
                 End Sub)
    End Sub

End Class
