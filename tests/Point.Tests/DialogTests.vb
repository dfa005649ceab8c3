Imports System.Reflection
Imports Point.PointModule
Imports Point.rwmod

''' <summary>
''' The dialogs the till opens: setup behind the PIN, hot key programming, held sales, the
''' invoice list and the archive; the side buttons, help and exit.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' Callers run this before the click that shows the password dialog, as the setup test does
    ''' before setupBut.
    ''' </summary>
    Private Shared Sub Pin(ByVal pin As String)
        Till.OnForm(Of PasswordForm)(Sub(p)
                                         p.pinBox.Text = pin
                                         p.okBut.PerformClick()
                                     End Sub)
    End Sub

    ''' <summary>
    ''' The PIN 9999 must leave password at 0, and only 1234 opens setup. Ticking laybyCk and
    ''' qcashCk there hides the lay-by and quick cash buttons. The second run checks that the lay-by
    ''' choice was kept.
    ''' </summary>
    <Fact>
    Public Sub TheSetupOpensOnlyWithThePinAndItsChangeSurvivesARestart()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' The PIN is given first and the click follows, so the dialog finds its
                     ' answer when it opens; 9999 is refused here.
                     Pin("9999")
                     f.setupBut.PerformClick()
                     Assert.Equal(0, password)
                     Pin("1234")
                     Till.OnForm(Of setupform)(Sub(s)
                                                   ' Each click flips its box. The asserts after setup
                                                   ' show that lay-by is then hidden on the pay panel
                                                   ' and that the quick cash button is gone.
                                                   Till.Click(s.laybyCk)
                                                   Till.Click(s.qcashCk)
                                                   s.okBut.PerformClick()
                                               End Sub)
                     f.setupBut.PerformClick()
                     Assert.False(Till.Forms.utilform.layByBut.Visible)
                     ' The quick cash button is checked after a line is scanned, the same point at
                     ' which PayCashBut shows in the quick cash sale test.
                     Till.Scan(f.scanBox, "HAM1")
                     Assert.False(f.PayCashBut.Visible)
                 End Sub)
        ' Answers the message raised by the second start, which the next run reads back as
        ' containing "already started".
        Till.Msg("OK")
        ' The second run must still see the first run's setup: laybyCk ticked and the lay-by
        ' button hidden.
        Till.Run(Sub()
                     Assert.Contains("already started", Till.Messages(0))
                     Assert.True(Till.Forms.setupform.laybyCk.Checked)
                     Assert.False(Till.Forms.utilform.layByBut.Visible)
                 End Sub, again:=True)
    End Sub

    <Fact>
    Public Sub AProgrammedHotKeyIsSavedAndShown()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' Right-clicking hot key b7 opens its edit dialog with hotindex 7. The
                     ' caption becomes the button text and the find data is saved.
                     Till.OnForm(Of HotKeyEditForm)(Sub(h)
                                                        Assert.Equal(7, h.hotindex)
                                                        h.captionBox.Text = "Drill"
                                                        h.findDataBox.Text = "DRILL"
                                                        h.okBut.PerformClick()
                                                    End Sub)
                     Dim right As New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)
                     ' PerformClick carries no mouse button, so the protected OnMouseDown is
                     ' invoked by reflection with a right-button event on b7.
                     GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.b7, {right})
                     Assert.Equal("Drill", f.b7.Text)
                     ' Record 7 is read back from hotkeys.fil into hotkey0, to prove the find data
                     ' reached the file and not only the screen.
                     loadone("hotkeys.fil", 0, 7, 25, hotln)
                     Assert.Equal("DRILL", Trim(hotkey0(7).finddata0))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AHeldSaleComesBackLineForLine()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' HAM1 (24.95) and TAPE (9.95) go on hold together and empty the sale. NAIL10
                     ' is then held as a second sale, which makes two Hold*.h01 files.
                     Till.Scan(f.scanBox, "HAM1")
                     Till.Scan(f.scanBox, "TAPE")
                     f.onholdbut.PerformClick()
                     Assert.Equal(0, Val(PosTop0.total0))
                     Till.Scan(f.scanBox, "NAIL10")
                     f.onholdbut.PerformClick()
                     Assert.Equal(2, Directory.GetFiles(Till.Folder, "Hold*.h01").Length)
                     ' An image on the hold button shows that held sales are waiting.
                     Assert.NotNull(f.onholdbut.BackgroundImage)
                     ' OK in the hold list brings back the HAM1 and TAPE sale. Its total is 24.95
                     ' + 9.95 = 34.90, and one hold file stays behind.
                     Till.OnForm(Of Holdform)(Sub(h) h.okBut.PerformClick())
                     f.onholdbut.PerformClick()
                     Assert.Equal("HAM1", Trim(posBot0.posItem0(0).partnum0))
                     Assert.Equal("TAPE", Trim(posBot0.posItem0(1).partnum0))
                     Assert.Equal("34.90", Trim(PosTop0.total0))
                     Assert.Single(Directory.GetFiles(Till.Folder, "Hold*.h01"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AnInvoiceOfMoreThan20LinesIsRecalledLineForLine()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "CC00004")
                     f.custdoneBut.PerformClick()
                     Till.Click(f.DCollateCk)
                     For n As Integer = 1 To 24
                         Till.Scan(f.scanBox, "TAPE")
                     Next
                     Till.Scan(f.scanBox, "HAM1")
                     Till.OnForm(Of utilform)(Sub(u)
                                                  ' The sale goes on account with cash ticked. The 100
                                                  ' typed next is the amount paid now, after which the
                                                  ' sale is cleared to 0.
                                                  Till.Click(u.cashCk)
                                                  u.onActBut.PerformClick()
                                              End Sub)
                     Till.Input("100")
                     f.paywizBut.PerformClick()
                     Assert.Equal(0, Val(PosTop0.total0))
                     ' The invoice list must hold exactly this one invoice, and choosing it loads
                     ' that invoice back onto the till.
                     Till.OnForm(Of listForm)(Sub(l)
                                                  Assert.Equal(1, l.recList.Items.Count)
                                                  l.recList.Items(0).Selected = True
                                                  l.chooseBut.PerformClick()
                                              End Sub)
                     f.listInvBut.PerformClick()
                     Assert.Equal("A1", Trim(PosTop0.invoiceNo0))
                     Assert.Equal("1", PosTop0.loadedInv0)
                     Assert.Equal("N", PosTop0.Stat0)
                     Assert.Equal("TAPE", Trim(posBot0.posItem0(23).partnum0))
                     Assert.Equal("HAM1", Trim(posBot0.posItem0(24).partnum0))
                     Assert.Equal("*PART PAID*", Trim(posBot0.posItem0(25).partnum0))
                     Assert.Equal(263.75, Val(PosTop0.total0))
                     Assert.Equal(100, Val(PosTop0.partpaid0))
                     Assert.True(f.ppaylabel.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheArchiveListsTheMonthsSales()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' TAPE at 9.95 paid with 10 leaves one sale for the month. The archive list
                     ' shows it with 9.95 in column 3.
                     Till.Scan(f.scanBox, "TAPE")
                     Till.Input("10")
                     f.PayCashBut.PerformClick()
                     ' The list handler is given before ArchiveBut is clicked, so it closes the
                     ' archive list once it has been checked.
                     Till.OnForm(Of listForm)(Sub(l)
                                                  Assert.Equal(1, l.recList.Items.Count)
                                                  Assert.Equal("9.95", l.recList.Items(0).SubItems(3).Text)
                                                  l.exitBut.PerformClick()
                                              End Sub)
                     f.ArchiveBut.PerformClick()
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheSideButtonsReachTheOtherScreens()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' Each side button is pressed in turn and its panel or dialog checked. Each
                     ' dialog's handler is given before the click that opens it.
                     f.pricebut.PerformClick()
                     Assert.True(f.stockpanel.Visible)
                     f.HotkeyExit.PerformClick()
                     Assert.False(f.HotKeyPanel.Visible)
                     f.menuBut.PerformClick()
                     Assert.True(f.HotKeyPanel.Visible)
                     Till.OnForm(Of custForm)(Sub(c) c.exitbut.PerformClick())
                     f.abkbut.PerformClick()
                     Assert.True(f.custPanel.Visible)
                     f.scanBut.PerformClick()
                     ' The order number is typed before ordbut, which stores it in
                     ' PosTop0.orderNo0.
                     Till.Input("PO 77")
                     f.ordbut.PerformClick()
                     Assert.Equal("PO 77", Trim(PosTop0.orderNo0))
                     Till.OnForm(Of listForm)(Sub(l) l.exitBut.PerformClick())
                     f.invbut.PerformClick()
                 End Sub)
    End Sub

    <Fact>
    Public Sub F1OpensTheHelpPageAndTheHelpLineFollowsTheMouse()
        Dim bin As String = Path.Combine(Path.GetTempPath(), "opener" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(bin)
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & bin & "/opened""" & vbLf)
        ' The script must be executable, or the shell will not run it from PATH.
        Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first on PATH makes the help page go to this script ahead of any
        ' other xdg-open. Finally puts PATH back even when an assert fails.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & oldPath)
        Try
            Till.Run(Sub()
                         Dim f As pointForm = Till.Main
                         ' OnKeyDown and OnMouseEnter are protected, so F1 on the form and the
                         ' mouse entering findBut are raised by reflection.
                         GetType(Form).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.F1)})
                         GetType(Control).GetMethod("OnMouseEnter", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.findBut, {EventArgs.Empty})
                         ' The help line shows the hovered button's Tag.
                         Assert.Equal(f.findBut.Tag, f.helpbox.Text)
                     End Sub)
            ' The opener runs as its own process, so the file is polled for up to 50 × 100 ms,
            ' that is 5 seconds, before it is read.
            For n As Integer = 1 To 50
                If File.Exists(Path.Combine(bin, "opened")) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.EndsWith("posmenu.htm", File.ReadAllText(Path.Combine(bin, "opened")).Trim())
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub

End Class
