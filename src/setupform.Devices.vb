Imports System.Drawing.Printing

''' <summary>
''' setupform's devices: the cash drawer, the customer pole display and the docket printer, on
''' the ports and the print queue named in the till's setup (posCompSetup0).
''' </summary>
Partial Public Class setupform

    ''' <summary>
    ''' Opens the cash drawer: the drawer kick ESC p 0 25 250 on DrawComPort0 at 9600 baud. A port
    ''' that cannot be opened gives a message and the sale goes on.
    ''' </summary>
    Public Sub draw()
        Dim kick() As Byte = {27, Asc("p"), 0, 25, 250}
        SendToComPort(posCompSetup0.DrawComPort0, 9600, kick, "cash drawer")
    End Sub

    ''' <summary>
    ''' Shows two 20-character lines on the pole display at PoleComPort0 (9600 baud): form feed
    ''' clears it, then each line padded or cut to 20. flag True marks a message meant to stay
    ''' (the change at the end of a sale); the display keeps whatever it was sent last, so the
    ''' flag changes nothing that is sent.
    ''' </summary>
    Public Sub displaypole(ByVal line1 As String, ByVal line2 As String, ByVal flag As Boolean)
        Dim msg As String = Chr(12) & PoleLine(line1) & PoleLine(line2)
        SendToComPort(posCompSetup0.PoleComPort0, 9600, DeviceBytes(msg), "pole display")
    End Sub

    Private Function PoleLine(ByVal s As String) As String
        s = Replace(If(s, ""), Chr(0), "")
        s = Replace(Replace(s, vbCr, " "), vbLf, " ")
        If s.Length > 20 Then s = s.Substring(0, 20)
        Return s.PadRight(20)
    End Function

