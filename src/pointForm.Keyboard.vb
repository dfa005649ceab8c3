Imports calculate
Imports System.Drawing.Printing

Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

#Region " Help line "

    ''' <summary>
    ''' The help line at the bottom shows the Tag of the control under the mouse, as
    ''' PartsList_MouseEnter does for the parts list.
    ''' </summary>
    Private Sub helpText_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbortBut.MouseEnter, ArchiveBut.MouseEnter, AskDisCk.MouseEnter, AskPriceCk.MouseEnter, AskQutCk.MouseEnter, AskcustCk.MouseEnter, _
        CustListBut.MouseEnter, CustNameLabel.MouseEnter, DCollateCk.MouseEnter, DisNCk.MouseEnter, DiscountNxCk.MouseEnter, ExitFindBut.MouseEnter, _
        FindRetCk.MouseEnter, GtotLabel.MouseEnter, LockStaffCk.MouseEnter, PartDnBut.MouseEnter, PartPgDnBut.MouseEnter, PartPgUpBut.MouseEnter, _
        PartupBut.MouseEnter, PictureBox1.MouseEnter, PriceNCk.MouseEnter, PriceNxCk.MouseEnter, QtyNCk.MouseEnter, QtyNxCk.MouseEnter, _
        RetailCk.MouseEnter, ScanOkBut.MouseEnter, ShowCustListCk.MouseEnter, StaffLabel.MouseEnter, StaffupBut.MouseEnter, Tminbut.MouseEnter, _
        TradeCk.MouseEnter, UserChangeBut.MouseEnter, WholeCk.MouseEnter, addCustBut.MouseEnter, adjTotBut.MouseEnter, bulkCk.MouseEnter, _
        catalogCk.MouseEnter, changeLabel.MouseEnter, custBut.MouseEnter, custdoneBut.MouseEnter, deletebut.MouseEnter, descripCk.MouseEnter, _
        discountTotBut.MouseEnter, editBut.MouseEnter, editokBut.MouseEnter, findBut.MouseEnter, findCk.MouseEnter, groupCk.MouseEnter, _
        helpBut.MouseEnter, hotkeyshow.MouseEnter, listDnBut.MouseEnter, listInvBut.MouseEnter, listUpBut.MouseEnter, noteCk.MouseEnter, _
        onholdbut.MouseEnter, partDesLabel.MouseEnter, partnumCk.MouseEnter, partnumLabel.MouseEnter, paywizBut.MouseEnter, ppaylabel.MouseEnter, _
        printlastBut.MouseEnter, refineCk.MouseEnter, salesCombo.MouseEnter, saveUserBut.MouseEnter, savefindsetBut.MouseEnter, scanBox.MouseEnter, _
        scanBut.MouseEnter, selectBut.MouseEnter, setupBut.MouseEnter, staffBut.MouseEnter, staffCk.MouseEnter, staffDnBut.MouseEnter, _
        staffOKBut.MouseEnter, stockfilebut.MouseEnter, taxexempCk.MouseEnter, taxtotLabel.MouseEnter, texitbut.MouseEnter, tmaxbut.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    ''' <summary>
    ''' The row boxes keep their row number in Tag, so their help text is picked by the kind of
    ''' box: the name less its row digit, e.g. "priceBox3" gives "priceBox".
    ''' </summary>
    Private Sub rowBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles partBox1.MouseEnter, partBox2.MouseEnter, partBox3.MouseEnter, partBox4.MouseEnter, partBox5.MouseEnter, partBox6.MouseEnter, partBox7.MouseEnter, _
        TextBox1.MouseEnter, TextBox2.MouseEnter, TextBox3.MouseEnter, TextBox4.MouseEnter, TextBox5.MouseEnter, TextBox6.MouseEnter, TextBox7.MouseEnter, _
        priceBox1.MouseEnter, priceBox2.MouseEnter, priceBox3.MouseEnter, priceBox4.MouseEnter, priceBox5.MouseEnter, priceBox6.MouseEnter, priceBox7.MouseEnter, _
        TaxBox1.MouseEnter, TaxBox2.MouseEnter, TaxBox3.MouseEnter, TaxBox4.MouseEnter, TaxBox5.MouseEnter, TaxBox6.MouseEnter, TaxBox7.MouseEnter, _
        QtyBox1.MouseEnter, QtyBox2.MouseEnter, QtyBox3.MouseEnter, QtyBox4.MouseEnter, QtyBox5.MouseEnter, QtyBox6.MouseEnter, QtyBox7.MouseEnter
        Select Case Mid(sender.Name, 1, Len(sender.Name) - 1)
            Case "partBox"
                helpbox.Text = "Part number of this line. Click to make it the current line."
            Case "TextBox"
                helpbox.Text = "Description of this line. Click to edit it."
            Case "priceBox"
                helpbox.Text = "Price of this line (the unit price while editing). Press X to add tax to the price typed."
            Case "TaxBox"
                helpbox.Text = "Tax percent of this line. Left blank, the default tax is filled in when auto tax is on."
            Case "QtyBox"
                helpbox.Text = "Quantity of this line. Enter moves to the next line."
        End Select
    End Sub

