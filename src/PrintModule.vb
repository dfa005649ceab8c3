Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO.Ports

''' <summary>
''' Print helpers for the print-outs, and the till's small outside jobs: help pages, the serial
''' check, and the serial devices (modem, cash drawer, pole display).
''' The print helpers draw on the page of a PrintPageEventArgs passed as Object, in 1/100 inch,
''' with the print state of PointModule (PFontName ... PDrawWidth) and the offsets alinex/aliney.
''' </summary>
Public Module PrintModule

#Region " Print helpers "
    ' The Graphics of the page; PageUnit Display is 1/100 inch on a printer.
    Private Function PrnGraphics(ByVal e As Object) As Graphics
        Dim g As Graphics
        If TypeOf e Is Graphics Then
            g = CType(e, Graphics)
        ElseIf TypeOf e Is PrintPageEventArgs Then
            g = CType(e, PrintPageEventArgs).Graphics
        Else
            g = e.Graphics
        End If
        If g.PageUnit <> GraphicsUnit.Display Then g.PageUnit = GraphicsUnit.Display
        Return g
    End Function

    ''' <summary>
    ''' Mono's printing (libgdiplus) draws and measures text in points (1/72 inch) whatever the
    ''' PageUnit, with fonts sized for the screen's dpi (a third too big at 96 dpi), while lines and
    ''' boxes keep to the PageUnit; there text positions, sizes and widths are converted.
    ''' </summary>
    Private ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
    Private monoScaleCache As Single = 0

    Private Function MonoFontScale() As Single
        If monoScaleCache = 0 Then
            monoScaleCache = 0.75F
            Try
                Using bm As New Bitmap(1, 1), gg As Graphics = Graphics.FromImage(bm)
                    If gg.DpiX > 0 Then monoScaleCache = 72.0F / gg.DpiX
                End Using
            Catch
            End Try
        End If
        Return monoScaleCache
    End Function

    Private Function TextInPoints(ByVal e As Object) As Boolean
        Return OnMono AndAlso TypeOf e Is PrintPageEventArgs
    End Function

    Private Function PrnFont(ByVal e As Object) As Font
        Dim st As FontStyle = FontStyle.Regular
        If PFontBold Then st = st Or FontStyle.Bold
        If PFontItalic Then st = st Or FontStyle.Italic
        If PFontUnderline Then st = st Or FontStyle.Underline
        Dim name As String = Trim(PFontName)
        If name = "" Then name = "Arial"
        Dim size As Single = PFontSize
        If size <= 0 Then size = 10
        If TextInPoints(e) Then size = size * MonoFontScale()
        Return New Font(name, size, st, GraphicsUnit.Point)
    End Function

    ' Typographic layout (no padding) so a right-aligned text ends exactly at its x.
    Private Function PrnFormat() As StringFormat
        Dim f As StringFormat = CType(StringFormat.GenericTypographic.Clone(), StringFormat)
        f.FormatFlags = f.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces Or StringFormatFlags.NoWrap
        Return f
    End Function

    ''' <summary>
    ''' The lowest y (page units, before aliney) that still lies on the page. Mono's print Graphics
    ''' has no clip bounds, so the page size stands in there.
    ''' </summary>
    Public Function PrnPageBottom(ByVal e As Object) As Single
        Dim g As Graphics = PrnGraphics(e)
        Dim clip As RectangleF = g.VisibleClipBounds
        If clip.Height > 0 Then Return clip.Bottom
        If TypeOf e Is PrintPageEventArgs Then
            Dim pe As PrintPageEventArgs = CType(e, PrintPageEventArgs)
            Dim h As Single = pe.PageSettings.PrintableArea.Height
            If h <= 0 Then h = pe.PageBounds.Height - 25
            Return h
        End If
        Return 1100
    End Function

    Private Function PrnPen() As Pen
        Dim w As Single = PDrawWidth
        If w <= 0 Then w = 0.25
        Return New Pen(PForeColor, w)
    End Function

    ''' <summary>
    ''' Draws text with its top at y; leftAligned False makes the text end at x (right-aligned).
    ''' </summary>
    Public Sub PrintText(ByVal e As Object, ByVal text As String, ByVal x As Single, ByVal y As Single, Optional ByVal leftAligned As Boolean = True)
        If text Is Nothing Then Exit Sub
        text = Replace(text, Chr(0), "")
        If text = "" Then Exit Sub
        Dim g As Graphics = PrnGraphics(e)
        Using f As Font = PrnFont(e), b As New SolidBrush(PForeColor), sf As StringFormat = PrnFormat()
            If Not leftAligned Then x = x - PrnMeasure(e, g, text, f, sf)
            x = x + alinex : y = y + aliney
            If TextInPoints(e) Then x = x * 0.72F : y = y * 0.72F
            g.DrawString(text, f, b, x, y, sf)
        End Using
    End Sub

    Public Sub PrintLine(ByVal e As Object, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        Dim g As Graphics = PrnGraphics(e)
        Using p As Pen = PrnPen()
            g.DrawLine(p, x1 + alinex, y1 + aliney, x2 + alinex, y2 + aliney)
        End Using
    End Sub

    ''' <summary>
    ''' A box filled with PFillColor when fillStyle is 0 (otherwise outline only), outlined with
    ''' PForeColor / PDrawWidth; radius rounds the corners (0 = square).
    ''' </summary>
    Public Sub PrintRectangle(ByVal e As Object, ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal fillStyle As Integer, ByVal radius As Integer)
        Dim g As Graphics = PrnGraphics(e)
        x = x + alinex : y = y + aliney
        Dim r As Single = Math.Min(radius, Math.Min(width, height) / 2)
        Using path As New GraphicsPath()
            If r > 0 Then
                Dim dia As Single = r * 2
                path.AddArc(x, y, dia, dia, 180, 90)
                path.AddArc(x + width - dia, y, dia, dia, 270, 90)
                path.AddArc(x + width - dia, y + height - dia, dia, dia, 0, 90)
                path.AddArc(x, y + height - dia, dia, dia, 90, 90)
                path.CloseFigure()
            Else
                path.AddRectangle(New RectangleF(x, y, width, height))
            End If
            If fillStyle = 0 Then
                Using b As New SolidBrush(PFillColor)
                    g.FillPath(b, path)
                End Using
            End If
            Using p As Pen = PrnPen()
                g.DrawPath(p, path)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Width of text in the current print font, in page units (1/100 inch).
    ''' </summary>
    Public Function TextWidth(ByVal e As Object, ByVal text As String) As Single
        If text Is Nothing OrElse text = "" Then Return 0
        Dim g As Graphics = PrnGraphics(e)
        Using f As Font = PrnFont(e), sf As StringFormat = PrnFormat()
            Return PrnMeasure(e, g, text, f, sf)
        End Using
    End Function

    Private Function PrnMeasure(ByVal e As Object, ByVal g As Graphics, ByVal text As String, ByVal f As Font, ByVal sf As StringFormat) As Single
        Dim w As Single = g.MeasureString(text, f, New PointF(0, 0), sf).Width
        If TextInPoints(e) Then w = w / 0.72F
        Return w
    End Function

    ''' <summary>
    ''' Word-wraps text into width from (x, y), at most maxLines lines lineHeight apart, keeping the
    ''' text's own line breaks. y comes back one lineHeight below the top of the last printed line.
    ''' indent (the last argument) indents the wrapped continuation lines; 0 = none. Printing stops
    ''' at the bottom of the page.
    ''' </summary>
    Public Sub TextLongprint(ByVal e As Object, ByVal text As String, ByVal width As Single, ByVal x As Single, ByRef y As Integer, ByVal maxLines As Integer, ByVal lineHeight As Single, ByVal indent As Integer)
        Dim lines As List(Of String) = WrapText(e, text, width, indent)
        Dim bottom As Single = PrnPageBottom(e) - aliney
        Dim n As Integer = 0
        Dim cont As Boolean
        For Each l As String In lines
            If n >= maxLines Then Exit For
            If n > 0 AndAlso y + lineHeight > bottom Then Exit For
            cont = l.StartsWith(Chr(1))
            If cont Then l = l.Substring(1)
            PrintText(e, l, x + If(cont, indent, 0), y)
            y = CInt(y + lineHeight)
            n = n + 1
        Next
    End Sub

    ''' <summary>
    ''' Splits text into lines no wider than width in the current print font; a line that
    ''' continues a wrapped paragraph starts with Chr(1) and gets indent less room.
    ''' </summary>
    Public Function WrapText(ByVal e As Object, ByVal text As String, ByVal width As Single, Optional ByVal indent As Integer = 0) As List(Of String)
        Dim result As New List(Of String)
        If text Is Nothing Then Return result
        text = Replace(Replace(Replace(text, Chr(0), ""), vbCrLf, vbLf), vbCr, vbLf)
        text = text.TrimEnd()
        If text = "" Then Return result
        For Each para As String In text.Split(Chr(10))
            para = para.TrimEnd()
            Dim first As Boolean = True
            Dim room As Single = width
            Dim cur As String = ""
            If para = "" Then result.Add("") : Continue For
            For Each word As String In para.Split(" "c)
                Dim trial As String = If(cur = "", word, cur & " " & word)
                If TextWidth(e, trial) <= room Then
                    cur = trial
                Else
                    If cur <> "" Then
                        result.Add(If(first, "", Chr(1)) & cur)
                        first = False : room = width - indent
                    End If
                    cur = word
                    ' A word wider than the line is cut where it fills the line.
                    While cur.Length > 1 AndAlso TextWidth(e, cur) > room
                        Dim k As Integer = cur.Length - 1
                        While k > 1 AndAlso TextWidth(e, cur.Substring(0, k)) > room
                            k = k - 1
                        End While
                        result.Add(If(first, "", Chr(1)) & cur.Substring(0, k))
                        first = False : room = width - indent
                        cur = cur.Substring(k)
                    End While
                End If
            Next
            result.Add(If(first, "", Chr(1)) & cur)
        Next
        Return result
    End Function

    ''' <summary>
    ''' The printer dialog for doc: the user picks the printer (and copies); the paper is set to
    ''' paper when that printer has it, landscape sets the orientation, copies is the dialog's
    ''' starting number of copies (showDialog False: only the paper and orientation are set).
    ''' Returns the copies chosen, 0 on cancel.
    ''' </summary>
    Public Function PrinterSetup(ByVal doc As System.Drawing.Printing.PrintDocument, ByVal showDialog As Boolean, ByVal landscape As Boolean, ByVal paper As System.Drawing.Printing.PaperKind, ByVal copies As Integer) As Integer
        Try
            If copies > 0 Then doc.PrinterSettings.Copies = CShort(copies)
            If showDialog Then
                Using dlg As New PrintDialog()
                    dlg.Document = doc
                    dlg.UseEXDialog = True
                    dlg.AllowSomePages = False
                    dlg.AllowSelection = False
                    If dlg.ShowDialog() <> DialogResult.OK Then Return 0
                End Using
            End If
            For Each ps As PaperSize In doc.PrinterSettings.PaperSizes
                If ps.Kind = paper Then
                    doc.DefaultPageSettings.PaperSize = ps
                    Exit For
                End If
            Next
            doc.DefaultPageSettings.Landscape = landscape
            Return doc.PrinterSettings.Copies
        Catch ex As Exception
            MsgBox("The printer could not be set up." & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Printer")
            Return 0
        End Try
    End Function

    ' Shared bits of the invoice print-outs (listForm.printtype, setupform.PrintPosType).

    ''' <summary>Trim without the nulls of an unwritten record.</summary>
    Public Function PrnClean(ByVal s As String) As String
        If s Is Nothing Then Return ""
        Return Trim(Replace(s, Chr(0), ""))
    End Function

    ''' <summary>An amount with the currency symbol, e.g. "$12.50" (no symbol when the culture has none).</summary>
    Public Function PrnMoney(ByVal v As Double) As String
        Dim sym As String = CY
        If sym Is Nothing OrElse sym = ChrW(164) Then sym = ""
        If v < 0 Then Return "-" & sym & Format(-v, "0.00")
        Return sym & Format(v, "0.00")
    End Function

    ''' <summary>True when an invoice line holds something to print.</summary>
    Public Function PrnLineUsed(ByVal l As posLineType) As Boolean
        Return PrnClean(l.partnum0) <> "" OrElse PrnClean(l.partname0) <> "" OrElse Val(PrnClean(l.Qty0)) <> 0 OrElse Val(PrnClean(l.Sell0)) <> 0
    End Function

    ''' <summary>The invoice's date as dd/mm/yyyy, from IvTopRec0.</summary>
    Public Function PrnInvDate() As String
        Dim d As String = PrnClean(IvTopRec0.day0), m As String = PrnClean(IvTopRec0.month0), yy As String = PrnClean(IvTopRec0.year0)
        If d = "" And m = "" And yy = "" Then Return Format(Now, "dd/MM/yyyy")
        Return Format(Val(d), "00") & "/" & Format(Val(m), "00") & "/" & yy
    End Function

    ''' <summary>The invoice's title from its status: layby, part paid or tax invoice.</summary>
    Public Function PrnInvTitle() As String
        Select Case PrnClean(IvTopRec0.Stat0)
            Case "L" : Return "LAYBY"
            Case "N" : Return "TAX INVOICE - PART PAID"
            Case Else : Return "TAX INVOICE"
        End Select
    End Function

    ''' <summary>
    ''' Sends a print document copys times (at least once), each copy its own job. A failure
    ''' (no printer, printer gone) gives a message and no crash.
    ''' </summary>
    Public Sub PrnSend(ByVal doc As PrintDocument, ByVal what As String)
        Dim n As Integer = copys
        If n < 1 Then n = 1
        Try
            For c As Integer = 1 To n
                doc.DocumentName = what & " " & PrnClean(IvTopRec0.invoiceNo0)
                doc.Print()
            Next
        Catch ex As Exception
            MsgBox(what & " could not be printed." & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Print")
        End Try
    End Sub
#End Region

#Region " Help, serial check "
    ''' <summary>
    ''' Opens a help page (shipped next to Point.exe) with the system's default program.
    ''' </summary>
    Public Sub loadhelp(ByVal page As String)
        Dim path As String = ""
        Try
            path = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(GetType(PrintModule).Assembly.Location), page)
            If Not System.IO.File.Exists(path) Then
                MsgBox("The help page " & page & " was not found." & vbCr & path, MsgBoxStyle.Exclamation, "Help")
                Exit Sub
            End If
            ' Mono on Linux does not hand documents to the desktop's opener itself: xdg-open does.
            Dim opener As String = ""
            If Environment.OSVersion.Platform = PlatformID.Unix Then opener = FindProgram("xdg-open")
            Dim psi As ProcessStartInfo
            If opener <> "" Then
                psi = New ProcessStartInfo(opener, """" & path & """")
                psi.UseShellExecute = False
            Else
                psi = New ProcessStartInfo(path)
                psi.UseShellExecute = True
            End If
            Process.Start(psi)
        Catch ex As Exception
            MsgBox("The help page " & page & " could not be opened." & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Help")
        End Try
    End Sub

    ' The full path of a program on the PATH, "" when there is none.
    Private Function FindProgram(ByVal name As String) As String
        For Each dir As String In If(Environment.GetEnvironmentVariable("PATH"), "").Split(System.IO.Path.PathSeparator)
            If dir <> "" AndAlso System.IO.File.Exists(System.IO.Path.Combine(dir, name)) Then Return System.IO.Path.Combine(dir, name)
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The serial check at start-up (code = first 3 characters of the serial, program = 4). No key
    ''' scheme exists, so no serial passes: d is 0 (not registered) and the till's title says Trial.
    ''' </summary>
    Public Sub PUP(ByVal code As String, ByRef d As Integer, ByVal program As Integer)
        d = 0
        If Not pointForm.Text.EndsWith(" - Trial") Then pointForm.Text = pointForm.Text & " - Trial"
    End Sub
#End Region

#Region " Serial devices "
    ''' <summary>
    ''' Writes data to the serial port portName (opened, written, closed). Returns False, after a
    ''' message naming the device, when the port cannot be opened or written.
    ''' </summary>
    Public Function SendToComPort(ByVal portName As String, ByVal baud As Integer, ByVal data() As Byte, ByVal device As String) As Boolean
        portName = PrnClean(portName)
        If portName = "" Then
            MsgBox("No serial port is set for the " & device & "." & vbCr & "Set it in the Setups.", MsgBoxStyle.Exclamation, device)
            Return False
        End If
        If baud <= 0 Then baud = 9600
        Dim sp As SerialPort = Nothing
        Try
            sp = New SerialPort(portName, baud, Parity.None, 8, StopBits.One)
            sp.WriteTimeout = 2000
            sp.Open()
            sp.Write(data, 0, data.Length)
            Return True
        Catch ex As Exception
            MsgBox("The " & device & " on port " & portName & " could not be used." & vbCr & ex.Message, MsgBoxStyle.Exclamation, device)
            Return False
        Finally
            If sp IsNot Nothing Then
                Try
                    If sp.IsOpen Then sp.Close()
                    sp.Dispose()
                Catch
                End Try
            End If
        End Try
    End Function

    ''' <summary>Text as single bytes (Latin-1), for the devices.</summary>
    Public Function DeviceBytes(ByVal text As String) As Byte()
        Return System.Text.Encoding.GetEncoding(28591).GetBytes(text)
    End Function

    ''' <summary>
    ''' Dials number on the modem at port (baud from the setup, 9600 when blank). Only the digits
    ''' and the dial characters , * # are sent. Once the user has lifted the handset the modem hangs
    ''' up (ATH) and the port is closed.
    ''' </summary>
    Public Sub DialComPort(ByVal port As String, ByVal baud As String, ByVal number As String)
        Dim digits As String = ""
        For Each c As Char In If(number, "")
            If Char.IsDigit(c) OrElse c = ","c OrElse c = "*"c OrElse c = "#"c Then digits = digits & c
        Next
        If digits = "" Then
            MsgBox("There is no phone number to dial.", MsgBoxStyle.Exclamation, "Dial")
            Exit Sub
        End If
        port = PrnClean(port)
        If port = "" Then
            MsgBox("No modem port is set for dialling." & vbCr & "Set it in the Setups.", MsgBoxStyle.Exclamation, "Dial")
            Exit Sub
        End If
        Dim rate As Integer = CInt(Val(PrnClean(baud)))
        If rate <= 0 Then rate = 9600
        Dim sp As SerialPort = Nothing
        Try
            sp = New SerialPort(port, rate, Parity.None, 8, StopBits.One)
            sp.WriteTimeout = 2000
            sp.DtrEnable = True
            sp.RtsEnable = True
            sp.Open()
            sp.Write("ATDT" & digits & vbCr)
            MsgBox("Dialling " & digits & vbCr & "Lift the handset, then press OK.", MsgBoxStyle.Information, "Dial")
            sp.Write("ATH" & vbCr)
        Catch ex As Exception
            MsgBox("The modem on port " & port & " could not be used." & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Dial")
        Finally
            If sp IsNot Nothing Then
                Try
                    If sp.IsOpen Then sp.Close()
                    sp.Dispose()
                Catch
                End Try
            End If
        End Try
    End Sub
#End Region

End Module
