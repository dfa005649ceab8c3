Imports System.Reflection
Imports Point.PointModule
Imports Point.rwmod

''' <summary>
''' The customer panel of the till and the customer list, custForm, with its edit dialog.
''' </summary>
Public Class CustomerTests

    ''' <summary>Highlights the list row of customer number num, as a click does.</summary>
    Private Shared Sub Pick(ByVal c As custForm, ByVal num As Integer)
        ' Finds the first n from 1 to custtempendi whose custnum0 equals num, then subtracts 1
        ' because custtemparay0 counts from 1 and ListView rows count from 0. For example,
        ' customer 3 held at n = 3 is row 2. This assumes the rows follow custtemparay0 order. An
        ' unknown num makes First throw, which fails the test.
        Dim row As Integer = Enumerable.Range(1, custtempendi).First(Function(n) Val(custtemparay0(n).custnum0) = num) - 1
        ' The selected indices are copied to a list first, since clearing Selected while walking
        ' the live SelectedIndices collection would change it mid-loop.
        For Each i As Integer In c.custlist.SelectedIndices.Cast(Of Integer)().ToList()
            c.custlist.Items(i).Selected = False
        Next
        ' Both Selected and Focused are set, because the form's buttons and the assertions later
        ' read FocusedItem.
        c.custlist.Items(row).Selected = True
        c.custlist.Items(row).Focused = True
    End Sub

    Private Shared Function Names(ByVal c As custForm) As String
        ' Reads the shared custtemparay0 rather than the ListView rows, so the result shows
        ' whatever order or subset the form's sort and find last wrote there; with custtempendi at
        ' 0 it gives an empty string.
        Return String.Join(",", Enumerable.Range(1, custtempendi).Select(Function(n) Trim(custtemparay0(n).name0)))
    End Function

    ''' <summary>
    ''' Customer 3 is chosen from the list. Till.Msg is called before the click whose message box is
    ''' then read from Till.Messages(0), the "Account on hold" memo.
    ''' </summary>
    <Fact>
    Public Sub ACustomerChosenFromTheListServesTheSaleAndItsMemoPopsUp()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.custBut.PerformClick()
                     Assert.True(f.custPanel.Visible)
                     Till.OnForm(Of custForm)(Sub(c)
                                                  Pick(c, 3)
                                                  c.Selectbut.PerformClick()
                                              End Sub)
                     Till.Msg("OK")
                     f.CustListBut.PerformClick()
                     Assert.Contains("Account on hold", Till.Messages(0))
                     Assert.Equal("Brown Builders", f.nameBox.Text)
                     Assert.True(f.TradeCk.Checked)
                     Assert.True(f.custWarnLabel.Visible)
                     ' Ticking tax exempt before custdoneBut is what sets PosTop0.taxempt0 to "1",
                     ' and the item scanned afterwards carries tax0 "0".
                     Till.Click(f.taxexempCk)
                     f.custdoneBut.PerformClick()
                     Assert.Equal("Brown Builders", Trim(PosTop0.Name0))
                     Assert.Equal(3, Val(PosTop0.actnum0))
                     Assert.Equal("1", PosTop0.taxempt0)
                     Till.Scan(f.scanBox, "HAM1")
                     Assert.Equal("0", Trim(posBot0.posItem0(0).tax0))
                 End Sub)
    End Sub

    ''' <summary>
    ''' The list already holds four customers, so the customer added as Jones takes number 5. Record
    ''' 5 is then checked in the data, memo and notes files, which share that record number.
    ''' </summary>
    <Fact>
    Public Sub ANewCustomerFromThePanelIsSavedWithMemoAndNotes()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.custBut.PerformClick()
                     Till.OnForm(Of custInputForm)(Sub(ci)
                                                       ci.nameBox.Text = "Jones"
                                                       ci.phBox.Text = "5555 6000"
                                                       ci.memoBox.Text = "Prefers email"
                                                       ci.notesBox.Text = "Met at the trade show"
                                                       ci.okBut.PerformClick()
                                                   End Sub)
                     Till.OnForm(Of custForm)(Sub(c)
                                                  Assert.Contains("Jones", Names(c))
                                                  Pick(c, 5)
                                                  c.Selectbut.PerformClick()
                                              End Sub)
                     f.addCustBut.PerformClick()
                     Assert.Equal("Jones", f.nameBox.Text)
                     ' Reads record 5 of the customer file, whose records are custln long.
                     ' locktag0 "0" shows the record was left unlocked after saving.
                     loadone("ANamedata.bw1", 0, 5, 10, custln)
                     Assert.Equal("5555 6000", Trim(custrec0.ph0))
                     Assert.Equal("0", custrec0.locktag0)
                     ' The memo and notes are read at record lengths 256 and 2000. Trim drops the
                     ' padding of the fixed-length fields.
                     loadone("ANameMemo.bw1", 0, 5, 11, 256)
                     Assert.Equal("Prefers email", Trim(memo0.TextMemo0))
                     loadone("ANameNote.bw1", 0, 5, 12, 2000)
                     Assert.Equal("Met at the trade show", Trim(notes0.TextNotes0))
                 End Sub)
    End Sub

    ''' <summary>
    ''' Opening customer 2 for change locks the record, so locktag0 is "1" while the edit dialog is
    ''' up and "0" once it is saved.
    ''' </summary>
    <Fact>
    Public Sub AChangedCustomerIsSavedUnlockedAndShownInTheList()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.custBut.PerformClick()
                     Till.OnForm(Of custForm)(Sub(c)
                                                  ' The custInputForm handler is set up inside the
                                                  ' custForm handler before changebut is clicked, and
                                                  ' changebut opens that dialog.
                                                  Till.OnForm(Of custInputForm)(Sub(ci)
                                                                                    loadone("ANamedata.bw1", 0, 2, 10, custln)
                                                                                    Assert.Equal("1", custrec0.locktag0)
                                                                                    ci.phBox.Text = "5555 2999"
                                                                                    ci.notesBox.Text = "Pays on Fridays"
                                                                                    ci.okBut.PerformClick()
                                                                                End Sub)
                                                  Pick(c, 2)
                                                  c.changebut.PerformClick()
                                                  ' FocusedItem.Index + 1 turns the 0-based row back
                                                  ' into the 1-based custtemparay0 index. The new
                                                  ' phone must already show in the list's working
                                                  ' array.
                                                  Assert.Equal("5555 2999", Trim(custtemparay0(c.custlist.FocusedItem.Index + 1).ph0))
                                                  ' Sets the answer for the delete question raised by
                                                  ' deletebut; the "DELETE" text is checked through
                                                  ' Till.Messages(0) after the form closes.
                                                  Till.Msg("OK")
                                                  c.deletebut.PerformClick()
                                                  c.exitbut.PerformClick()
                                              End Sub)
                     f.CustListBut.PerformClick()
                     Assert.Contains("DELETE", Till.Messages(0))
                     loadone("ANamedata.bw1", 0, 2, 10, custln)
                     Assert.Equal("5555 2999", Trim(custrec0.ph0))
                     Assert.Equal("0", custrec0.locktag0)
                     loadone("ANameNote.bw1", 0, 2, 12, 2000)
                     Assert.Equal("Pays on Fridays", Trim(notes0.TextNotes0))
                     ' After the delete prompt, customer 2 is still Smith in the full array
                     ' custaray0.
                     Assert.Equal("Smith", Trim(custaray0(2).name0))
                 End Sub)
    End Sub

    ''' <summary>
    ''' A sale on account to customer 4 is paid with the input 10 and leaves 14.95 owing. The edit
    ''' dialog's dueLabel shows it, and so do Due(0) and overDue(0) after the change.
    ''' </summary>
    <Fact>
    Public Sub TheAmountsOwedShowWhenACustomerIsChanged()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "CC00004")
                     f.custdoneBut.PerformClick()
                     Till.Scan(f.scanBox, "HAM1")
                     Till.OnForm(Of utilform)(Sub(u)
                                                  Till.Click(u.cashCk)
                                                  u.onActBut.PerformClick()
                                              End Sub)
                     Till.Input("10")
                     f.paywizBut.PerformClick()
                     f.custBut.PerformClick()
                     Till.OnForm(Of custForm)(Sub(c)
                                                  Till.OnForm(Of custInputForm)(Sub(ci)
                                                                                    Assert.Contains("14.95", ci.dueLabel.Text)
                                                                                    ' Cancelling the dialog must still unlock record 4,
                                                                                    ' as the final locktag0 check shows.
                                                                                    ci.canBut.PerformClick()
                                                                                End Sub)
                                                  Pick(c, 4)
                                                  c.changebut.PerformClick()
                                                  c.exitbut.PerformClick()
                                              End Sub)
                     f.CustListBut.PerformClick()
                     Assert.Equal(14.95D, Due(0))
                     Assert.Equal(0D, overDue(0))
                     loadone("ANamedata.bw1", 0, 4, 10, custln)
                     Assert.Equal("0", custrec0.locktag0)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheListSortsFindsAndRefines()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.custBut.PerformClick()
                     Till.OnForm(Of custForm)(Sub(c)
                                                  ' OnColumnClick is protected on ListView, so it is
                                                  ' called by reflection to raise ColumnClick just as
                                                  ' a header click would.
                                                  Dim click As MethodInfo = GetType(ListView).GetMethod("OnColumnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                  Assert.Equal("Brown Builders,Cash Sale,Green,Smith", Names(c))
                                                  click.Invoke(c.custlist, {New ColumnClickEventArgs(0)})
                                                  ' Sorting on column 0 reorders the working array. A
                                                  ' later click on column 3 leaves this order
                                                  ' unchanged.
                                                  Assert.Equal("Cash Sale,Smith,Brown Builders,Green", Names(c))
                                                  click.Invoke(c.custlist, {New ColumnClickEventArgs(3)})
                                                  Assert.Equal("Cash Sale,Smith,Brown Builders,Green", Names(c))
                                                  c.findBut.PerformClick()
                                                  c.findTextBox.Text = "springfield"
                                                  c.findOkBut.PerformClick()
                                                  ' A find for "springfield" leaves two customers in
                                                  ' the working array. The letter refine then narrows
                                                  ' those to Smith.
                                                  Assert.Equal(2, custtempendi)
                                                  c.findBut.PerformClick()
                                                  c.findLetBox.Text = "S"
                                                  c.SubFindBut.PerformClick()
                                                  Assert.Equal("Smith", Names(c))
                                                  ' A letter typed on an empty list sorted by another column beeps.
                                                  c.findBut.PerformClick()
                                                  c.findTextBox.Text = "nowhere"
                                                  c.findOkBut.PerformClick()
                                                  Assert.Equal(0, c.custlist.Items.Count)
                                                  ' The key press goes to the now empty list and must
                                                  ' not throw. The existing comment above says it
                                                  ' beeps.
                                                  GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c.custlist, {New KeyPressEventArgs("s"c)})
                                                  ' The first exit returns the list to all four
                                                  ' customers; the second closes the form.
                                                  c.exitbut.PerformClick()
                                                  Assert.Equal(4, custtempendi)
                                                  c.exitbut.PerformClick()
                                              End Sub)
                     f.CustListBut.PerformClick()
                     ' After the list button, custrecnum is 1.
                     Assert.Equal(1, custrecnum)
                 End Sub)
    End Sub

End Class
