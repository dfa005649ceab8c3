''' <summary>
''' Edits customer custrecnum: custrec0, its memo (memo0) and notes (notes0). custForm opens it
''' for a new record (CUSTNEW = 1, already saved blank) or a change (CUSTNEW = 0, the record
''' saved locked, memo, notes and Due(0) / overDue(0) loaded). OK saves all three; closing any
''' other way only clears the lock.
''' </summary>
Public Class custInputForm

    ' False while the dialog is open and unsaved; closing then clears the lock.
    Private saved As Boolean = True

    Private Sub custInputForm_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        saved = False
        If CUSTNEW = 1 Then
            memo0 = blankrec(memo0)
            notes0 = blankrec(notes0)
            Me.Text = "New Customer"
        Else
            Me.Text = "Change Customer"
        End If
        numLabel.Text = "Account No. " & custrecnum.ToString
        codeLabel.Text = IIf(Trim(AllSetup0.InvCodeName0) = "", "Code", Trim(AllSetup0.InvCodeName0))
        spareLabel.Text = IIf(Trim(AllSetup0.InvSpareName0) = "", "Spare", Trim(AllSetup0.InvSpareName0))

        nameBox.Text = Trim(custrec0.name0)
        firstBox.Text = Trim(custrec0.first0)
        contactBox.Text = Trim(custrec0.contact0)
        addBox.Text = Trim(custrec0.add0)
        cityBox.Text = Trim(custrec0.city0)
        postBox.Text = Trim(custrec0.post0)
        add2Ck.Checked = Val(custrec0.add2Tag0) <> 0
        DaddBox.Text = Trim(custrec0.Dadd0)
        DcityBox.Text = Trim(custrec0.Dcity0)
        DpostBox.Text = Trim(custrec0.Dpost0)
        phBox.Text = Trim(custrec0.ph0)
        faxBox.Text = Trim(custrec0.fax0)
        mobBox.Text = Trim(custrec0.MOB0)
        emailBox.Text = Trim(custrec0.email0)
        codeBox.Text = Trim(custrec0.code0)
        spareBox.Text = Trim(custrec0.spare10)
        taxnumBox.Text = Trim(custrec0.taxnum0)
        ' R, W, B, T in the combo's order; anything else shows as Retail.
        rateCombo.SelectedIndex = 0
        If Trim(custrec0.rate0) <> "" Then rateCombo.SelectedIndex = Math.Max(InStr("RWBT", Trim(custrec0.rate0)) - 1, 0)
        termBox.Text = Val(custrec0.term0).ToString
        ' Only "D" counts days from the invoice; any other value counts from the month's end.
        mdCombo.SelectedIndex = IIf(custrec0.md0 = "D", 0, 1)
        pointsCk.Checked = custrec0.pointYN0 = "1"
        pointsBox.Text = Format(Val(custrec0.pointBAL0), "0")
        memoBox.Text = Trim(memo0.TextMemo0)
        notesBox.Text = Trim(notes0.TextNotes0)
        showdue()
        nameBox.Select()
    End Sub

    Private Sub showdue()
        Dim d, o As Decimal
        If CUSTNEW = 0 And Due IsNot Nothing And overDue IsNot Nothing Then
            d = Due(0)
            o = overDue(0)
        End If
        dueLabel.Text = "Amount due " & Format(d, "c")
        overDueLabel.Text = "Overdue " & Format(o, "c")
    End Sub

    ' text cut or padded to a fixed field's width.
    Private Function fit(ByVal text As String, ByVal width As Integer) As String
        Return Strings.Left(text, width).PadRight(width)
    End Function

    Private Sub okBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click
        Dim n As Integer
        custrec0.name0 = fit(nameBox.Text, 40)
        custrec0.first0 = fit(firstBox.Text, 20)
        custrec0.contact0 = fit(contactBox.Text, 30)
        custrec0.add0 = fit(addBox.Text, 40)
        custrec0.city0 = fit(cityBox.Text, 30)
        custrec0.post0 = fit(postBox.Text, 8)
        custrec0.add2Tag0 = IIf(add2Ck.Checked, "1", "0")
        custrec0.Dadd0 = fit(DaddBox.Text, 40)
        custrec0.Dcity0 = fit(DcityBox.Text, 30)
        custrec0.Dpost0 = fit(DpostBox.Text, 8)
        custrec0.ph0 = fit(phBox.Text, 14)
        custrec0.fax0 = fit(faxBox.Text, 14)
        custrec0.MOB0 = fit(mobBox.Text, 14)
        custrec0.email0 = fit(emailBox.Text, 40)
        custrec0.code0 = fit(codeBox.Text, 15)
        custrec0.spare10 = fit(spareBox.Text, 15)
        custrec0.taxnum0 = fit(taxnumBox.Text, 14)
        custrec0.rate0 = Mid("RWBT", Math.Max(rateCombo.SelectedIndex, 0) + 1, 1)
        ' Other code compares term0 as a number, so a blank box is kept as "0".
        custrec0.term0 = fit(Val(termBox.Text).ToString, 3)
        custrec0.md0 = IIf(mdCombo.SelectedIndex = 1, "M", "D")
        custrec0.pointYN0 = IIf(pointsCk.Checked, "1", "0")
        custrec0.pointBAL0 = fit(Format(Val(pointsBox.Text), "0"), 10)
        custrec0.locktag0 = "0"
        memo0.TextMemo0 = fit(memoBox.Text, 256)
        notes0.TextNotes0 = fit(notesBox.Text, 2000)
        saveone("ANamedata.bw1", 0, custrecnum, 10, custln)
        saveone("ANameMemo.bw1", 0, custrecnum, 11, 256)
        saveone("ANameNote.bw1", 0, custrecnum, 12, 2000)

        ' custForm does not reload after a change, so its copies are updated here.
        If custrecnum <= UBound(custaray0) Then custaray0(custrecnum) = custrec0
        For n = 1 To UBound(custtemparay0)
            If Val(custtemparay0(n).custnum0) = custrecnum Then custtemparay0(n) = custrec0
        Next
        saved = True
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub custInputForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim endi As Integer
        If saved Then Exit Sub
        ' Not saved: only the lock is cleared, the record is otherwise left as it is on file.
        loadone("ANamedata.bw1", endi, custrecnum, 10, custln)
        If custrecnum >= 1 And custrecnum <= endi Then
            custrec0.locktag0 = "0"
            saveone("ANamedata.bw1", 0, custrecnum, 10, custln)
        End If
        saved = True
    End Sub

    ' Terms are whole days.
    Private Sub termBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles termBox.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub pointsBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pointsBox.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And e.KeyChar <> "-"c Then e.Handled = True
    End Sub

End Class
