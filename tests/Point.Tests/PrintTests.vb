Imports System.Text.RegularExpressions
Imports Point.PointModule
Imports Point.rwmod

''' <summary>
''' The print-outs (page invoice, docket, reprint, customer card and list) read back from the
''' CUPS-PDF printers, and the serial devices (cash drawer, pole display, modem) on a port that
''' does not exist.
''' </summary>
Public Class PrintTests

    ''' <summary>A print-out: its PDF, the queue that printed it and its text.</summary>
    Private Class Printout
        ''' <summary>
        ''' Full path of the new PDF in PdfDir, which JobId reads the job number from.
        ''' </summary>
        Public File As String
        ''' <summary>
        ''' Queue name taken from the completed-jobs list. It stays empty when no line of that list
        ''' matches the job number.
        ''' </summary>
        Public Queue As String
        ''' <summary>
        ''' The pdftotext output with the fi and fl ligature characters spelled out and every run of
        ''' whitespace collapsed to one space, so the assertions can match phrases that wrap across
        ''' lines in the PDF.
        ''' </summary>
        Public Text As String
    End Class

    ''' <summary>
    ''' The folder under the user's home that the CUPS-PDF printers write into. PrintsOf compares
    ''' its listing before and after a run.
    ''' </summary>
    Private Shared ReadOnly PdfDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>
    ''' Runs a program to completion and returns only its standard output. The output is read to the
    ''' end before WaitForExit.
    ''' </summary>
    Private Shared Function Output(ByVal program As String, ByVal args As String) As String
        Dim psi As New ProcessStartInfo(program, args)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        Using p As Process = Process.Start(psi)
            Dim out As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return out
        End Using
    End Function

    ''' <summary>
    ''' A missing folder counts as no print-outs rather than throwing, so a machine that has never
    ''' printed starts from an empty snapshot.
    ''' </summary>
    Private Shared Function PdfFiles() As List(Of String)
        If Not Directory.Exists(PdfDir) Then Return New List(Of String)
        Return Directory.GetFiles(PdfDir, "*.pdf").ToList()
    End Function

    ''' <summary>
    ''' Reads the digits of a name ending in "job_&lt;n&gt;.pdf". For example, "x-job_42.pdf" gives
    ''' 42, and a name without that ending gives 0.
    ''' </summary>
    Private Shared Function JobId(ByVal file As String) As Integer
        Return CInt(Val(Regex.Match(file, "job_(\d+)\.pdf$").Groups(1).Value))
    End Function

    ''' <summary>
    ''' Runs the till (run calls Till.Run) and returns the print-outs it made, in job order, once
    ''' expected of them have landed and no job is pending (at most 30 s).
    ''' </summary>
    Private Shared Function PrintsOf(ByVal expected As Integer, ByVal run As Action) As List(Of Printout)
        ' Snapshot of the PDFs already there, so only files made during this run are counted.
        Dim before As New HashSet(Of String)(PdfFiles())
        run()
        Dim found As List(Of String)
        Dim until As Date = Now.AddSeconds(30)
        Do
            ' New files are sorted by job number, so prints(0) is the earliest job of the run.
            found = PdfFiles().Where(Function(f) Not before.Contains(f)).OrderBy(AddressOf JobId).ToList()
            ' Stops only when at least the expected number of files exist and lpstat lists no
            ' pending job. Waiting for an empty queue as well as the count lets an extra,
            ' still-printing job land, so the tests' Count assertions can catch it.
            If found.Count >= expected AndAlso Trim(Output("lpstat", "-o")) = "" Then Exit Do
            ' Polls every 200 ms. Past the 30 s deadline the loop ends with whatever has arrived,
            ' and the caller's count assertion reports the shortfall.
            Threading.Thread.Sleep(200)
        Loop While Now < until
        ' Lines of the completed list start "<queue>-<job> ". For job_17.pdf the pattern
        ' "^(\S+)-17\s" on a line "DOCKET-17 user ..." yields the queue "DOCKET".
        Dim done As String = Output("lpstat", "-W completed -o")
        Return found.Select(Function(f) New Printout With {
            .File = f,
            .Queue = Regex.Match(done, "^(\S+)-" & JobId(f) & "\s", RegexOptions.Multiline).Groups(1).Value,
            .Text = Regex.Replace(Output("pdftotext", """" & f & """ -").Replace(ChrW(&HFB01), "fi").Replace(ChrW(&HFB02), "fl"), "\s+", " ")}).ToList()
    End Function

    ''' <summary>Changes the till's setup (posSetup1.fil) before it starts.</summary>
    Private Shared Function Settings(ByVal change As Action) As Action
        ' Returns a setup action for Till.Run. It loads the setup record, applies change to the
        ' loaded globals and writes the record back. Run calls setup after switching to the fresh
        ' data folder and before the till starts, so only this test's copy is changed.
        Return Sub()
                   loadone("posSetup1.fil", 0, 1, 17, posCompSetupln)
                   change()
                   saveone("posSetup1.fil", 0, 1, 17, posCompSetupln)
               End Sub
    End Function

    ''' <summary>The quick cash sale: a claw hammer, $50 tendered.</summary>
    Private Shared Sub HammerSale(ByVal f As pointForm)
        ' The "50" answer is queued before the pay click because the click opens the tender prompt
        ' as a modal dialog. The click does not return until the Till timer has answered and
        ' closed that dialog.
        Till.Scan(f.scanBox, "HAM1")
        Till.Input("50")
        f.PayCashBut.PerformClick()
    End Sub

    ''' <summary>
    ''' Checks an invoice on the flattened text. "Invoice( No)?: ?1 " accepts layouts such as
    ''' "Invoice No: 1" and "Invoice:1", and "TOTAL \S*24\.95" allows any symbol directly before the
    ''' amount.
    ''' </summary>
    Private Shared Sub HoldsTheInvoice(ByVal p As Printout)
        Assert.Matches("Invoice( No)?: ?1 ", p.Text)
        Assert.Contains("HAM1", p.Text)
        Assert.Contains("Claw Hammer 16oz", p.Text)
        Assert.Matches("TOTAL \S*24\.95", p.Text)
    End Sub

    <Fact>
    Public Sub APaidSaleWithPrintingOnPrintsTheInvoiceOnThePagePrinter()
        ' Alwaysprint0 = "1" is the only setup change, so one paid sale should produce exactly one
        ' page invoice.
        Dim prints = PrintsOf(1, Sub() Till.Run(Sub() HammerSale(Till.Main),
                                                Settings(Sub() posCompSetup0.Alwaysprint0 = "1")))
        Assert.Equal(1, prints.Count)
        Assert.Equal("PDF", prints(0).Queue)
        HoldsTheInvoice(prints(0))
    End Sub

    <Fact>
    Public Sub TwoCopiesSetPrintTheInvoiceTwice()
        ' PrintsOf is told to wait for two jobs, because IxTwo0 = "1" is expected to print a
        ' second copy.
        Dim prints = PrintsOf(2, Sub() Till.Run(Sub() HammerSale(Till.Main),
                                                Settings(Sub()
                                                             posCompSetup0.Alwaysprint0 = "1"
                                                             posCompSetup0.IxTwo0 = "1"
                                                         End Sub)))
        Assert.Equal(2, prints.Count)
        For Each pr As Printout In prints
            Assert.Equal("PDF", pr.Queue)
            HoldsTheInvoice(pr)
        Next
    End Sub

    <Fact>
    Public Sub WithTheDocketPrinterChosenThePaidSalePrintsADocket()
        ' Docket printing on with IusePrinterOpt0 = "0" should send the invoice to the DOCKET
        ' queue instead of PDF.
        Dim prints = PrintsOf(1, Sub() Till.Run(Sub() HammerSale(Till.Main),
                                                Settings(Sub()
                                                             posCompSetup0.Alwaysprint0 = "1"
                                                             posCompSetup0.IDockPrint0 = "1"
                                                             posCompSetup0.IusePrinterOpt0 = "0"
                                                         End Sub)))
        Assert.Equal(1, prints.Count)
        Assert.Equal("DOCKET", prints(0).Queue)
        HoldsTheInvoice(prints(0))
        Assert.Contains("Thank you", prints(0).Text)
    End Sub

    <Fact>
    Public Sub PrintLastPrintsTheLastSaleAgain()
        ' No setup change here, so a count of 1 shows that the sale itself printed nothing and the
        ' single job is the reprint.
        Dim prints = PrintsOf(1, Sub() Till.Run(Sub()
                                                    Dim f As pointForm = Till.Main
                                                    HammerSale(f)
                                                    ' A zero total proves the sale was closed before the
                                                    ' reprint was asked for.
                                                    Assert.Equal(0, Val(PosTop0.total0))
                                                    f.printlastBut.PerformClick()
                                                End Sub))
        Assert.Equal(1, prints.Count)
        HoldsTheInvoice(prints(0))
    End Sub

    ''' <summary>Highlights the list row of customer number num, as a click does.</summary>
    Private Shared Sub Pick(ByVal c As custForm, ByVal num As Integer)
        ' Customer numbers are looked up in the 1-based temp array, and the matching position
        ' minus one is the 0-based list row. For example, a match at n = 3 selects row 2. First
        ' throws when no customer has that number, including when custtempendi is 0.
        Dim row As Integer = Enumerable.Range(1, custtempendi).First(Function(n) Val(custtemparay0(n).custnum0) = num) - 1
        ' The selected indices are copied first because deselecting items changes that collection
        ' while it is being walked.
        For Each i As Integer In c.custlist.SelectedIndices.Cast(Of Integer)().ToList()
            c.custlist.Items(i).Selected = False
        Next
        c.custlist.Items(row).Selected = True
        ' Both Selected and Focused are set, so code reading either the selection or the focused
        ' item sees this customer.
        c.custlist.Items(row).Focused = True
    End Sub

    <Fact>
    Public Sub TheCustomerCardAndTheCustomerListPrintTheirRecords()
        Dim prints = PrintsOf(2, Sub() Till.Run(Sub()
                                                    Dim f As pointForm = Till.Main
                                                    f.custBut.PerformClick()
                                                    ' Inside the modal customer form, each print click's
                                                    ' answers are queued before the click, in the order
                                                    ' the dialogs appear: the message box first, then
                                                    ' the utilform print button. Any answer left unused
                                                    ' fails the run.
                                                    Till.OnForm(Of custForm)(Sub(c)
                                                                                 Pick(c, 3)
                                                                                 Till.Msg("Yes")
                                                                                 Till.OnForm(Of utilform)(Sub(u) u.Printbut.PerformClick())
                                                                                 c.printBut.PerformClick()
                                                                                 Till.Msg("No")
                                                                                 Till.OnForm(Of utilform)(Sub(u) u.Printbut.PerformClick())
                                                                                 c.printBut.PerformClick()
                                                                                 ' Closing the customer form lets the OnForm action
                                                                                 ' return, so the body can go on to the list button.
                                                                                 c.exitbut.PerformClick()
                                                                             End Sub)
                                                    f.CustListBut.PerformClick()
                                                End Sub))
        Assert.Equal(2, prints.Count)
        ' Job order puts the card first and the list second.
        Dim card As String = prints(0).Text, list As String = prints(1).Text
        For Each field As String In {"Customer No: 3", "BROWN BUILDERS", "Tom Brown", "4 Mill Road", "MEMO : *Account on hold over 60 days", "NOTES : Builder, delivers to site."}
            Assert.Contains(field, card)
        Next
        ' The card must carry customer 3 only, so no other customer's name may appear.
        Assert.DoesNotContain("SMITH", card)
        For Each name As String In {"SMITH John", "BROWN BUILDERS", "GREEN Mary", "12 High Street", "4 Mill Road"}
            Assert.Contains(name, list)
        Next
    End Sub

    Private Shared Function Invoices() As Integer
        Dim n As Integer
        ' Loads this month's invoice header file only to learn how many records it holds, which
        ' loadone returns in n. With dateyear0 "2024", Mid gives "24" and the name ends "-24.pos".
        loadone("Artop" & datemonth0 & "-" & Mid(dateyear0, 3, 2) & ".pos", n, 0, 0, postopln)
        Return n
    End Function

    <Fact>
    Public Sub ADrawerThatCannotBeOpenedGivesAMessageAndTheSaleGoesOn()
        ' COM9 does not exist on the test machine, so opening the drawer fails. The queued "OK"
        ' answers that failure message during the pay click.
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     Till.Scan(f.scanBox, "HAM1")
                     Till.Input("50")
                     Till.Msg("OK")
                     f.PayCashBut.PerformClick()
                     ' Status "P", one saved invoice, a zero total and an empty first line
                     ' together show the sale was completed and cleared despite the drawer error.
                     Assert.Equal("P", IvTopRec0.Stat0)
                     Assert.Equal(1, Invoices())
                     Assert.Equal(0, Val(PosTop0.total0))
                     Assert.Equal("", Trim(posBot0.posItem0(0).partnum0))
                     Till.Msg("OK")
                     ' F2 on the main form raises a second drawer message, answered by the "OK"
                     ' queued just before it.
                     Till.Key(f, Keys.F2)
                     Assert.Equal(2, Till.Messages.Count)
                     For Each m As String In Till.Messages
                         Assert.Contains("cash drawer on port COM9", m)
                     Next
                 End Sub, Settings(Sub()
                                       posCompSetup0.IDrawPrint0 = "1"
                                       posCompSetup0.DrawComPort0 = "COM9"
                                   End Sub))
    End Sub

    <Fact>
    Public Sub APoleDisplayThatCannotBeOpenedGivesAMessageAndTheSaleGoesOn()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     ' The "OK" is queued before the scan because the pole display message may
                     ' come during or just after it. Messages records a message only once it has
                     ' been answered.
                     Till.Msg("OK")
                     Till.Scan(f.scanBox, "HAM1")
                     Dim until As Date = Now.AddSeconds(5)
                     ' Pumps messages for up to 5 s until the first message has been answered, so
                     ' the count check below does not race the timer.
                     While Till.Messages.Count = 0 And Now < until
                         Till.Wait(50)
                     End While
                     Assert.Equal(1, Till.Messages.Count)
                     Till.Input("50")
                     Till.Msg("OK")
                     f.PayCashBut.PerformClick()
                     Assert.Equal(1, Invoices())
                     Assert.Equal(0, Val(PosTop0.total0))
                     Assert.Equal(2, Till.Messages.Count)
                     For Each m As String In Till.Messages
                         Assert.Contains("pole display on port COM9", m)
                     Next
                 End Sub, Settings(Sub()
                                       posCompSetup0.poleOn0 = "1"
                                       posCompSetup0.PoleComPort0 = "COM9"
                                   End Sub))
    End Sub

    <Fact>
    Public Sub DiallingOnAModemThatCannotBeOpenedGivesAMessage()
        Till.Run(Sub()
                     Dim f As pointForm = Till.Main
                     f.custBut.PerformClick()
                     Till.OnForm(Of custForm)(Sub(c)
                                                  Pick(c, 2)
                                                  ' Pressing the list row loads customer 2, and the
                                                  ' loop then waits up to 3 s for the phone box to
                                                  ' fill.
                                                  Till.Press(c.custlist)
                                                  Dim until As Date = Now.AddSeconds(3)
                                                  While c.PhBox.Text = "" And Now < until
                                                      Till.Wait(50)
                                                  End While
                                                  Assert.Equal("5555 2000", c.PhBox.Text)
                                                  Till.Msg("OK")
                                                  ' A double-click on the phone box is raised by
                                                  ' calling the protected OnMouseDoubleClick through
                                                  ' reflection, with a click count of 2.
                                                  GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c.PhBox, {New MouseEventArgs(MouseButtons.Left, 2, 2, 2, 0)})
                                                  c.exitbut.PerformClick()
                                              End Sub)
                     f.CustListBut.PerformClick()
                     Assert.Equal(1, Till.Messages.Count)
                     Assert.Contains("modem on port COM9", Till.Messages(0))
                 End Sub, Sub()
                              loadone("pinSetup1.fil", 0, 1, 26, pinsetupln)
                              pinSetup0.PhComPort0 = "COM9"
                              saveone("pinSetup1.fil", 0, 1, 26, pinsetupln)
                          End Sub)
    End Sub

End Class