#End Region

#Region " On-screen keyboard "

    ' The keys type into Eboxtext, the box whose Enter handler ran last (scan, find, customer
    ' and line boxes); keyenter says which kind of box it is. Labels take no focus, so the box
    ' keeps it while a key is pressed.

    Private Sub keysNorm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles key1.MouseDown, key2.MouseDown, key3.MouseDown, key4.MouseDown, key5.MouseDown, key6.MouseDown, key7.MouseDown, _
        key8.MouseDown, key9.MouseDown, key10.MouseDown, key11.MouseDown, key12.MouseDown, key13.MouseDown, key14.MouseDown, _
        key15.MouseDown, key16.MouseDown, key17.MouseDown, key18.MouseDown, key19.MouseDown, key20.MouseDown, key21.MouseDown, _
        key22.MouseDown, key23.MouseDown, key24.MouseDown, key25.MouseDown, key26.MouseDown, Nkey0.MouseDown, Nkey1.MouseDown, _
        Nkey2.MouseDown, Nkey3.MouseDown, Nkey4.MouseDown, Nkey5.MouseDown, Nkey6.MouseDown, Nkey7.MouseDown, Nkey8.MouseDown, _
        Nkey9.MouseDown, Label23.MouseDown, Label54.MouseDown, Label56.MouseDown, Label57.MouseDown, Label62.MouseDown
        If Eboxtext Is Nothing Then Exit Sub
        Dim box As TextBox = Eboxtext
        sender.BackColor = Color.LightGoldenrodYellow
        ' The caret is saved before the selection is removed and the text is replaced, since
        ' setting Text moves the caret.
        Dim po As Integer = box.SelectionStart
        If box.SelectedText.Length > 0 Then
            box.Text = box.Text.Remove(box.SelectionStart, box.SelectedText.Length)
        End If
        box.Text = edittext(box.Text, sender.text, po, box.Text.Length)
        ' Focus goes back to the box, with the caret after the new character.
        box.Select()
        box.SelectionStart = po
        keyboardTyped(box)
    End Sub

    Private Sub capskey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles capskey.MouseDown
        capskey.BackColor = Color.LightGoldenrodYellow
        ' key1 showing "A" means the letters are upper case now. Only the 26 letter keys switch
        ' case.
        If key1.Text = "A" Then
            key1.Text = LCase(key1.Text)
            key2.Text = LCase(key2.Text)
            key3.Text = LCase(key3.Text)
            key4.Text = LCase(key4.Text)
            key5.Text = LCase(key5.Text)
            key6.Text = LCase(key6.Text)
            key7.Text = LCase(key7.Text)
            key8.Text = LCase(key8.Text)
            key9.Text = LCase(key9.Text)
            key10.Text = LCase(key10.Text)
            key11.Text = LCase(key11.Text)
            key12.Text = LCase(key12.Text)
            key13.Text = LCase(key13.Text)
            key14.Text = LCase(key14.Text)
            key15.Text = LCase(key15.Text)
            key16.Text = LCase(key16.Text)
            key17.Text = LCase(key17.Text)
            key18.Text = LCase(key18.Text)
            key19.Text = LCase(key19.Text)
            key20.Text = LCase(key20.Text)
            key21.Text = LCase(key21.Text)
            key22.Text = LCase(key22.Text)
            key23.Text = LCase(key23.Text)
            key24.Text = LCase(key24.Text)
            key25.Text = LCase(key25.Text)
            key26.Text = LCase(key26.Text)
        Else
            key1.Text = UCase(key1.Text)
            key2.Text = UCase(key2.Text)
            key3.Text = UCase(key3.Text)
            key4.Text = UCase(key4.Text)
            key5.Text = UCase(key5.Text)
            key6.Text = UCase(key6.Text)
            key7.Text = UCase(key7.Text)
            key8.Text = UCase(key8.Text)
            key9.Text = UCase(key9.Text)
            key10.Text = UCase(key10.Text)
            key11.Text = UCase(key11.Text)
            key12.Text = UCase(key12.Text)
            key13.Text = UCase(key13.Text)
            key14.Text = UCase(key14.Text)
            key15.Text = UCase(key15.Text)
            key16.Text = UCase(key16.Text)
            key17.Text = UCase(key17.Text)
            key18.Text = UCase(key18.Text)
            key19.Text = UCase(key19.Text)
            key20.Text = UCase(key20.Text)
            key21.Text = UCase(key21.Text)
            key22.Text = UCase(key22.Text)
            key23.Text = UCase(key23.Text)
            key24.Text = UCase(key24.Text)
            key25.Text = UCase(key25.Text)
            key26.Text = UCase(key26.Text)
        End If
    End Sub

    Private Sub capskey_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles key1.MouseUp, key2.MouseUp, key3.MouseUp, key4.MouseUp, key5.MouseUp, key6.MouseUp, key7.MouseUp, _
        key8.MouseUp, key9.MouseUp, key10.MouseUp, key11.MouseUp, key12.MouseUp, key13.MouseUp, key14.MouseUp, _
        key15.MouseUp, key16.MouseUp, key17.MouseUp, key18.MouseUp, key19.MouseUp, key20.MouseUp, key21.MouseUp, _
        key22.MouseUp, key23.MouseUp, key24.MouseUp, key25.MouseUp, key26.MouseUp, Nkey0.MouseUp, Nkey1.MouseUp, _
        Nkey2.MouseUp, Nkey3.MouseUp, Nkey4.MouseUp, Nkey5.MouseUp, Nkey6.MouseUp, Nkey7.MouseUp, Nkey8.MouseUp, _
        Nkey9.MouseUp, Label23.MouseUp, Label54.MouseUp, Label56.MouseUp, Label57.MouseUp, Label62.MouseUp, capskey.MouseUp, _
        backkey.MouseUp, DelKey.MouseUp, LeftKey.MouseUp, RightKey.MouseUp, ClearKey.MouseUp, Spacekey.MouseUp, Spacekey1.MouseUp, _
        enterKey.MouseUp
        ' One shared handler clears the press highlight for every on-screen key.
        sender.BackColor = Color.Transparent
    End Sub

    Private Sub backkey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles backkey.MouseDown
        If Eboxtext Is Nothing Then Exit Sub
        Dim box As TextBox = Eboxtext
        backkey.BackColor = Color.LightGoldenrodYellow
        ' A selection is dropped by moving the caret to the end, so backspace removes the last
        ' character instead of the selected text.
        If box.SelectedText.Length > 0 Then box.Select(box.Text.Length, 0)

        Dim textl, textr As String
        textl = ""
        textr = ""
        Dim pos As Integer = box.SelectionStart
        If pos < 1 Then Exit Sub
        ' SelectionStart counts from 0 and Mid from 1, so the character before the caret is Mid
        ' position pos: "ABCD" with the caret at 2 gives "ACD" and the caret at 1.
        textl = Mid(box.Text, 1, pos - 1)
        If pos < box.Text.Length Then textr = Mid(box.Text, pos + 1, box.Text.Length - pos)
        box.Text = textl & textr
        pos -= 1
        box.Select()
        box.SelectionStart = pos
        keyboardTyped(box)
    End Sub

    Private Sub DelKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DelKey.MouseDown
        If Eboxtext Is Nothing Then Exit Sub
        Dim box As TextBox = Eboxtext
        DelKey.BackColor = Color.LightGoldenrodYellow
        Dim textl, textr As String
        Dim pos As Integer = box.SelectionStart
        If box.SelectedText.Length > 0 Then
            box.Text = box.Text.Remove(box.SelectionStart, box.SelectedText.Length)
        Else
            textl = ""
            textr = ""
            If pos >= box.Text.Length Then Exit Sub
            ' This removes the character after the caret: "ABCD" with the caret at 1 gives "ACD"
            ' and the caret stays at 1.
            textl = Mid(box.Text, 1, pos)
            textr = Mid(box.Text, pos + 2, box.Text.Length - pos - 1)
            box.Text = textl & textr
        End If
        box.Select()
        box.SelectionStart = pos
        keyboardTyped(box)
    End Sub

    Private Sub LeftKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LeftKey.MouseDown
        If Eboxtext Is Nothing Then Exit Sub
        Dim box As TextBox = Eboxtext
        ' With a selection, the caret jumps to the start of the text.
        If box.SelectedText.Length > 0 Then box.Select(0, 0)
        LeftKey.BackColor = Color.LightGoldenrodYellow
        Dim pos As Integer = box.SelectionStart
        If pos < 1 Then Exit Sub
        pos -= 1
        box.Select()
        box.SelectionStart = pos
    End Sub

    Private Sub RightKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RightKey.MouseDown
        If Eboxtext Is Nothing Then Exit Sub
        Dim box As TextBox = Eboxtext
        ' With a selection, the caret jumps to the end of the text.
        If box.SelectedText.Length > 0 Then box.Select(box.Text.Length, 0)
        RightKey.BackColor = Color.LightGoldenrodYellow
        Dim pos As Integer = box.SelectionStart
        If pos >= box.Text.Length Then Exit Sub
        pos += 1
        box.Select()
        box.SelectionStart = pos
    End Sub

    Private Sub ClearKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClearKey.MouseDown
        If Eboxtext Is Nothing Then Exit Sub
        Dim box As TextBox = Eboxtext
        ClearKey.BackColor = Color.LightGoldenrodYellow
        box.Text = ""
        box.Select()
        keyboardTyped(box)
    End Sub

    Private Sub SpaceKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Spacekey.MouseDown, Spacekey1.MouseDown
        If Eboxtext Is Nothing Then Exit Sub
        Dim box As TextBox = Eboxtext
        sender.BackColor = Color.LightGoldenrodYellow
        Dim po As Integer = box.SelectionStart
        If box.SelectedText.Length > 0 Then
            box.Text = box.Text.Remove(box.SelectionStart, box.SelectedText.Length)
        End If
        ' The same steps as the letter keys, inserting a space at the saved caret position.
        box.Text = edittext(box.Text, " ", po, box.Text.Length)
        box.Select()
        box.SelectionStart = po
        keyboardTyped(box)
    End Sub

    ''' <summary>
    ''' Acts as the Enter key of the box being edited, as keyenter says: 0 customer field, 1 scan
    ''' box, 2 description, 3 price, 4 tax, 5 quantity, 6 find box.
    ''' </summary>
    Private Sub enterKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles enterKey.MouseDown
        If Eboxtext Is Nothing Then Exit Sub
        enterKey.BackColor = Color.LightGoldenrodYellow
        Select Case keyenter
            Case 0
                nameBoxs_KeyDown(Eboxtext, New KeyEventArgs(Keys.Enter))
            Case 1
                scanBox_KeyUp(scanBox, New KeyEventArgs(Keys.Enter))
            Case 2
                TextBox1_KeyDown(Eboxtext, New KeyEventArgs(Keys.Enter))
            Case 3
                priceBox1_KeyDown(Eboxtext, New KeyEventArgs(Keys.Enter))
            Case 4
                TaxBox1_KeyDown(Eboxtext, New KeyEventArgs(Keys.Enter))
            Case 5
                QtyBox1_KeyDown(Eboxtext, New KeyEventArgs(Keys.Enter))
            Case 6
                findbox_KeyDown(Eboxtext, New KeyEventArgs(Keys.Enter))
        End Select
    End Sub

    ''' <summary>
    ''' A key typed on the keyboard looks the part up on the scan box's KeyUp; text typed with the
    ''' on-screen keys gets the same look-up, so that their Enter adds the part shown.
    ''' </summary>
    Private Sub keyboardTyped(ByVal box As TextBox)
        If box Is scanBox And posmode = 1 Then scanBoxpartfind()
    End Sub

#End Region

#Region " Form "

    Private Sub pointForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' A minimised form has an empty client area, which a gradient brush does not accept.
        If Me.ClientRectangle.Width < 1 Or Me.ClientRectangle.Height < 1 Then Exit Sub
        Using brush As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.FromArgb(236, 242, 250), Color.FromArgb(196, 214, 236), System.Drawing.Drawing2D.LinearGradientMode.Vertical)
            e.Graphics.FillRectangle(brush, Me.ClientRectangle)
        End Using
    End Sub

    ''' <summary>
    ''' The find fields and "back to scan" are stored only by savefindsetBut; a click just sends
    ''' the focus back, as the other option boxes do.
    ''' </summary>
    Private Sub findFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles partnumCk.Click, descripCk.Click, catalogCk.Click, groupCk.Click, noteCk.Click, FindRetCk.Click
        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

#End Region

End Class
