Imports System.IO

''' <summary>
''' Reads and writes the record files. Every file is a random-access file of fixed-length
''' records, numbered from 1, kept in NetPath unless the routine says otherwise.
''' </summary>
Public Module rwmod

    ' A record of the day's takings file and one of the ledger.
    Public Structure takeType
        <VBFixedString(1)> Public kind0 As String
        <VBFixedString(3)> Public till0 As String
        <VBFixedString(10)> Public date0 As String
        <VBFixedString(8)> Public invoiceNo0 As String
        <VBFixedString(1)> Public Stat0 As String
        <VBFixedString(12)> Public total0 As String
        <VBFixedString(12)> Public cash0 As String
        <VBFixedString(12)> Public Cheque0 As String
        <VBFixedString(12)> Public eftpos0 As String
        <VBFixedString(12)> Public card10 As String
        <VBFixedString(12)> Public card20 As String
        <VBFixedString(12)> Public card30 As String
        <VBFixedString(12)> Public card40 As String
        <VBFixedString(12)> Public card50 As String
        <VBFixedString(12)> Public cashout0 As String
    End Structure
    Public Const takeln As Integer = 156

    Public Structure ledgerType
        <VBFixedString(10)> Public date0 As String
        <VBFixedString(8)> Public invoiceNo0 As String
        <VBFixedString(3)> Public category0 As String
        <VBFixedString(2)> Public bank0 As String
        <VBFixedString(12)> Public amount0 As String
        <VBFixedString(30)> Public description0 As String
        <VBFixedString(3)> Public till0 As String
    End Structure
    Public Const ledgerln As Integer = 68

    Public Structure invNoType
        <VBFixedString(10)> Public nextNo0 As String
    End Structure

    ''' <summary>
    ''' Reads record recNum of NetPath and fileName into the global that recType names; endi comes
    ''' back as the number of records in the file. A record past the end comes back blank.
    ''' Types: 0 count only, 1 partrec0, 4 User0(recNum), 6 AllSetup0, 7 ivCompSetup0,
    ''' 8 IvTopRec0, 9 IvBot10, 10 custrec0, 11 memo0, 12 notes0, 13 IvBot20, 17 posCompSetup0,
    ''' 23 linkpartrec0, 25 hotkey0(recNum), 26 pinSetup0, 27 posBot0, 28 PosTop0.
    ''' </summary>
    Public Sub loadone(ByVal fileName As String, ByRef endi As Integer, ByVal recNum As Integer, ByVal recType As Integer, ByVal recLen As Integer)
        loadrec(NetPath & fileName, endi, recNum, recType, recLen)
    End Sub

    ''' <summary>
    ''' As loadone, from the working folder; type 2 is Utilfile0.
    ''' </summary>
    Public Sub loadNoPath(ByVal fileName As String, ByVal endi As Integer, ByVal recNum As Integer, ByVal recType As Integer, ByVal recLen As Integer)
        loadrec(fileName, endi, recNum, recType, recLen)
    End Sub

    ''' <summary>
    ''' Writes the global that recType names to record recNum of NetPath and fileName.
    ''' </summary>
    Public Sub saveone(ByVal fileName As String, ByVal endi As Integer, ByVal recNum As Integer, ByVal recType As Integer, ByVal recLen As Integer)
        Dim fn As Integer = FreeFile()
        FileOpen(fn, NetPath & fileName, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, recLen)
        Select Case recType
            Case 1 : FilePut(fn, padrec(partrec0), recNum)
            Case 2 : FilePut(fn, padrec(Utilfile0), recNum)
            Case 3 : FilePut(fn, padrec(HEAD0(recNum)), recNum)
            Case 4 : FilePut(fn, padrec(User0(recNum)), recNum)
            Case 5 : FilePut(fn, padrec(catnames0(recNum)), recNum)
            Case 6 : FilePut(fn, padrec(AllSetup0), recNum)
            Case 7 : FilePut(fn, padrec(ivCompSetup0), recNum)
            Case 8 : FilePut(fn, padrec(IvTopRec0), recNum)
            Case 9 : FilePut(fn, padrec(IvBot10), recNum)
            Case 10 : FilePut(fn, padrec(custrec0), recNum)
            Case 11 : FilePut(fn, padrec(memo0), recNum)
            Case 12 : FilePut(fn, padrec(notes0), recNum)
            Case 13 : FilePut(fn, padrec(IvBot20), recNum)
            Case 17 : FilePut(fn, padrec(posCompSetup0), recNum)
            Case 23 : FilePut(fn, padrec(linkpartrec0), recNum)
            Case 25 : FilePut(fn, padrec(hotkey0(recNum)), recNum)
            Case 26 : FilePut(fn, padrec(pinSetup0), recNum)
            Case 27 : FilePut(fn, padrec(posBot0), recNum)
            Case 28 : FilePut(fn, padrec(PosTop0), recNum)
        End Select
        FileClose(fn)
    End Sub

    Private Sub loadrec(ByVal path As String, ByRef endi As Integer, ByVal recNum As Integer, ByVal recType As Integer, ByVal recLen As Integer)
        Dim fn As Integer
        endi = reccount(path, recLen)
        If recType = 0 Then Exit Sub
        If recNum < 1 Or recNum > endi Then
            Select Case recType
                Case 1 : partrec0 = blankrec(partrec0)
                Case 2 : Utilfile0 = blankrec(Utilfile0)
                Case 3 : HEAD0(recNum) = blankrec(HEAD0(recNum))
                Case 4 : User0(recNum) = blankrec(User0(recNum))
                Case 5 : catnames0(recNum) = blankrec(catnames0(recNum))
                Case 6 : AllSetup0 = blankrec(AllSetup0)
                Case 7 : ivCompSetup0 = blankrec(ivCompSetup0)
                Case 8 : cleanInvTop(IvTopRec0)
                Case 9 : IvBot10 = blankrec(IvBot10)
                Case 10 : custrec0 = blankrec(custrec0)
                Case 11 : memo0 = blankrec(memo0)
                Case 12 : notes0 = blankrec(notes0)
                Case 13 : IvBot20 = blankrec(IvBot20)
                Case 17 : posCompSetup0 = blankrec(posCompSetup0)
                Case 23 : linkpartrec0 = blankrec(linkpartrec0)
                Case 25 : hotkey0(recNum) = blankrec(hotkey0(recNum))
                Case 26 : pinSetup0 = blankrec(pinSetup0)
                Case 27 : posBot0 = blankrec(posBot0)
                Case 28 : cleanpostop()
            End Select
            Exit Sub
        End If
        fn = FreeFile()
        FileOpen(fn, path, OpenMode.Random, OpenAccess.Read, OpenShare.Shared, recLen)
        Select Case recType
            Case 1 : FileGet(fn, partrec0, recNum)
            Case 2 : FileGet(fn, Utilfile0, recNum)
            Case 3 : FileGet(fn, HEAD0(recNum), recNum)
            Case 4 : FileGet(fn, User0(recNum), recNum)
            Case 5 : FileGet(fn, catnames0(recNum), recNum)
            Case 6 : FileGet(fn, AllSetup0, recNum)
            Case 7 : FileGet(fn, ivCompSetup0, recNum)
            Case 8 : FileGet(fn, IvTopRec0, recNum)
            Case 9 : FileGet(fn, IvBot10, recNum)
            Case 10 : FileGet(fn, custrec0, recNum)
            Case 11 : FileGet(fn, memo0, recNum)
            Case 12 : FileGet(fn, notes0, recNum)
            Case 13 : FileGet(fn, IvBot20, recNum)
            Case 17 : FileGet(fn, posCompSetup0, recNum)
            Case 23 : FileGet(fn, linkpartrec0, recNum)
            Case 25 : FileGet(fn, hotkey0(recNum), recNum)
            Case 26 : FileGet(fn, pinSetup0, recNum)
            Case 27 : FileGet(fn, posBot0, recNum)
            Case 28 : FileGet(fn, PosTop0, recNum)
        End Select
        FileClose(fn)
    End Sub

    ''' <summary>
    ''' The number of records in a file (the last may be short); 0 when it does not exist.
    ''' </summary>
    Private Function reccount(ByVal path As String, ByVal recLen As Integer) As Integer
        If Not File.Exists(path) Then Return 0
        Return CInt((FileLen(path) + recLen - 1) \ recLen)
    End Function

    ''' <summary>
    ''' A blank record of the same layout: every text field spaces and its line arrays dimensioned.
    ''' </summary>
    Public Function blankrec(Of T)(ByVal rec As T) As T
        Return padrec(CType(Activator.CreateInstance(GetType(T)), T))
    End Function

    ''' <summary>
    ''' A copy of rec with every text field padded with spaces or cut to its fixed width, so that an
    ''' empty field is written as spaces and reads back blank.
    ''' </summary>
    Private Function padrec(Of T)(ByVal rec As T) As T
        Dim o As ValueType = CObj(rec)
        For Each f As Reflection.FieldInfo In GetType(T).GetFields()
            If f.FieldType Is GetType(String) Then
                Dim w As Integer = CType(f.GetCustomAttributes(GetType(VBFixedStringAttribute), False)(0), VBFixedStringAttribute).Length
                f.SetValue(o, Mid(f.GetValue(o) & Space(w), 1, w))
            ElseIf f.FieldType Is GetType(posLineType()) Then
                Dim old() As posLineType = f.GetValue(o)
                Dim lines(CType(f.GetCustomAttributes(GetType(VBFixedArrayAttribute), False)(0), VBFixedArrayAttribute).Bounds(0)) As posLineType
                For n As Integer = 0 To UBound(lines)
                    If old IsNot Nothing AndAlso n <= UBound(old) Then lines(n) = old(n)
                    lines(n) = padrec(lines(n))
                Next
                f.SetValue(o, lines)
            End If
        Next
        Return CType(CObj(o), T)
    End Function

    ''' <summary>
    ''' Appends rec to a record file and returns its record number.
    ''' </summary>
    Private Function appendrec(Of T)(ByVal fileName As String, ByVal rec As T, ByVal recLen As Integer) As Integer
        Dim recNum As Integer = reccount(NetPath & fileName, recLen) + 1
        Dim fn As Integer = FreeFile()
        Dim v As ValueType = CObj(padrec(rec))
        FileOpen(fn, NetPath & fileName, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, recLen)
        FilePut(fn, v, recNum)
        FileClose(fn)
        Return recNum
    End Function

    ''' <summary>
    ''' NetPath is the company's data folder ending with a backslash; a blank path is the working
    ''' folder.
    ''' </summary>
    Public Sub LoadNetPath(ByVal path As String)
        NetPath = Trim(path)
        If NetPath <> "" And Right(NetPath, 1) <> "\" Then NetPath = NetPath & "\"
    End Sub

    ''' <summary>
    ''' Loads a whole file into its array: type 2 the payment category names catnames0(1 to
    ''' count), type 4 the staff User0(1 to 50). A count of 0 takes what the array holds.
    ''' </summary>
    Public Sub LOADFile(ByVal fileName As String, ByVal count As Integer, ByVal recType As Integer, ByVal recLen As Integer)
        Dim n As Integer
        If recType = 2 Then
            For n = 1 To IIf(count = 0, UBound(catnames0), count)
                loadone(fileName, 0, n, 5, recLen)
            Next
        End If
        If recType = 4 Then
            For n = 1 To IIf(count = 0, UBound(User0), count)
                loadone(fileName, 0, n, 4, recLen)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Loads every customer into custaray0(1 to count), record number = index, with room for one
    ''' more; custtemparay0 is sized to match.
    ''' </summary>
    Public Sub Loadcust(ByVal fileName As String, ByRef count As Integer, ByVal recLen As Integer)
        Dim fn As Integer
        count = reccount(NetPath & fileName, recLen)
        ReDim custaray0(count + 1)
        ReDim custtemparay0(count + 1)
        If count = 0 Then Exit Sub
        fn = FreeFile()
        FileOpen(fn, NetPath & fileName, OpenMode.Random, OpenAccess.Read, OpenShare.Shared, recLen)
        For n As Integer = 1 To count
            FileGet(fn, custaray0(n), n)
        Next
        FileClose(fn)
    End Sub

    ''' <summary>
    ''' Appends a blank customer numbered after the last one; ok comes back 0 when the file
    ''' already holds 20000 records. The new record is left in custrec0.
    ''' </summary>
    Public Sub Savenewcust(ByVal fileName As String, ByRef ok As Integer, ByRef recNum As Integer, ByVal recLen As Integer)
        recNum = reccount(NetPath & fileName, recLen) + 1
        If recNum > 20000 Then
            ok = 0
            Exit Sub
        End If
        custrec0 = blankrec(custrec0)
        custrec0.custnum0 = Format(recNum, "00000")
        custrec0.rate0 = "R"
        custrec0.term0 = "0"
        custrec0.md0 = "D"
        custrec0.pointYN0 = "0"
        custrec0.pointBAL0 = "0"
        custrec0.ActType0 = "0"
        custrec0.locktag0 = "0"
        custrec0.add2Tag0 = "0"
        saveone(fileName, 0, recNum, 10, recLen)
        ok = recNum
    End Sub

    ''' <summary>
    ''' Loads the 160 hot keys and the four menu buttons into hotkey0(1 to 164).
    ''' </summary>
    Public Sub loadhotkeys(ByVal fileName As String, ByVal first As Integer, ByVal recLen As Integer)
        For n As Integer = 1 To 164
            loadone(fileName, 0, n, 25, recLen)
        Next
    End Sub

    ''' <summary>
    ''' Loads every record of a stock file into part0(1 to count), record number = index.
    ''' </summary>
    Public Sub LOADpartFile(ByVal fileName As String, ByRef count As Integer, ByVal recLen As Integer)
        Dim fn As Integer
        count = reccount(NetPath & fileName, recLen)
        ReDim part0(count + 1)
        If count = 0 Then Exit Sub
        fn = FreeFile()
        FileOpen(fn, NetPath & fileName, OpenMode.Random, OpenAccess.Read, OpenShare.Shared, recLen)
        For n As Integer = 1 To count
            FileGet(fn, part0(n), n)
        Next
        FileClose(fn)
    End Sub

    ''' <summary>
    ''' The company's heading lines for the print-outs, HEAD0(1 to 5) from Heading.fil.
    ''' </summary>
    Public Sub LOADHEAD()
        For n As Integer = 1 To 5
            loadone("Heading.fil", 0, n, 3, headln)
        Next
    End Sub

    Public Sub cleanposbot(ByRef line As posLineType)
        line.recordNum0 = Space(5)
        line.linkQty0 = Space(6)
        line.FileName0 = Space(8)
        line.Qty0 = Space(6)
        line.partnum0 = Space(15)
        line.partname0 = Space(45)
        line.Points0 = Space(1)
        line.cost0 = Space(10)
        line.tax0 = Space(4)
        line.Sell0 = Space(10)
        line.Retail0 = Space(10)
        line.Bulk0 = Space(10)
        line.Trade0 = Space(10)
        line.Wholesale0 = Space(10)
        line.TaxBeforMarkup0 = Space(1)
    End Sub

    ''' <summary>
    ''' An empty sale: cash sale on account 1 at the retail rate.
    ''' </summary>
    Public Sub cleanpostop()
        PosTop0 = blankrec(PosTop0)
        PosTop0.invoiceNo0 = Space(8)
        PosTop0.loadedInv0 = "0"
        PosTop0.Stat0 = " "
        PosTop0.actnum0 = "    1"
        PosTop0.Name0 = "Cash Sale".PadRight(40)
        PosTop0.add0 = Space(40)
        PosTop0.city0 = Space(30)
        PosTop0.post0 = Space(8)
        PosTop0.ph0 = Space(14)
        PosTop0.rate0 = "R"
        PosTop0.taxempt0 = "0"
        PosTop0.total0 = "0"
        PosTop0.tottax0 = "0"
        PosTop0.cashout0 = "0"
        PosTop0.partpaid0 = "0"
        PosTop0.tended0 = "0"
        PosTop0.points0 = "0"
    End Sub

    Public Sub cleanInvTop(ByRef top As invTopType)
        top = blankrec(top)
        top.Stat0 = " "
        top.Page2recnum0 = Space(5)
    End Sub

    ''' <summary>
    ''' Sorts the stock list from first to last by the clicked column: 0 record number, 1 part
    ''' number, 2 description, 3 catalogue number, 4 the price shown.
    ''' </summary>
    Public Sub ArraySort(ByRef arr() As partType, ByVal sortColumn As Integer, ByVal first As Integer, ByVal last As Integer)
        Dim keys(UBound(arr)) As Object
        For n As Integer = first To last
            Select Case sortColumn
                Case 0 : keys(n) = Val(arr(n).recordNum0)
                Case 1 : keys(n) = UCase(Trim(arr(n).partnum0))
                Case 2 : keys(n) = UCase(Trim(arr(n).partname0))
                Case 3 : keys(n) = UCase(Trim(arr(n).catalogNum0))
                Case Else
                    If pointForm.WholeCk.Checked Then
                        keys(n) = Val(arr(n).wholeSale0)
                    ElseIf pointForm.bulkCk.Checked Then
                        keys(n) = Val(arr(n).Bulk0)
                    ElseIf pointForm.TradeCk.Checked Then
                        keys(n) = Val(arr(n).Trade0)
                    Else
                        keys(n) = Val(arr(n).Retail0)
                    End If
            End Select
        Next
        Array.Sort(keys, arr, first, last - first + 1)
    End Sub

    ''' <summary>
    ''' Sorts the customer list from first to last by the clicked column: 0 number, 1 name,
    ''' 2 contact, 3 address, 4 second address, 5 email, 6 points, 7 rate, 8 terms; 9 is the list
    ''' position, which leaves the order as it is.
    ''' </summary>
    Public Sub ArraySort(ByRef arr() As custType, ByVal sortColumn As Integer, ByVal first As Integer, ByVal last As Integer)
        Dim keys(UBound(arr)) As Object
        If sortColumn > 8 Then Exit Sub
        For n As Integer = first To last
            Select Case sortColumn
                Case 0 : keys(n) = Val(arr(n).custnum0)
                Case 1 : keys(n) = UCase(Trim(arr(n).name0) & " " & Trim(arr(n).first0))
                Case 2 : keys(n) = UCase(Trim(arr(n).contact0))
                Case 3 : keys(n) = UCase(Trim(arr(n).add0) & " " & Trim(arr(n).city0) & " " & Trim(arr(n).post0))
                Case 4 : keys(n) = UCase(Trim(arr(n).Dadd0) & " " & Trim(arr(n).Dcity0) & " " & Trim(arr(n).Dpost0))
                Case 5 : keys(n) = UCase(Trim(arr(n).email0))
                Case 6 : keys(n) = Val(arr(n).pointBAL0)
                Case 7 : keys(n) = UCase(Trim(arr(n).rate0))
                Case 8 : keys(n) = UCase(Trim(arr(n).term0) & Trim(arr(n).md0))
            End Select
        Next
        Array.Sort(keys, arr, first, last - first + 1)
    End Sub

#Region " Stock, sales and invoices "

    ''' <summary>
    ''' Takes a sale line out of (undo 1) or puts it into (undo 0) the stock and the month's and
    ''' year's sales of its part, record recordNum0 of FileName0.Pbf. A linked part moves by the
    ''' line's linkQty0. Lines without a file name are not stock lines.
    ''' </summary>
    Public Sub AdjustStockAndSales(ByVal mode As Integer, ByVal line As posLineType, ByVal status As String, ByVal month As Integer, ByVal year As Integer, ByVal undo As Integer)
        Dim pr As partType
        Dim fn As Integer
        Dim recNum As Integer = Val(line.recordNum0)
        Dim fileName As String = NetPath & Trim(line.FileName0) & ".Pbf"
        Dim q As Decimal = Val(line.Qty0)
        Dim amount As Decimal = Val(line.Sell0) * Val(line.Qty0)
        If Trim(line.FileName0) = "" Or recNum < 1 Then Exit Sub
        If recNum > reccount(fileName, 416) Then Exit Sub
        If Trim(line.linkQty0) <> "" Then q = Val(line.linkQty0)
        If undo = 1 Then
            q = -q
            amount = -amount
        End If
        fn = FreeFile()
        FileOpen(fn, fileName, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 416)
        FileGet(fn, pr, recNum)
        pr.Stock0 = (Val(pr.Stock0) - q).ToString
        If Val(pr.SalesYear0) <> year Then
            pr.YearQty0 = "0"
            pr.YearSales0 = "0"
        End If
        If Val(pr.SalesYear0) <> year Or Val(pr.SalesMonth0) <> month Then
            pr.MonthQty0 = "0"
            pr.MonthSales0 = "0"
        End If
        pr.SalesMonth0 = Format(month, "00")
        pr.SalesYear0 = year.ToString
        pr.MonthQty0 = (Val(pr.MonthQty0) + q).ToString
        pr.MonthSales0 = (Val(pr.MonthSales0) + amount).ToString
        pr.YearQty0 = (Val(pr.YearQty0) + q).ToString
        pr.YearSales0 = (Val(pr.YearSales0) + amount).ToString
        FilePut(fn, padrec(pr), recNum)
        FileClose(fn)
    End Sub

    ''' <summary>
    ''' The tax held in a tax-inclusive sell price at taxRate percent; with tax before markup the
    ''' tax is on the cost.
    ''' </summary>
    Public Function GetTaxF(ByVal cost As Decimal, ByVal sell As Decimal, ByVal taxRate As Decimal, ByVal taxBeforeMarkup As Decimal) As Decimal
        If taxBeforeMarkup = 1 Then Return cost * taxRate / 100
        Return sell * taxRate / (100 + taxRate)
    End Function

    ''' <summary>
    ''' For an adjustment of sell on a sale whose subtotal carries taxTotal, the X for which
    ''' (sell - X) / X is the sale's tax rate in percent.
    ''' </summary>
    Public Function GettaxonsubF(ByVal sell As Decimal, ByVal subtotal As Decimal, ByVal taxTotal As Decimal) As Decimal
        If subtotal - taxTotal = 0 Then Return sell
        Return sell / (1 + taxTotal / (subtotal - taxTotal) * 100)
    End Function

    ''' <summary>
    ''' Copies the sale into the invoice records IvTopRec0 and ivlist0(1 to 80).
    ''' </summary>
    Public Sub loadPosToInvoicingREC(ByVal top As posTopType, ByVal bot As posBotType)
        IvTopRec0.Stat0 = top.Stat0
        IvTopRec0.invoiceNo0 = top.invoiceNo0
        IvTopRec0.order0 = top.orderNo0
        IvTopRec0.Actnum0 = top.actnum0
        IvTopRec0.name0 = top.Name0
        IvTopRec0.add0 = top.add0
        IvTopRec0.city0 = top.city0
        IvTopRec0.post0 = top.post0
        IvTopRec0.ph0 = top.ph0
        IvTopRec0.rate0 = top.rate0
        IvTopRec0.taxempt0 = top.taxempt0
        IvTopRec0.Staff0 = top.Staff0
        IvTopRec0.day0 = top.day0
        IvTopRec0.month0 = top.month0
        IvTopRec0.year0 = top.year0
        IvTopRec0.invTotal0 = top.total0
        IvTopRec0.invtaxtot0 = top.tottax0
        IvTopRec0.cost0 = top.cost0
        IvTopRec0.cashout0 = top.cashout0
        IvTopRec0.PartPaid0 = top.partpaid0
        IvTopRec0.tended0 = top.tended0
        IvTopRec0.pointBAL0 = top.points0
        IvTopRec0.PaymentType0 = top.chequeNo0
        IvTopRec0.cash0 = top.cash0
        IvTopRec0.Cheque0 = top.Cheque0
        IvTopRec0.card10 = top.card10
        IvTopRec0.card20 = top.card20
        IvTopRec0.card30 = top.card30
        IvTopRec0.card40 = top.card40
        IvTopRec0.card50 = top.card50
        IvTopRec0.eftpos0 = top.eftpos0
        For n As Integer = 1 To 80
            ivlist0(n) = bot.posItem0(n - 1)
        Next
    End Sub

    ''' <summary>
    ''' Writes IvTopRec0 and ivlist0 as invoice number of book prefix: lines 1 to 20 at the same
    ''' record of invbot1.iv4, lines 21 to 80 when used at Page2recnum0 of invbot2.iv4.
    ''' </summary>
    Public Sub saveInvoice(ByVal prefix As String, ByVal number As Integer)
        Dim n As Integer
        Dim page2 As Boolean = Val(IvTopRec0.Page2recnum0) > 0
        IvBot10 = blankrec(IvBot10)
        IvBot20 = blankrec(IvBot20)
        For n = 1 To 20
            IvBot10.line0(n - 1) = ivlist0(n)
        Next
        For n = 21 To 80
            IvBot20.line0(n - 21) = ivlist0(n)
            If Trim(ivlist0(n).partnum0) <> "" Or Trim(ivlist0(n).partname0) <> "" Or Val(ivlist0(n).Sell0) <> 0 Then page2 = True
        Next
        If page2 Then
            If Val(IvTopRec0.Page2recnum0) = 0 Then IvTopRec0.Page2recnum0 = (reccount(NetPath & prefix & "invbot2.iv4", ivbot2ln) + 1).ToString
            saveone(prefix & "invbot2.iv4", 0, Val(IvTopRec0.Page2recnum0), 13, ivbot2ln)
        End If
        saveone(prefix & "invbot1.iv4", 0, number, 9, ivbot1ln)
        saveone(prefix & "invtop.iv4", 0, number, 8, IvTopLn)
    End Sub

    ''' <summary>
    ''' Reads invoice number of book prefix into IvTopRec0 and ivlist0(1 to 80).
    ''' </summary>
    Public Sub loadInvoice(ByVal prefix As String, ByVal number As Integer)
        Dim n As Integer
        loadone(prefix & "invtop.iv4", 0, number, 8, IvTopLn)
        loadone(prefix & "invbot1.iv4", 0, number, 9, ivbot1ln)
        loadone(prefix & "invbot2.iv4", 0, Val(IvTopRec0.Page2recnum0), 13, ivbot2ln)
        For n = 1 To 20
            ivlist0(n) = IvBot10.line0(n - 1)
        Next
        For n = 21 To 80
            ivlist0(n) = IvBot20.line0(n - 21)
        Next
    End Sub

    ''' <summary>
    ''' The first free number of an invoice book, up to AllSetup0.InvPerBook0; 0 when it is full.
    ''' </summary>
    Public Sub FindEmptyInvoice(ByVal fileName As String, ByVal first As Integer, ByRef number As Integer, ByVal recLen As Integer)
        Dim endi As Integer
        Dim top As invTopType = IvTopRec0
        number = 0
        For n As Integer = 1 To Val(AllSetup0.InvPerBook0)
            loadone(fileName, endi, n, 8, recLen)
            If Trim(IvTopRec0.Stat0) = "" Then
                number = n
                Exit For
            End If
        Next
        IvTopRec0 = top
    End Sub

    ''' <summary>
    ''' The till's next invoice number from its counter file, which is moved on by one.
    ''' </summary>
    Public Sub loadPosInvNo(ByVal fileName As String, ByRef number As Integer, ByVal recLen As Integer)
        Dim rec As invNoType
        Dim fn As Integer = FreeFile()
        FileOpen(fn, NetPath & fileName, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, recLen)
        If reccount(NetPath & fileName, recLen) > 0 Then FileGet(fn, rec, 1)
        number = Val(rec.nextNo0) + 1
        rec.nextNo0 = number.ToString
        FilePut(fn, padrec(rec), 1)
        FileClose(fn)
    End Sub

    ''' <summary>
    ''' Adds what the customer custrecnum still owes on the invoices of one book into Due(0), and
    ''' what is owed past the customer's terms into overDue(0).
    ''' </summary>
    Public Sub LOADInvDueTotals(ByVal fileName As String, ByVal first As Integer, ByVal recLen As Integer)
        Dim endi, n As Integer
        Dim owed As Decimal
        Dim dueDate As Date
        Dim top As invTopType = IvTopRec0
        loadone(fileName, endi, 0, 0, recLen)
        For n = 1 To endi
            loadone(fileName, 0, n, 8, recLen)
            If Val(IvTopRec0.Actnum0) = custrecnum And (IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "L") Then
                owed = Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0)
                Due(0) = Due(0) + owed
                ' "D" terms count days from the invoice, others from the end of its month.
                If custrec0.md0 = "D" Then
                    dueDate = DateSerial(Val(IvTopRec0.year0), Val(IvTopRec0.month0), Val(IvTopRec0.day0))
                Else
                    dueDate = DateSerial(Val(IvTopRec0.year0), Val(IvTopRec0.month0) + 1, 0)
                End If
                If DateAdd(DateInterval.Day, Val(custrec0.term0), dueDate) < Today Then overDue(0) = overDue(0) + owed
            End If
        Next
        IvTopRec0 = top
    End Sub

    ''' <summary>
    ''' Appends the finished sale to the month's archive: the head to Artop<period>.pos and the
    ''' lines to Arbot<period>.pos at the same record number.
    ''' </summary>
    Public Sub saveArchive(ByVal period As String)
        appendrec("Arbot" & period & ".pos", posBot0, posbotln)
        appendrec("Artop" & period & ".pos", PosTop0, postopln)
    End Sub

    ''' <summary>
    ''' Appends the sale's takings to the day's takings file Takings<dd-MM-yyyy>.fil.
    ''' </summary>
    Public Sub saveDayTake(ByVal kind As String)
        Dim rec As takeType
        rec.kind0 = kind
        rec.till0 = computer
        rec.date0 = dateday0 & "-" & datemonth0 & "-" & dateyear0
        rec.invoiceNo0 = PosTop0.invoiceNo0
        rec.Stat0 = PosTop0.Stat0
        rec.total0 = PosTop0.total0
        rec.cash0 = PosTop0.cash0
        rec.Cheque0 = PosTop0.Cheque0
        rec.eftpos0 = PosTop0.eftpos0
        rec.card10 = PosTop0.card10
        rec.card20 = PosTop0.card20
        rec.card30 = PosTop0.card30
        rec.card40 = PosTop0.card40
        rec.card50 = PosTop0.card50
        rec.cashout0 = PosTop0.cashout0
        appendrec("Takings" & rec.date0 & ".fil", rec, takeln)
    End Sub

    ''' <summary>
    ''' Appends one payment of the sale to the ledger of the period (MM-YYYY), Ledger<period>.fil.
    ''' </summary>
    Public Sub saveinvToLedger(ByVal period As String, ByVal category As String, ByVal bank As String, ByVal amount As String, ByVal description As String)
        Dim rec As ledgerType
        rec.date0 = dateday0 & "-" & datemonth0 & "-" & dateyear0
        rec.invoiceNo0 = PosTop0.invoiceNo0
        rec.category0 = category
        rec.bank0 = bank
        rec.amount0 = Trim(amount)
        rec.description0 = description
        rec.till0 = computer
        appendrec("Ledger" & period & ".fil", rec, ledgerln)
    End Sub

#End Region

End Module
