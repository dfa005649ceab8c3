Imports System.Reflection
Imports Point.PointModule

''' <summary>
''' Finding parts, the stock list, choosing the stock file and the hot keys.
''' </summary>
Public Class FindTests

    ''' <summary>
    ''' OnColumnClick is protected on ListView, so it is invoked by reflection with the column
    ''' index, as a header click would raise it.
    ''' </summary>
    Private Shared Sub ColumnClick(ByVal list As ListView, ByVal column As Integer)
        GetType(ListView).GetMethod("OnColumnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {New ColumnClickEventArgs(column)})
    End Sub

    <Fact>
    Public Sub AFindThenARefineNarrowTheListAndTheChosenPartIsAdded()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' The find button shows the stock panel with 8 parts loaded into parttemp0.
                     ' temparayENDI holds the last index, which is also the count.
                     f.findBut.PerformClick()
                     Assert.True(f.stockpanel.Visible)
                     Assert.Equal(8, temparayENDI)
                     ' Enter on "screw" keeps the 2 matching parts, and the list's virtual size
                     ' follows the count.
                     f.findbox.Text = "screw"
                     Till.Key(f.findbox, Keys.Enter)
                     Assert.Equal(2, temparayENDI)
                     Assert.Equal(2, f.PartsList.VirtualListSize)
                     ' Ticking refineCk searches "12" within the 2 screws, which leaves only SCR12
                     ' at index 1.
                     f.findbox.Text = "12"
                     Till.Click(f.refineCk)
                     Assert.Equal(1, temparayENDI)
                     Assert.Equal("SCR12", Trim(parttemp0(1).partnum0))
                     ' selectBut puts the chosen part on the sale and returns to the scan panel.
                     f.selectBut.PerformClick()
                     Assert.Equal("SCR12", Trim(posBot0.posItem0(0).partnum0))
                     Assert.True(f.scanPanel.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheStockListSortsByEachColumn()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.findBut.PerformClick()
                     ' Column 2 sorts by name, so "Acrylic Paint White 4L" comes first. The sorted
                     ' column's header gains a leading " *" while the others carry none.
                     ColumnClick(f.PartsList, 2)
                     Assert.Equal("Acrylic Paint White 4L", Trim(parttemp0(1).partname0))
                     Assert.StartsWith(" *", f.PartsList.Columns(2).Text)
                     Assert.False(f.PartsList.Columns(1).Text.StartsWith("*"))
                     ColumnClick(f.PartsList, 4)
                     Assert.Equal("NAIL", Trim(parttemp0(1).partnum0))
                     ' After sorting by column 4, NAIL is first and DRILL last, at index
                     ' temparayENDI.
                     Assert.Equal("DRILL", Trim(parttemp0(temparayENDI).partnum0))
                     ColumnClick(f.PartsList, 3)
                     Assert.Equal("CD-18", Trim(parttemp0(1).catalogNum0))
                     ' Column 0 sorts by record number, so record 1 comes first. Column 1 then
                     ' puts DRILL first.
                     ColumnClick(f.PartsList, 0)
                     Assert.Equal(1, Val(parttemp0(1).recordNum0))
                     ColumnClick(f.PartsList, 1)
                     Assert.Equal("DRILL", Trim(parttemp0(1).partnum0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub TypingInTheStockListGoesToThePartItBegins()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' Typing is raised through the protected OnKeyPress of PartsList, one
                     ' character per call.
                     Dim type As Action(Of Char) = Sub(ch) GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.PartsList, {New KeyPressEventArgs(ch)})
                     f.findBut.PerformClick()
                     type("s"c)
                     ' parttemp0 starts at 1 while list items start at 0, hence the +1 from the
                     ' focused index. Typing "s" lands on SCR10.
                     Assert.Equal("SCR10", Trim(parttemp0(f.PartsList.FocusedItem.Index + 1).partnum0))
                     ' Another part is clicked and Backspace starts the typing afresh.
                     f.PartsList.Items(0).Focused = True
                     GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.PartsList, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                     ' ChrW(8) is Backspace; with it, "s" again finds SCR10 from the clicked first
                     ' item.
                     type(ChrW(8))
                     type("s"c)
                     Assert.Equal("SCR10", Trim(parttemp0(f.PartsList.FocusedItem.Index + 1).partnum0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ThePartDetailsShowAfterTheListSettles()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.findBut.PerformClick()
                     f.findbox.Text = "paint"
                     Till.Key(f.findbox, Keys.Enter)
                     ' The details appear only after a delay, so the test waits 600 ms before it
                     ' reads the stock, group, bin and picture for PAINT.
                     Till.Wait(600)
                     Assert.Equal("12", Trim(f.stocklabel.Text))
                     Assert.Equal("PAINT", Trim(f.GroupLabel.Text))
                     Assert.Equal("A6", Trim(f.binLabel.Text))
                     Assert.EndsWith("Pictures\paint.png", f.PictureBox2.ImageLocation)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AnEqualsSignInTheScanBoxStartsAFind()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' Setting the text alone, with no Enter, opens the stock panel in posmode 3.
                     f.scanBox.Text = "="
                     Assert.True(f.stockpanel.Visible)
                     Assert.Equal(3, f.posmode)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AnotherStockFileIsChosenFromTheFileList()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.stockfilebut.PerformClick()
                     Assert.True(f.FileListBox.Visible)
                     ' The list shows the .Pbf stock files by name, Garden before Main.
                     Assert.Equal({"Garden.Pbf", "Main.Pbf"}, f.FileListBox.Items.Cast(Of String)().ToArray())
                     f.FileListBox.SelectedIndex = 0
                     ' Enter on Garden loads its 2 parts. A scanned HOSE then carries Garden as
                     ' its file name, and the choice is saved to posSetup1.fil.
                     Till.Key(f.FileListBox, Keys.Enter)
                     Assert.Equal("Garden", f.filebox.Text)
                     Assert.Equal(2, temparayENDI)
                     Till.Scan(f.scanBox, "HOSE")
                     Assert.Equal("Garden", Trim(posBot0.posItem0(0).FileName0))
                     Point.rwmod.loadone("posSetup1.fil", 0, 1, 17, posCompSetupln)
                     Assert.Equal("Garden", Trim(posCompSetup0.PartFileName0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub HotKeysScanFindAndChangePage()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Dim left As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
                     ' OnMouseDown is raised by reflection so that the button pressed is known.
                     ' Left on b1 scans HAM1, and left on b4 runs a find that leaves 2 parts.
                     GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.b1, {left})
                     Assert.Equal("HAM1", Trim(posBot0.posItem0(0).partnum0))
                     GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.b4, {left})
                     Assert.True(f.stockpanel.Visible)
                     Assert.Equal(2, temparayENDI)
                     ' Menu page m2 relabels the hot keys, b1 to Garden Hose, and switches the
                     ' stock file to Garden.
                     f.m2.PerformClick()
                     Assert.Equal("Garden Hose", f.b1.Text)
                     Assert.Equal("Garden", f.filebox.Text)
                     ' A right-click on m3 renames the page through an OK message and an input box
                     ' answered Outdoor. Record 163 of hotkeys.fil is then reloaded to check its
                     ' saved find data.
                     Till.Msg("OK")
                     Till.InputBoxAnswer("HotKey Menu Button Change ", "Outdoor")
                     GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.m3, {New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)})
                     Assert.Equal("Outdoor", f.m3.Text)
                     Point.rwmod.loadone("hotkeys.fil", 0, 163, 25, hotln)
                     Assert.Equal("Garden", Trim(hotkey0(163).finddata0))
                 End Sub)
    End Sub

End Class
