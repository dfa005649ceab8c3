' Lists customer records in a virtual ListView and runs the add, change, print and find actions on
' them. Each time the form is shown it reloads the customer file and the setup record and calls
' finddatasub. Then resetlistall sorts the working array custtemparay0 and selects the row holding
' custrecnum. The list reads its rows on demand from custtemparay0, which is 1-based, so row index
' i maps to element i + 1. Shared state such as custrecnum, custlistnum, custtempendi,
' CUSTfindList and doctype carries the chosen record and the mode between the list, the input
' dialog and printtype, which reads the print choice back from K.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Color
Imports System.IO.Ports
Imports C1.Win.C1Spell
Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each saved find-field flag into its search checkbox, where "1" means checked and any
    ''' other value unchecks it, and places the note and find panels at fixed positions.
    ''' </summary>
    Private Sub custForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BringToFront()
        Me.Text = CurDir() & "\" & " POS - " & bizName
        If posCompSetup0.findFirstName0 = "1" Then FirstCk.Checked = True Else FirstCk.Checked = False
        If posCompSetup0.findName0 = "1" Then NameCk.Checked = True Else NameCk.Checked = False
        If posCompSetup0.findAddress0 = "1" Then AddCk.Checked = True Else AddCk.Checked = False
        If posCompSetup0.findCity0 = "1" Then cityCk.Checked = True Else cityCk.Checked = False
        If posCompSetup0.findPostCode0 = "1" Then PostCk.Checked = True Else PostCk.Checked = False
        If posCompSetup0.findPhone0 = "1" Then PhCk.Checked = True Else PhCk.Checked = False
        If posCompSetup0.findContact0 = "1" Then ContactCk.Checked = True Else ContactCk.Checked = False
        If posCompSetup0.findSpare0 = "1" Then SpareCk.Checked = True Else SpareCk.Checked = False
        If posCompSetup0.findCode0 = "1" Then CodeCk.Checked = True Else CodeCk.Checked = False
        If posCompSetup0.findmob0 = "1" Then MobCk.Checked = True Else MobCk.Checked = False
        If posCompSetup0.findemail0 = "1" Then EmailCk.Checked = True Else EmailCk.Checked = False
        notePanel.Top = 243
        notePanel.Left = 363
        findPanel.Top = 117
        findPanel.Left = 276
        ' ReDim with an upper bound of 1 leaves two empty elements, 0 and 1, in each array;
        ' changebut clears element 0 before loading due totals.
        ReDim Due(1)
        ReDim overDue(1)
    End Sub

    Public Sub custForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' A dialog that only hides leaves the form that opened it disabled under Mono; a result
        ' ends the dialog as a close does.
        If Me.Visible = False And Me.Modal Then Me.DialogResult = DialogResult.Cancel
        ' Only the hide path stops here; the reload below runs each time the form becomes visible.
        If Me.Visible = False Then Exit Sub
        ' loadone sets H for the customer file, and a full Loadcust runs only when H exceeds
        ' custendi. addbut sets custendi to 0 before calling here, so the reload always happens
        ' after an add.
        H = 0
        loadone("ANamedata.bw1", H, 0, 0, custln)
        If H > custendi Then Loadcust("ANamedata.bw1", custendi, custln)
        loadone("AllSetup.fil", 0, 1, 6, 1024)
        ' A blank label name gets a default and is saved back at once, so later loads find it set.
        If Trim(AllSetup0.InvCodeName0) = "" Then
            AllSetup0.InvCodeName0 = "     Code Field"
            saveone("AllSetup.fil", 0, 1, 6, 1024)
        End If
        If Trim(AllSetup0.InvSpareName0) = "" Then
            AllSetup0.InvSpareName0 = "    Spare field"
            saveone("AllSetup.fil", 0, 1, 6, 1024)
        End If
        CodeLabel.Text = Trim(AllSetup0.InvCodeName0)
        spareLabel.Text = Trim(AllSetup0.InvSpareName0)
        listPanel.Visible = True
        ' The list panel stays disabled while finddatasub and resetlistall rebuild its contents
        ' and is enabled again afterwards.
        listPanel.Enabled = False
        totalPanel.Visible = True
        listPanel.Visible = True
        CountLabel.Text = Str(custtempendi)
        finddatasub()
        resetlistall()
        listPanel.Enabled = True
        custlist.Focus()
        Timer1.Enabled = True
        ' Mono sends no Paint while the docked panels cover the form, so a waiting add is queued.
        BeginInvoke(New PaintEventHandler(AddressOf custForm_Paint), Me, Nothing)
    End Sub

   
    Private Sub custForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The tag is cleared before the add runs, so later Paint events do not open the add dialog
        ' again.
        If custeditTag = 1 Then
            custeditTag = 0
            addbut_Click(Nothing, Nothing)
        End If
    End Sub

    
   

    ''' <summary>
    ''' Rebuilds the view from custtemparay0 and keeps the current record selected. With an empty
    ''' list the selection lines below raise errors, and On Error Resume Next passes over them.
    ''' </summary>
    Public Sub resetlistall()
        On Error Resume Next
        ' An out-of-range position falls back to the first row. For example, custlistnum 40 with
        ' only 25 entries becomes 1.
        If custlistnum = 0 Or custlistnum > custtempendi Then custlistnum = 1
        custlist.BeginUpdate()
        ' Sorting is skipped for zero or one entry; csort holds the index of the column that was
        ' last clicked.
        If custtempendi > 1 Then ArraySort(custtemparay0, csort, 1, custtempendi)
        ' After the sort, finds where custrecnum now sits. For example, if record 57 moves to
        ' position 12, then custlistnum becomes 12 and the row index becomes 11.
        For I = 1 To custtempendi
            If custrecnum = Val(custtemparay0(I).custnum0) Then custlistnum = I : Exit For
        Next
        custlist.VirtualListSize = custtempendi
        custlistindex = custlistnum - 1
        ' MultiSelect is switched off while the row is selected, so that only this one row ends up
        ' selected, and switched back on afterwards.
        custlist.MultiSelect = False
        custlist.Items(custlistindex).Focused = True
        custlist.Items(custlistindex).Selected = True
        custlist.EnsureVisible(custlistindex)
        custlist.MultiSelect = True
        custlist.EndUpdate()
        CountLabel.Text = Str(custtempendi)
        custlist.Focus()
    End Sub

    
   
    ''' <summary>
    ''' Builds each row only when the ListView asks for it, reading element ItemIndex + 1 of
    ''' custtemparay0.
    ''' </summary>
    Private Sub custlist_RetrieveVirtualItem(ByVal sender As Object, ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles custlist.RetrieveVirtualItem
        e.Item = New ListViewItem(Format(Val(custtemparay0(e.ItemIndex + 1).custnum0), "0"))
        ' ActType0 of 0 draws the text dark red; any other value draws it dark green.
        If Val(custtemparay0(e.ItemIndex + 1).ActType0) = 0 Then
            e.Item.ForeColor = RGB(96, 0, 0)
        Else
            e.Item.ForeColor = RGB(0, 96, 0)
        End If
        ' Alternates the row shading. Positions 1, 3, 5 and so on (ItemIndex 0, 2, 4) get cream,
        ' or pink while CUSTfindList is nonzero; even positions stay white.
        If (e.ItemIndex + 1) Mod 2 = 0 Then
            e.Item.BackColor = Color.FromArgb(255, 255, 255)
        Else
            If CUSTfindList = 0 Then
                e.Item.BackColor = Color.FromArgb(250, 245, 220)
            Else
                e.Item.BackColor = Color.FromArgb(255, 225, 225)
            End If
        End If
        ' A LINK0 value above 1 marks the name with "# ".
        If Val(custtemparay0(e.ItemIndex + 1).LINK0) > 1 Then
            e.Item.SubItems.Add("# " & Trim(custtemparay0(e.ItemIndex + 1).name0) & "  " & Trim(custtemparay0(e.ItemIndex + 1).first0))
        Else
            e.Item.SubItems.Add("  " & Trim(custtemparay0(e.ItemIndex + 1).name0) & "  " & Trim(custtemparay0(e.ItemIndex + 1).first0))
        End If
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).contact0))
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).add0) + _
                            " " + Trim(custtemparay0(e.ItemIndex + 1).city0) + _
                            " " + Trim(custtemparay0(e.ItemIndex + 1).post0))

        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).Dadd0) + _
                            " " + Trim(custtemparay0(e.ItemIndex + 1).Dcity0) + _
                            " " + Trim(custtemparay0(e.ItemIndex + 1).Dpost0))
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).email0))

        e.Item.SubItems.Add(Format(Val(custtemparay0(e.ItemIndex + 1).pointBAL0), "0"))
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).rate0))
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).term0) & Trim(custtemparay0(e.ItemIndex + 1).md0))
        ' The last column shows the row's 1-based position in the current order.
        e.Item.SubItems.Add(Str(e.ItemIndex + 1))

    End Sub

    ''' <summary>
    ''' The sorted column is marked by a leading "*". Mid drops the first character of the old
    ''' header, so "*Name" becomes "Name", and the new column gains the star.
    ''' </summary>
    Private Sub custlist_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles custlist.ColumnClick
        If custlist.Items.Count = 0 Then Exit Sub
        custlist.Columns(csort).Text = Mid(custlist.Columns(csort).Text, 2, Len(custlist.Columns(csort).Text) - 1)
        csort = e.Column
        custlist.Columns(csort).Text = "*" + custlist.Columns(csort).Text

        ' Remembers the focused row's record number so that resetlistall can select the same
        ' customer again after re-sorting. A record number of 0 becomes 1.
        custlistindex = custlist.FocusedItem.Index

        If custlist.Items.Count < 1 Then Beep() : Exit Sub
        custlistindex = custlist.FocusedItem.Index
        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        If custrecnum = 0 Then custrecnum = 1
        resetlistall()
    End Sub

    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        exitbut_Click(0, e)
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        ' Restores a maximized window. A window smaller than 1000 by 700 first grows to 1020 by
        ' 718; a window that is larger in either direction is maximized.
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
        Else
            If Height < 700 And Width < 1000 Then
                Height = 718 : Width = 1020
            Else
                WindowState = FormWindowState.Maximized
            End If
            custlist.Focus()
        End If
    End Sub

    Private Sub exitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbut.Click
        ' While a find result is shown, Exit clears find mode and reloads the full list instead of
        ' closing the form.
        If CUSTfindList > 0 Then CUSTfindList = 0 : subfind = 0 : custForm_VisibleChanged(0, e) : Exit Sub
        ' Clearing custrecnum before hiding means no record is handed back as the selection.
        custrecnum = 0
        Me.Hide()
    End Sub

    Private Sub addbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addbut.Click
        
        CUSTNEW = 1
        H = 0
        ' Savenewcust writes a new record and leaves H at 0 when the file has no free slot, which
        ' aborts the add.
        Savenewcust("ANamedata.bw1", H, custrecnum, custln)
        If H = 0 Then MsgBox("file full 20000 records") : Exit Sub
        custrec0.ActType0 = "0"
        ' Appends the new record to the in-memory array as ActType "0", and then opens the input
        ' dialog.
        custendi = custendi + 1
        custaray0(custendi) = custrec0
        custInputForm.ShowDialog()
        Me.Enabled = True
        On Error Resume Next
        ' Zeroing custendi makes the reload in VisibleChanged read the whole customer file,
        ' because H is greater than 0.
        custendi = 0
        custForm_VisibleChanged(0, Nothing)
        Timer1.Enabled = True
        custlist.Focus()
        Me.BringToFront()

    End Sub

    Private Sub changebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles changebut.Click
        custlist.Select()

        ' The focused row must also be selected, and only one row may be selected; record numbers
        ' below 2 are refused.
        If custlist.Items.Count < 1 Then Beep() : Exit Sub
        custlistindex = custlist.FocusedItem.Index
        If custlist.FocusedItem.Selected = False Then MsgBox("The Last Customer Clicked was not Highlighted with Focus." + Chr(13) + "Please Click and Highlight the Last Customer Even if it looks ok.", MsgBoxStyle.Critical, "Invoice list ") : Exit Sub
        If custlist.SelectedIndices.Count > 1 Then MsgBox("More than one Customer was selected", MsgBoxStyle.Exclamation) : Exit Sub
        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        If custrecnum < 2 Then Beep() : Exit Sub
        loadone("ANamedata.bw1", 0, custrecnum, 10, custln)
        ' A lock tag of "1" means the record is marked as in use. OK goes on to edit it, and
        ' Cancel leaves the record untouched.
        If custrec0.locktag0 = "1" Then
            I = MsgBox("THIS RECORD IS TAGGED AS IN USE BY ANOTHER USER PLEASE CHECK" + Chr(13) + "THAT NO OTHER USER HAS THIS RECORD OPEN " + Chr(13) + "Press OK if safe to change only.", MsgBoxStyle.Information + MsgBoxStyle.OkCancel)
            ' Cancel leaves the record untouched.
            If I = MsgBoxResult.Cancel Then Exit Sub
        End If
        ' Sets the lock tag and saves it before editing, so the record reads as in use while the
        ' dialog is open. Then the memo and note records with the same number are loaded.
        custrec0.locktag0 = "1"
        saveone("ANamedata.bw1", 0, custrecnum, 10, custln)
        loadone("ANameMemo.bw1", 0, custrecnum, 11, 256)
        loadone("ANameNote.bw1", 0, custrecnum, 12, 2000)


        ' An empty prefix list, or one whose first character is code 0, falls back to the POS
        ' prefix and then to "A".
        If Trim(ivCompSetup0.ivprelist0) = "" OrElse Asc(ivCompSetup0.ivprelist0) = 0 Then ivCompSetup0.ivprelist0 = posCompSetup0.ivprefix0
        If Trim(ivCompSetup0.ivprelist0) = "" OrElse Asc(ivCompSetup0.ivprelist0) = 0 Then ivCompSetup0.ivprelist0 = "A"


        Cursor = Cursors.WaitCursor
        overDue(0) = Nothing
        Due(0) = Nothing
        Cursor = Cursors.WaitCursor
        Dim fil As System.IO.FileInfo
        ' Each character of the prefix list names one invoice file. For example, "AB" checks
        ' NetPath plus "Ainvtop.iv4" and "Binvtop.iv4" and loads due totals only from the files
        ' that exist.
        For I = 1 To Len(Trim(ivCompSetup0.ivprelist0))
            fil = New System.IO.FileInfo(NetPath & Mid(Trim(ivCompSetup0.ivprelist0), I, 1) & "invtop.iv4")
            If fil.Exists = True Then
                fil = Nothing
                LOADInvDueTotals(Mid(Trim(ivCompSetup0.ivprelist0), I, 1) & "invtop.iv4", 0, IvTopLn)
            Else
                fil = Nothing
            End If
        Next I
        Cursor = Cursors.Default
        ' CUSTNEW is 0 here, where addbut sets it to 1, before the same input dialog opens.
        CUSTNEW = 0
        custInputForm.ShowDialog()
        Me.BringToFront()
    End Sub

    Private Sub deletebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletebut.Click
        custlist.Focus()
        MsgBox("You can not Delete from the Point of Sale" + Chr(13) + _
               "as you must check that this Contact" + Chr(13) + _
               "has no Invoices or Bills out standing." + Chr(13) + Chr(13) + _
               "Deleting can be done from Invoicing or Creditors", MsgBoxStyle.Question, " DELETE CONTACT ")
    End Sub


    Private Sub printBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printBut.Click
        custlist.Focus()
        If custlist.Items.Count < 1 Then Beep() : Exit Sub
        custlistindex = custlist.FocusedItem.Index
        If custlist.FocusedItem.Selected = False Then MsgBox("The Last Contact Clicked was not Highlighted with Focus." + Chr(13) + "Please Click and Highlight the Last Customer Even if it looks ok.", MsgBoxStyle.Critical, "Invoice list ") : Exit Sub

        ' YES prints the single focused contact (doctype 1). NO prints the list through
        ' printlistbut, so the multi-select check comes after this question.
        If MsgBox("Press YES to print Selected Contact" + Chr(13) + "Press NO to print List items.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "PRINTOUT TYPE") = MsgBoxResult.No Then printlistbut() : Exit Sub
        If custlist.SelectedIndices.Count > 1 Then MsgBox("More than one Contact was selected", MsgBoxStyle.Exclamation) : Exit Sub
        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        If custrecnum < 2 Then Beep() : Exit Sub
        loadone("ANamedata.bw1", 0, custrecnum, 10, custln)
        loadone("ANameMemo.bw1", 0, custrecnum, 11, 256)
        loadone("ANameNote.bw1", 0, custrecnum, 12, 2000)
        doctype = 1
        printtype()
        Me.BringToFront()
        Me.Activate()
    End Sub

    Private Sub printlistbut()
        CNT = 0
        ' Only a YES reply keeps CNT nonzero, meaning print the selected items; anything else
        ' prints all.
        If custlist.SelectedIndices.Count > 1 Then CNT = MsgBox("Press YES to print Selected Items Only" & Chr(13) & _
                                                                "Press NO to print All items.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "More than one Item was selected") : If CNT <> MsgBoxResult.Yes Then CNT = 0
        ' doctype 2 routes PrintPage to printlist, which uses CNT to tell whether to print only
        ' the selected rows.
        doctype = 2
        printtype()
        Me.Activate()
    End Sub

    Private Sub exitbut_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            findOkBut.Enter, findOkBut.MouseEnter, FindExitBut.Enter, FindExitBut.MouseEnter, _
            tmaxbut.Enter, tmaxbut.MouseEnter, texitbut.Enter, texitbut.MouseEnter, _
            Tminbut.Enter, Tminbut.MouseEnter, helpBut.Enter, helpBut.MouseEnter, helpbox.MouseEnter, _
            Selectbut.Enter, Selectbut.MouseEnter, changebut.Enter, changebut.MouseEnter, _
            deletebut.Enter, deletebut.MouseEnter, addbut.Enter, addbut.MouseEnter, _
            exitbut.Enter, exitbut.MouseEnter, findBut.Enter, findBut.MouseEnter, _
            upbut.Enter, upbut.MouseEnter, printBut.Enter, printBut.MouseEnter, _
            findLabel.Enter, findLabel.MouseEnter, CountLabel.Enter, CountLabel.MouseEnter, _
            DnBut.Enter, DnBut.MouseEnter, findTextBox.MouseEnter, findLetBox.MouseEnter, _
            findsavebut.Enter, findsavebut.MouseEnter, SubFindBut.Enter, SubFindBut.MouseEnter, _
            KeyBdBut.MouseEnter
        ' Shows the hovered or focused control's Tag text in the help box; sender is late-bound,
        ' so any control listed above works.
        helpbox.Text = sender.tag
    End Sub

    Public Sub printtype()
nextprint:
        ' K is reset before the utility form opens, and that form sets it: 0 does nothing, 1
        ' prints, and 2 opens printer setup and then shows the print panel again.
        K = 0
        P = 0
        If doctype < 5 Then utilform.condPrintbut.Visible = True
        utilform.PrintPanel.Visible = True
        utilform.Top = Me.Top + 250
        utilform.Left = Me.Left + 300
        utilform.Width = 239
        utilform.ShowDialog()
        Me.BringToFront()
        If K = 0 Then Exit Sub
        If K = 1 Then
            Cursor = Cursors.WaitCursor
            J = 0 : I = 0 : pageNum = 1 : temptot = 0 : tot = 0 : subtot = 0 : Gtot = 0
            ' Scales the stored left and top alignment settings by 3.935 into print offsets. For
            ' example, a setting of 10 becomes 39.35.
            alinex = Val(posCompSetup0.LEFTaline0) * 3.935
            aliney = Val(posCompSetup0.TOPaline0) * 3.935

            ' The page counters reset above give the PrintPage handler a fresh start for this job.
            PrintDocument1.Print()
        End If
        If K = 2 Then
            Cursor = Cursors.WaitCursor
            pag = PrinterSetup(PrintDocument1, True, False, System.Drawing.Printing.PaperKind.A4, 1)
            Cursor = Cursors.Default
            GoTo nextprint
        End If
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Sends each page to the renderer that doctype selects. A pageNum of 0 after rendering ends
    ''' the job, and any other value requests another page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If doctype = 1 Then Printcust(e)
        If doctype = 2 Then printlist(e)
        If pageNum = 0 Then e.HasMorePages = False Else e.HasMorePages = True
        Me.Focus()
    End Sub
End Class
