Imports System.Drawing.Printing

''' <summary>
''' The invoice print-out on the page printer (the default printer).
''' </summary>
Partial Public Class listForm

    ''' <summary>
    ''' Each printtype call puts a new PrintDocument here; assigning a WithEvents field moves the
    ''' Handles clauses below onto the new instance, so its BeginPrint and PrintPage events run the
    ''' page loop.
    ''' </summary>
    Private WithEvents pgDoc As PrintDocument
    Private pgLine As Integer       ' next ivlist0 line to print
    ''' <summary>
    ''' Page number shown in the heading and the continuation note; BeginPrint sets it to 1 and only
    ''' pgMore advances it.
    ''' </summary>
    Private pgPage As Integer

    ' Columns, in 1/100 inch: Qty / Part / Description / Each / Total (values end at the rules).
    Private Const pgQty As Single = 30
    Private Const pgPart As Single = 85
    Private Const pgDesc As Single = 215
    Private Const pgEach As Single = 660
    Private Const pgTotal As Single = 760
    Private Const pgDescWidth As Single = 360

    ''' <summary>
    ''' Prints the current invoice (IvTopRec0, ivlist0(1 to 80), HEAD0, taxL) as a page on the
    ''' default printer, copys times. n = 1 (the invoice) is the only kind there is.
    ''' </summary>
    Public Sub printtype(ByVal n As Integer)
        pgDoc = New PrintDocument()
        ' The setup's alignment (mm) moves everything on the page, as on custForm's print-outs.
        alinex = Val(posCompSetup0.LEFTaline0) * 3.935
        ' Millimetres times 3.935 give hundredths of an inch: a 10 mm setting moves the page by
        ' about 39 units.
        aliney = Val(posCompSetup0.TOPaline0) * 3.935
        ' A4 is chosen only if the printer lists it; otherwise the printer's own default paper
        ' stays.
        For Each ps As PaperSize In pgDoc.PrinterSettings.PaperSizes
            If ps.Kind = PaperKind.A4 Then pgDoc.DefaultPageSettings.PaperSize = ps : Exit For
        Next
        PrnSend(pgDoc, "Invoice")
    End Sub

    Private Sub pgDoc_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles pgDoc.BeginPrint
        ' Both counters are reset at the start of every print run, because PrintPage only moves
        ' them forward and keeps them between pages.
        pgLine = 1 : pgPage = 1
    End Sub

    Private Sub pgDoc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles pgDoc.PrintPage
        Try
            PFontName = "Arial" : PFontItalic = False : PFontUnderline = False
            PForeColor = Color.Black
            ' For printer graphics, Display units are 1/100 inch, the unit of the column constants
            ' and every position below.
            e.Graphics.PageUnit = GraphicsUnit.Display
            ' Lines and totals must end this far up the page: its bottom less the vertical
            ' alignment and a 30-unit margin.
            Dim bottom As Single = PrnPageBottom(e) - aliney - 30
            Dim printed As Integer = 0     ' lines on this page; a page always takes at least one
            Dim y As Integer = pgHeading(e)

            ' Lines
            While pgLine <= 80
                Dim l As posLineType = ivlist0(pgLine)
                ' Unused lines print nothing but still advance pgLine.
                If PrnLineUsed(l) Then
                    PFontSize = 9 : PFontBold = False
                    Dim desc As List(Of String) = WrapText(e, PrnClean(l.partname0), pgDescWidth)
                    If desc.Count = 0 Then desc.Add("")
                    ' Descriptions are cut to three wrapped lines, so one line is at most 15 * 3 +
                    ' 3 = 48 units tall.
                    If desc.Count > 3 Then desc.RemoveRange(3, desc.Count - 3)
                    Dim h As Integer = 15 * desc.Count + 3
                    ' Leaving before pgLine advances makes this line the first on the next page;
                    ' printed > 0 lets an oversized line go on an empty page instead of ending
                    ' every page unprinted.
                    If y + h > bottom - 20 And printed > 0 Then
                        pgMore(e, y)
                        Exit Sub
                    End If
                    Dim q As Double = Val(PrnClean(l.Qty0))
                    If PrnClean(l.Qty0) <> "" Then PrintText(e, Format(q, "0.##"), pgQty, y)
                    PrintText(e, PrnClean(l.partnum0), pgPart, y)
                    Dim v As Double = Val(PrnClean(l.Sell0)) * q
                    ' If Qty is blank or 0 then q, and so v, are 0 and no prices show; Qty 2 at
                    ' 4.50 prints Each 4.50 and Total 9.00.
                    If v <> 0 Or q <> 0 Then
                        PrintText(e, Format(Val(PrnClean(l.Sell0)), "0.00"), pgEach, y, False)
                        PrintText(e, Format(v, "0.00"), pgTotal, y, False)
                    End If
                    For Each d As String In desc
                        ' Leading Chr(1) characters are removed from each wrapped piece before it
                        ' is printed.
                        PrintText(e, d.TrimStart(Chr(1)), pgDesc, y)
                        y = y + 15
                    Next
                    y = y + 3
                    PDrawWidth = 0.25
                    ' The thin rule sits 2 units above the next line's top, inside the 3-unit gap
                    ' added after the description.
                    PrintLine(e, pgQty, y - 2, pgTotal, y - 2)
                    printed = printed + 1
                End If
                pgLine = pgLine + 1
            End While

            ' Totals
            If y + 120 > bottom And printed > 0 Then
                pgMore(e, y)
                Exit Sub
            End If
            PDrawWidth = 1
            PrintLine(e, pgQty, y, pgTotal, y)
            y = y + 10
            Dim tx As String = PrnClean(IvTopRec0.PaymentType0)
            PFontSize = 9 : PFontBold = False
            If tx <> "" Then PrintText(e, "Payment: " & tx, pgQty, y + 3)
            ' The total comes from invTotal0, not from adding up the printed lines.
            Dim total As Double = Val(PrnClean(IvTopRec0.invTotal0))
            PFontSize = 12 : PFontBold = True
            PrintText(e, "TOTAL", 560, y, False)
            PrintText(e, PrnMoney(total), pgTotal, y, False)
            y = y + 22
            PFontSize = 9 : PFontBold = False
            PrintText(e, "Includes " & Trim(taxL), 560, y, False)
            PrintText(e, PrnMoney(Val(PrnClean(IvTopRec0.invtaxtot0))), pgTotal, y, False)
            y = y + 16
            If Val(PrnClean(IvTopRec0.cashout0)) <> 0 Then
                PrintText(e, "Cash out", 560, y, False)
                PrintText(e, PrnMoney(Val(PrnClean(IvTopRec0.cashout0))), pgTotal, y, False)
                y = y + 16
            End If
            Dim st As String = PrnClean(IvTopRec0.Stat0)
            ' With status L or N, a total of 100.00 and 40.00 paid prints Balance owing 60.00.
            If st = "L" Or st = "N" Then
                Dim paid As Double = Val(PrnClean(IvTopRec0.PartPaid0))
                PFontBold = True
                PrintText(e, "Amount paid", 560, y, False)
                PrintText(e, PrnMoney(paid), pgTotal, y, False)
                y = y + 16
                PrintText(e, "Balance owing", 560, y, False)
                PrintText(e, PrnMoney(total - paid), pgTotal, y, False)
                y = y + 16
                PFontBold = False
            End If
            e.HasMorePages = False
        Catch ex As Exception
            ' An error ends the run instead of asking for further pages.
            e.HasMorePages = False
            MsgBox("The invoice could not be printed." & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Print")
        Finally
            ' Runs after Exit Sub and after errors too, leaving the shared print settings at Arial
            ' 10, not bold, pen width 1.
            PFontName = "Arial" : PFontSize = 10 : PFontBold = False : PDrawWidth = 1
        End Try
    End Sub

    ' Ends a page that has more to come.
    Private Sub pgMore(ByVal e As PrintPageEventArgs, ByVal y As Integer)
        PFontSize = 8 : PFontBold = False : PFontItalic = True
        ' Str puts a space before a positive number, so this reads "PAGE 2" with a single space.
        PrintText(e, "*** CONTINUED ON PAGE" & Str(pgPage + 1) & " ***", pgQty, y + 5)
        PFontItalic = False
        pgPage = pgPage + 1
        e.HasMorePages = True
    End Sub

    ' The heading box, the customer and invoice details and the column titles; returns the y of
    ' the first line.
    Private Function pgHeading(ByVal e As PrintPageEventArgs) As Integer
        Dim tx As String
        Dim heads As New List(Of String)
        ' Blank heading lines are dropped and the box shrinks with them: two filled lines give 40
        ' + 28 + 6 = 74 units.
        For n As Integer = 2 To 5
            tx = PrnClean(HEAD0(n).textdata0)
            If tx <> "" Then heads.Add(tx)
        Next
        Dim boxH As Integer = 40 + 14 * heads.Count + 6
        PDrawWidth = 0.5
        PFillColor = Color.LightGray
        PrintRectangle(e, 25, 10, 740, boxH, 0, 5)
        PFontName = "Times New Roman" : PFontSize = 16 : PFontBold = True
        tx = PrnClean(HEAD0(1).textdata0)
        ' 395 is the middle of the box, which runs from 25 to 765, so each heading line is
        ' centred.
        PrintText(e, tx, 395 - TextWidth(e, tx) / 2, 18)
        PFontName = "Arial" : PFontSize = 8 : PFontBold = False
        Dim y As Integer = 46
        For Each h As String In heads
            PrintText(e, h, 395 - TextWidth(e, h) / 2, y)
            y = y + 14
        Next
        PrintText(e, "Page" & Str(pgPage), 755, 14, False)

        ' Customer on the left, the invoice on the right.
        y = 10 + boxH + 15
        ' The invoice details on the right start at the same height as the customer details on the
        ' left.
        Dim top As Integer = y
        PFontSize = 9 : PFontBold = True
        PrintText(e, "Invoice To:", pgQty, y)
        PFontBold = False
        y = y + 16
        ' City and postcode are joined by two spaces and trimmed, so either one prints alone
        ' without stray spaces and both blank prints nothing.
        For Each tx In New String() {PrnClean(IvTopRec0.name0), PrnClean(IvTopRec0.add0), Trim(PrnClean(IvTopRec0.city0) & "  " & PrnClean(IvTopRec0.post0))}
            If tx <> "" Then PrintText(e, tx, pgQty + 10, y) : y = y + 15
        Next
        If PrnClean(IvTopRec0.ph0) <> "" Then PrintText(e, "Ph " & PrnClean(IvTopRec0.ph0), pgQty + 10, y) : y = y + 15
        Dim act As Integer = CInt(Val(PrnClean(IvTopRec0.Actnum0)))
        ' Account numbers of 1 or less are not printed.
        If act > 1 Then PrintText(e, "Account No: " & act, pgQty + 10, y) : y = y + 15

        Dim ry As Integer = top
        PFontSize = 14 : PFontBold = True
        tx = PrnInvTitle()
        PrintText(e, tx, pgTotal, ry, False)
        ry = ry + 24
        PFontSize = 9 : PFontBold = False
        ' Each label ends at 560 and its value starts at 570, leaving a 10-unit gap.
        PrintText(e, "Invoice No:", 560, ry, False) : PrintText(e, PrnClean(IvTopRec0.invoiceNo0), 570, ry) : ry = ry + 15
        PrintText(e, "Date:", 560, ry, False) : PrintText(e, PrnInvDate(), 570, ry) : ry = ry + 15
        If PrnClean(IvTopRec0.order0) <> "" Then
            PrintText(e, "Order No:", 560, ry, False) : PrintText(e, PrnClean(IvTopRec0.order0), 570, ry) : ry = ry + 15
        End If
        Dim staff As Integer = CInt(Val(PrnClean(IvTopRec0.Staff0)))
        ' Staff numbers of 0 or beyond User0's bounds, or with no user name, print no Served by
        ' line.
        If staff > 0 AndAlso staff <= UBound(User0) AndAlso PrnClean(User0(staff).username0) <> "" Then
            PrintText(e, "Served by:", 560, ry, False) : PrintText(e, PrnClean(User0(staff).username0), 570, ry) : ry = ry + 15
        End If

        ' The column titles start 15 units below whichever column ended lower.
        y = Math.Max(y, ry) + 15
        PFontSize = 9 : PFontBold = True : PFontItalic = True
        PrintText(e, "Qty", pgQty, y)
        PrintText(e, "Part", pgPart, y)
        PrintText(e, "Description", pgDesc, y)
        PrintText(e, "Each", pgEach, y, False)
        PrintText(e, "Total", pgTotal, y, False)
        PFontBold = False : PFontItalic = False
        y = y + 17
        PDrawWidth = 1.5
        PrintLine(e, pgQty, y, pgTotal, y)
        Return y + 6
    End Function

End Class
