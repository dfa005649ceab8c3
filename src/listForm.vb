''' <summary>
''' A list to choose from: listmode 1 the invoices of the till's book (posCompSetup0.ivprefix0),
''' the chosen one recalled into the till; listmode 2 this month's archive of sales, the chosen
''' one printed again. The page print-out, printtype, is in listForm.Print.vb.
''' </summary>
Partial Public Class listForm

    ' 1 = invoice book, 2 = this month's archive; set by the caller before ShowDialog.
    Public listmode As Integer

    Private Sub listForm_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then filllist()
    End Sub

    ' The archive files of this month, e.g. Artop07-25.pos, as saveArchive names them.
    Private Function archiveName(ByVal part As String) As String
        Return part & datemonth0 & "-" & Mid(dateyear0, 3, 2) & ".pos"
    End Function

    ' The number of records of an archive file; 0 when there is none.
    Private Function archiveCount(ByVal part As String, ByVal recLen As Integer) As Integer
        Dim endi As Integer
        loadone(archiveName(part), endi, 0, 0, recLen)
        Return endi
    End Function

    Private Sub filllist()
        Dim endi, n As Integer
        recList.BeginUpdate()
        recList.Items.Clear()
        If listmode = 2 Then
            Me.Text = "Archive"
            titleLabel.Text = "Sales archived in " & datemonth0 & "-" & dateyear0
            chooseBut.Text = "Print"
            Dim top As posTopType = blankrec(New posTopType)
            Dim fn As Integer
            endi = archiveCount("Artop", postopln)
            If endi > 0 Then
                fn = FreeFile()
                FileOpen(fn, NetPath & archiveName("Artop"), OpenMode.Random, OpenAccess.Read, OpenShare.Shared, postopln)
                Try
                    For n = 1 To endi
                        FileGet(fn, top, n)
                        additem(n, Trim(top.invoiceNo0), top.day0, top.month0, top.year0, top.Name0, top.total0, top.Stat0)
                    Next
                Finally
                    FileClose(fn)
                End Try
            End If
        Else
            ' The list is read through IvTopRec0, which is put back afterwards.
            Dim keep As invTopType = IvTopRec0
            Me.Text = "Invoices"
            titleLabel.Text = "Invoices of book " & Trim(posCompSetup0.ivprefix0)
            chooseBut.Text = "Recall"
            Try
                loadone(posCompSetup0.ivprefix0 & "invtop.iv4", endi, 0, 0, IvTopLn)
                For n = 1 To endi
                    loadone(posCompSetup0.ivprefix0 & "invtop.iv4", 0, n, 8, IvTopLn)
                    If Trim(IvTopRec0.Stat0) <> "" Then
                        additem(n, n.ToString, IvTopRec0.day0, IvTopRec0.month0, IvTopRec0.year0, IvTopRec0.name0, IvTopRec0.invTotal0, IvTopRec0.Stat0)
                    End If
                Next
            Finally
                IvTopRec0 = keep
            End Try
        End If
        recList.EndUpdate()
        ' The newest record is at the end; it starts selected.
        If recList.Items.Count > 0 Then
            recList.Items(recList.Items.Count - 1).Selected = True
            recList.Items(recList.Items.Count - 1).Focused = True
            recList.EnsureVisible(recList.Items.Count - 1)
        End If
        recList.Select()
    End Sub

    Private Sub additem(ByVal recnum As Integer, ByVal number As String, ByVal day As String, ByVal month As String, ByVal year As String, ByVal name As String, ByVal total As String, ByVal stat As String)
        Dim item As New ListViewItem(number)
        item.Tag = recnum
        If Trim(day & month & year) = "" Then
            item.SubItems.Add("")
        Else
            item.SubItems.Add(Trim(day) & "/" & Trim(month) & "/" & Trim(year))
        End If
        item.SubItems.Add(Trim(name))
        item.SubItems.Add(Format(Val(total), "0.00"))
        Select Case Trim(stat)
            Case "P" : item.SubItems.Add("Paid")
            Case "N" : item.SubItems.Add("On account")
            Case "L" : item.SubItems.Add("Lay-by")
            Case Else : item.SubItems.Add(Trim(stat))
        End Select
        recList.Items.Add(item)
    End Sub

    Private Sub chooseBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chooseBut.Click, recList.DoubleClick
        If recList.SelectedItems.Count = 0 Then Beep() : Exit Sub
        Dim n As Integer = CInt(recList.SelectedItems(0).Tag)
        If listmode = 2 Then
            printarchive(n)
            recList.Select()
        Else
            Pre = posCompSetup0.ivprefix0
            InvNumber = n
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Hide()
            pointForm.loadOldInvToPos()
        End If
    End Sub

    Private Sub recList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles recList.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            chooseBut_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Prints archived sale n again. Head and lines are read into local records, so the current
    ''' sale in PosTop0 and posBot0 is left alone.
    ''' </summary>
    Private Sub printarchive(ByVal n As Integer)
        Dim top As posTopType = blankrec(New posTopType)
        Dim bot As posBotType = blankrec(New posBotType)
        Dim fn As Integer
        If n > archiveCount("Artop", postopln) Then Beep() : Exit Sub
        fn = FreeFile()
        FileOpen(fn, NetPath & archiveName("Artop"), OpenMode.Random, OpenAccess.Read, OpenShare.Shared, postopln)
        FileGet(fn, top, n)
        FileClose(fn)
        If n <= archiveCount("Arbot", posbotln) Then
            fn = FreeFile()
            FileOpen(fn, NetPath & archiveName("Arbot"), OpenMode.Random, OpenAccess.Read, OpenShare.Shared, posbotln)
            FileGet(fn, bot, n)
            FileClose(fn)
        End If
        loadPosToInvoicingREC(top, bot)
        pointForm.PrintInvType()
    End Sub

End Class