#Region " Docket "
    Private WithEvents dkDoc As PrintDocument
    Private dkLine As Integer       ' next ivlist0 line to print
    Private dkPage As Integer

    Private Const dkLeft As Single = 5
    Private Const dkRight As Single = 285    ' about 3 inches wide
    Private Const dkMid As Single = 145

    ''' <summary>
    ''' Prints the current invoice (IvTopRec0, ivlist0(1 to 80), HEAD0, taxL) as a docket on the
    ''' docket printer (queue DockPrinter0; the default printer when blank), copys times.
    ''' </summary>
    Public Sub PrintPosType()
        dkDoc = New PrintDocument()
        Dim q As String = PrnClean(posCompSetup0.DockPrinter0)
        If q <> "" Then
            Dim found As String = ""
            Try
                For Each pn As String In PrinterSettings.InstalledPrinters
                    If String.Compare(pn, q, True) = 0 Then found = pn : Exit For
                Next
                If found <> "" Then dkDoc.PrinterSettings.PrinterName = found
            Catch ex As Exception
                found = ""
                dkDoc = New PrintDocument()
            End Try
            If found = "" Then
                MsgBox("The docket printer " & q & " was not found." & vbCr & "The docket goes to the default printer.", MsgBoxStyle.Exclamation, "Print")
            End If
        End If
        dkDoc.OriginAtMargins = False
        PrnSend(dkDoc, "Docket")
    End Sub

    Private Sub dkDoc_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles dkDoc.BeginPrint
        dkLine = 1 : dkPage = 1
    End Sub

    Private Sub dkDoc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles dkDoc.PrintPage
        Dim saveX As Single = alinex, saveY As Single = aliney
        alinex = 0 : aliney = 0
        Try
            PFontName = "Arial" : PFontItalic = False : PFontUnderline = False
            PForeColor = Color.Black : PDrawWidth = 0.5
            e.Graphics.PageUnit = GraphicsUnit.Display
            Dim bottom As Single = PrnPageBottom(e) - 10
            Dim printed As Integer = 0     ' lines on this page; a page always takes at least one
            Dim y As Integer = 5
            Dim tx As String

            ' Heading lines, centred; the first is the business name.
            For n As Integer = 1 To 5
                tx = PrnClean(HEAD0(n).textdata0)
                If tx <> "" Then
                    PFontBold = (n = 1) : PFontSize = If(n = 1, 11, 8)
                    For Each l As String In WrapText(e, tx, dkRight - dkLeft)
                        l = l.TrimStart(Chr(1))
                        PrintText(e, l, dkMid - TextWidth(e, l) / 2, y)
                        y = y + If(n = 1, 18, 13)
                    Next
                End If
            Next
            y = y + 4
            PFontSize = 10 : PFontBold = True
            tx = PrnInvTitle()
            PrintText(e, tx, dkMid - TextWidth(e, tx) / 2, y)
            y = y + 18
            PFontSize = 8 : PFontBold = False
            PrintText(e, "Invoice: " & PrnClean(IvTopRec0.invoiceNo0), dkLeft, y)
            PrintText(e, PrnInvDate(), dkRight, y, False)
            y = y + 13
            If dkPage > 1 Then
                PrintText(e, "Page " & dkPage, dkLeft, y) : y = y + 13
            End If
            tx = PrnClean(IvTopRec0.name0)
            If tx <> "" Then PrintText(e, tx, dkLeft, y) : y = y + 13
            tx = PrnClean(IvTopRec0.order0)
            If tx <> "" Then PrintText(e, "Order: " & tx, dkLeft, y) : y = y + 13
            Dim staff As Integer = CInt(Val(PrnClean(IvTopRec0.Staff0)))
            If staff > 0 AndAlso staff <= UBound(User0) AndAlso PrnClean(User0(staff).username0) <> "" Then
                PrintText(e, "Served by: " & PrnClean(User0(staff).username0), dkLeft, y) : y = y + 13
            End If
            y = y + 3
            PrintLine(e, dkLeft, y, dkRight, y)
            y = y + 5

            ' Lines: qty, part number and value on one row, the description wrapped below.
            While dkLine <= 80
                Dim l As posLineType = ivlist0(dkLine)
                If PrnLineUsed(l) Then
                    PFontSize = 8
                    Dim desc As List(Of String) = WrapText(e, PrnClean(l.partname0), dkRight - dkLeft - 30)
                    If desc.Count > 3 Then desc.RemoveRange(3, desc.Count - 3)
                    Dim h As Integer = 13 * (1 + desc.Count) + 2
                    If y + h > bottom - 20 And printed > 0 Then
                        PrintText(e, "continued...", dkLeft, y)
                        dkPage = dkPage + 1
                        e.HasMorePages = True
                        Exit Sub
                    End If
                    Dim q As Double = Val(PrnClean(l.Qty0))
                    If PrnClean(l.Qty0) <> "" Then PrintText(e, Format(q, "0.##"), dkLeft, y)
                    PFontBold = True
                    PrintText(e, PrnClean(l.partnum0), dkLeft + 30, y)
                    PFontBold = False
                    Dim v As Double = Val(PrnClean(l.Sell0)) * q
                    If v <> 0 Or q <> 0 Then PrintText(e, Format(v, "0.00"), dkRight, y, False)
                    y = y + 13
                    For Each d As String In desc
                        PrintText(e, d.TrimStart(Chr(1)), dkLeft + 30, y)
                        y = y + 13
                    Next
                    y = y + 2
                    printed = printed + 1
                End If
                dkLine = dkLine + 1
            End While

            ' Totals (on a new page when they do not fit).
            If y + 110 > bottom And printed > 0 Then
                dkPage = dkPage + 1
                e.HasMorePages = True
                Exit Sub
            End If
            PrintLine(e, dkLeft, y, dkRight, y)
            y = y + 5
            Dim total As Double = Val(PrnClean(IvTopRec0.invTotal0))
            PFontSize = 11 : PFontBold = True
            PrintText(e, "TOTAL", dkLeft, y)
            PrintText(e, PrnMoney(total), dkRight, y, False)
            y = y + 20
            PFontSize = 8 : PFontBold = False
            PrintText(e, "Includes " & Trim(taxL), dkLeft, y)
            PrintText(e, PrnMoney(Val(PrnClean(IvTopRec0.invtaxtot0))), dkRight, y, False)
            y = y + 13
            tx = PrnClean(IvTopRec0.PaymentType0)
            If tx <> "" Then PrintText(e, "Paid by: " & tx, dkLeft, y) : y = y + 13
            If Val(PrnClean(IvTopRec0.cashout0)) <> 0 Then
                PrintText(e, "Cash out", dkLeft, y)
                PrintText(e, PrnMoney(Val(PrnClean(IvTopRec0.cashout0))), dkRight, y, False)
                y = y + 13
            End If
            Dim st As String = PrnClean(IvTopRec0.Stat0)
            If st = "L" Or st = "N" Then
                Dim paid As Double = Val(PrnClean(IvTopRec0.PartPaid0))
                PFontBold = True
                PrintText(e, "Amount paid", dkLeft, y)
                PrintText(e, PrnMoney(paid), dkRight, y, False)
                y = y + 13
                PrintText(e, "Balance owing", dkLeft, y)
                PrintText(e, PrnMoney(total - paid), dkRight, y, False)
                y = y + 13
                PFontBold = False
            End If
            y = y + 10
            tx = "Thank you"
            PrintText(e, tx, dkMid - TextWidth(e, tx) / 2, y)
            e.HasMorePages = False
        Catch ex As Exception
            e.HasMorePages = False
            MsgBox("The docket could not be printed." & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Print")
        Finally
            alinex = saveX : aliney = saveY
            PFontName = "Arial" : PFontSize = 10 : PFontBold = False : PDrawWidth = 1
        End Try
    End Sub
#End Region

End Class
