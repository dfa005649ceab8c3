Imports Point.PointModule
Imports Point.rwmod

''' <summary>
''' The staff panel and the till's on-screen keyboard.
''' </summary>
Public Class StaffTests

    <Fact>
    Public Sub TheChosenSalespersonServesTheSaleAndCanBeRenamedAndSaved()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' staffDnBut moves the choice to the second entry. The name typed in lower
                     ' case comes back book-cased as "Alice Smith".
                     f.staffBut.PerformClick()
                     Assert.True(f.staffPanel.Visible)
                     f.staffDnBut.PerformClick()
                     Till.InputBoxAnswer("Change Sales person", "alice smith")
                     f.UserChangeBut.PerformClick()
                     Assert.Equal("02 - Alice Smith", f.salesCombo.Items(1))
                     ' Saving writes the new name to record 2 of UserName.fil. Choosing OK records
                     ' "02" as the sale's staff and as user0 in pinSetup1.fil, both checked below.
                     f.saveUserBut.PerformClick()
                     f.staffOKBut.PerformClick()
                     Assert.True(f.scanPanel.Visible)
                     Assert.Equal("Alice Smith", f.StaffLabel.Text)
                     Assert.Equal("02", PosTop0.Staff0)
                     loadone("UserName.fil", 0, 2, 4, Userln)
                     Assert.Equal("Alice Smith", Trim(User0(2).username0))
                     loadone("pinSetup1.fil", 0, 1, 26, pinsetupln)
                     Assert.Equal("02", pinSetup0.user0)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LockedStaffNeedsThePinAndTheSaleAsksForStaff()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' The first PasswordForm is answered with "1234" to allow locking. The second
                     ' is cancelled, so the staff button leaves the scan view showing.
                     Till.OnForm(Of PasswordForm)(Sub(p)
                                                      p.pinBox.Text = "1234"
                                                      p.okBut.PerformClick()
                                                  End Sub)
                     Till.Click(f.LockStaffCk)
                     Assert.False(f.staffCk.Enabled)
                     loadone("posSetup1.fil", 0, 1, 17, posCompSetupln)
                     ' The lock is read back from the setup file, which shows it was saved and not
                     ' only set in memory.
                     Assert.Equal("1", posCompSetup0.StaffLocked0)
                     Till.OnForm(Of PasswordForm)(Sub(p) p.canBut.PerformClick())
                     f.staffBut.PerformClick()
                     Assert.True(f.scanPanel.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub WithTheAskBoxTickedTheSaleAfterAPaidSaleAsksForStaff()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.staffBut.PerformClick()
                     ' Ticking the ask box means the sale after a paid one opens the staff panel
                     ' again.
                     Till.Click(f.staffCk)
                     f.staffOKBut.PerformClick()
                     Till.Scan(f.scanBox, "HAM1")
                     Till.Input("50")
                     f.PayCashBut.PerformClick()
                     Assert.True(f.staffPanel.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TypingAStaffNameFindsIt()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.staffBut.PerformClick()
                     ' A typed B moves the combo's selection to index 2.
                     Till.Key(f.salesCombo, Keys.B)
                     Assert.Equal(2, f.salesCombo.SelectedIndex)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheOnScreenKeysTypeIntoTheScanBoxAndEnterScans()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' Eboxtext points the on-screen keys at the scan box before any key is
                     ' pressed.
                     Eboxtext = f.scanBox
                     f.keyenter = 1
                     For Each c As Char In "TAPX"
                         Till.Press(f.keyPanel.Controls.OfType(Of Label)().First(Function(k) k.Text = c.ToString()))
                     Next
                     ' The back key removes the X, leaving "TAP". The clear key then empties the
                     ' box before TAPE is typed and entered.
                     Till.Press(f.backkey)
                     Assert.Equal("TAP", f.scanBox.Text)
                     Till.Press(f.ClearKey)
                     For Each c As Char In "TAPE"
                         Till.Press(f.keyPanel.Controls.OfType(Of Label)().First(Function(k) k.Text = c.ToString()))
                     Next
                     Till.Press(f.enterKey)
                     Assert.Equal("TAPE", Trim(posBot0.posItem0(0).partnum0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheNumberPadTypesItsDigitsInOrder()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Click(f.QtyNxCk)
                     ' Clear, 1 and 2 on the pad give 12, which shows that digits are appended in
                     ' the order they are pressed.
                     Till.OnForm(Of utilform)(Sub(u)
                                                  Till.Press(u.ClearKey)
                                                  Till.Press(u.ukey1)
                                                  Till.Press(u.ukey2)
                                                  u.okBut.PerformClick()
                                              End Sub)
                     Till.Scan(f.scanBox, "TAPE")
                     Assert.Equal(12, Val(posBot0.posItem0(0).Qty0))
                 End Sub)
    End Sub

End Class
