' Lets the user search a customer list and pick a customer, and provides an on-screen keyboard for
' typing into the two search boxes. findBut opens the search panel. findOkBut starts a new search
' over the whole list, and SubFindBut narrows the current results. Both set FindText, FindLett,
' the mode CUSTfindList and the flag subfind before calling custForm_VisibleChanged. finddatasub
' uses that shared state to refill custtemparay0 from position 1 to custtempendi, and
' GetDataStringf builds the text it searches from the ticked field check boxes. Selectbut maps a
' row in custlist back to custtemparay0 to load the chosen record, while the keyboard handlers
' edit whichever box Eboxtext last pointed at.
Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves each field check box as "1" or "0" in posCompSetup0, then writes the setup record to a
    ''' file named per computer. GetDataStringf reads the check boxes themselves, not these flags,
    ''' so the flags only matter for what gets stored.
    ''' </summary>
    Private Sub findsavebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findsavebut.Click
        If FirstCk.Checked = True Then
            posCompSetup0.findFirstName0 = "1"
        Else
            posCompSetup0.findFirstName0 = "0"
        End If

        If NameCk.Checked = True Then
            posCompSetup0.findName0 = "1"
        Else
            posCompSetup0.findName0 = "0"
        End If
        If AddCk.Checked = True Then
            posCompSetup0.findAddress0 = "1"
        Else
            posCompSetup0.findAddress0 = "0"
        End If

        If cityCk.Checked = True Then
            posCompSetup0.findCity0 = "1"
        Else
            posCompSetup0.findCity0 = "0"
        End If

        If PostCk.Checked = True Then
            posCompSetup0.findPostCode0 = "1"
        Else
            posCompSetup0.findPostCode0 = "0"
        End If

        If PhCk.Checked = True Then
            posCompSetup0.findPhone0 = "1"
        Else
            posCompSetup0.findPhone0 = "0"
        End If

        If ContactCk.Checked = True Then
            posCompSetup0.findContact0 = "1"
        Else
            posCompSetup0.findContact0 = "0"
        End If

        If SpareCk.Checked = True Then
            posCompSetup0.findSpare0 = "1"
        Else
            posCompSetup0.findSpare0 = "0"
        End If

        If CodeCk.Checked = True Then
            posCompSetup0.findCode0 = "1"
        Else
            posCompSetup0.findCode0 = "0"
        End If

        If MobCk.Checked = True Then
            posCompSetup0.findmob0 = "1"
        Else
            posCompSetup0.findmob0 = "0"
        End If

        If EmailCk.Checked = True Then
            posCompSetup0.findemail0 = "1"
        Else
            posCompSetup0.findemail0 = "0"
        End If

        ' The file name is built by joining the parts, so a computer value of 3 gives
        ' "posSetup3.fil".
        saveone("posSetup" & computer & ".fil", 0, 1, 17, posCompSetupln)

    End Sub

    Private Sub findBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findBut.Click
        ' Disabling butPanel blocks the main buttons while the panel is open; FindExitBut,
        ' findOkBut and SubFindBut each enable it again.
        subfind = 0
        butPanel.Enabled = False
        findPanel.Visible = True
        ' The "&7" and "&8" prefixes make 7 and 8 the access keys for these two boxes, matching
        ' the numbering of the other check boxes. Their captions come from the setup names.
        SpareCk.Text = "&7 " & Trim(AllSetup0.InvSpareName0)
        CodeCk.Text = "&8 " & Trim(AllSetup0.InvCodeName0)
        ' Selecting the old search text means the next typing replaces it rather than adding to
        ' it.
        findTextBox.SelectAll()
        findTextBox.Select()
    End Sub

    ''' <summary>
    ''' Closes the panel without touching FindText, FindLett or the list, so the current results
    ''' stay on screen.
    ''' </summary>
    Private Sub FindExitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindExitBut.Click
        custlist.Enabled = True
        butPanel.Enabled = True
        findPanel.Visible = False
    End Sub

    Private Sub findOkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findOkBut.Click

        custlist.Enabled = True
        butPanel.Enabled = True
        findPanel.Visible = False

        ' Both inputs are trimmed and upper-cased, and finddatasub upper-cases the record text
        ' before comparing, so matching ignores case.
        FindText = UCase(Trim(findTextBox.Text))
        FindLett = UCase(Trim(findLetBox.Text))

        ' The three tests below never overlap, so the default of 1 only survives when both boxes
        ' hold text. For example, text "SMI" with no letters gives mode 2, letters "AB" alone
        ' gives mode 3, and both blank gives mode 0.
        CUSTfindList = 1
        If FindText <> "" And FindLett = "" Then CUSTfindList = 2
        If FindLett <> "" And FindText = "" Then CUSTfindList = 3
        If FindText = "" And FindLett = "" Then CUSTfindList = 0
        ' A subfind of 0 makes finddatasub search the full list, not the previous results.
        subfind = 0
        custForm_VisibleChanged(0, e)
    End Sub


    ''' <summary>
    ''' Works like findOkBut except that subfind is 1, so the search runs over the current results
    ''' in custtemparay0 and narrows them further.
    ''' </summary>
    Private Sub SubFindBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubFindBut.Click
        custlist.Enabled = True
        butPanel.Enabled = True
        findPanel.Visible = False
        FindText = UCase(Trim(findTextBox.Text))
        FindLett = UCase(Trim(findLetBox.Text))

        CUSTfindList = 1
        If FindText <> "" And FindLett = "" Then CUSTfindList = 2
        If FindLett <> "" And FindText = "" Then CUSTfindList = 3
        If FindText = "" And FindLett = "" Then CUSTfindList = 0
        subfind = 1
        custForm_VisibleChanged(0, e)
    End Sub


    ''' <summary>
    ''' Refills custtemparay0 in place, keeping entries from 1 to custtempendi. Each pass adds at
    ''' most one entry per record read, so a write never lands at a position past the one being
    ''' read, and entries not yet read are never overwritten, even when the source is custtemparay0
    ''' itself.
    ''' </summary>
    Sub finddatasub()

        Dim custendm As Integer

        ' custendm is read before the mode blocks reset custtempendi. In a refine it therefore
        ' holds the previous result count, which bounds the loop.
        If subfind = 0 Then
            custendm = custendi
            ReDim findaray0(custendm)
            findaray0 = custaray0
        Else
            custendm = custtempendi
            ReDim findaray0(custendm)
            findaray0 = custtemparay0
        End If

        ' Mode 0 rebuilds the plain list from the source, drops records with blank names and puts
        ' back the normal title and Exit button.
        If CUSTfindList = 0 Then
            custtempendi = 0
            toplabel.Text = "SELECT CUSTOMER "
            exitbut.Text = "E&xit"
            exitbut.BackColor = Color.Transparent
            For I = 1 To custendm
                If Trim(findaray0(I).name0) <> "" Then
                    custtempendi = custtempendi + 1
                    custtemparay0(custtempendi) = findaray0(I)
                End If
            Next
        End If

        If CUSTfindList = 1 Then
            custtempendi = 0
            toplabel.Text = "CUSTOMER FIND MODE"
            exitbut.Text = "E&xit Find"
            exitbut.BackColor = Color.Coral
            ' A find starts the full list at index 2, so record 1 never appears in its results; a
            ' refine (subfind 1) starts the earlier results at index 1. Only the unfiltered list
            ' (mode 0, from index 1) shows record 1.
            For I = 2 - subfind To custendm
                ' FindLett is a set of allowed first letters. For example, "ABM" keeps names
                ' starting with A, B or M. Both sides are upper-cased, so case is ignored. A blank
                ' name has no first letter and is left out.
                If Trim(findaray0(I).name0) <> "" And InStr(FindLett, UCase(Mid(findaray0(I).name0, 1, 1))) > 0 Then
                    ' GetDataStringf(I) reads findaray0(I), the same record the loop is testing.
                    ' FindText may appear anywhere in the joined text, even across a field
                    ' boundary. For example, with Name and City ticked, "SMITH" and "LONDON" join
                    ' into "SMITHLONDON", so "HLON" matches. With no field ticked the text is
                    ' empty and no record matches.
                    If InStr(UCase(GetDataStringf(I)), FindText) > 0 Then
                        custtempendi = custtempendi + 1
                        custtemparay0(custtempendi) = findaray0(I)
                    End If
                End If
            Next
        End If

        ' Text-only search: every record with a non-blank name whose ticked fields contain
        ' FindText is kept.
        If CUSTfindList = 2 Then
            custtempendi = 0
            toplabel.Text = "FIND MODE"
            exitbut.Text = "E&xit Find"
            exitbut.BackColor = Color.OrangeRed

            For I = 2 - subfind To custendm
                If Trim(findaray0(I).name0) <> "" Then
                    If InStr(UCase(GetDataStringf(I)), FindText) > 0 Then
                        custtempendi = custtempendi + 1
                        custtemparay0(custtempendi) = findaray0(I)
                    End If
                End If
            Next
        End If

        ' Letters-only search: GetDataStringf is not called, so the field check boxes have no
        ' effect here.
        If CUSTfindList = 3 Then
            custtempendi = 0
            toplabel.Text = "FIND MODE"
            exitbut.Text = "E&xit Find"
            exitbut.BackColor = Color.Coral
            For I = 2 - subfind To custendm
                If Trim(findaray0(I).name0) <> "" And InStr(FindLett, UCase(Mid(findaray0(I).name0, 1, 1))) > 0 Then
                    custtempendi = custtempendi + 1
                    custtemparay0(custtempendi) = findaray0(I)
                End If
            Next
        End If


    End Sub


    ''' <summary>
    ''' Joins the ticked fields with no separators between them. Address, City and Postcode each add
    ''' both the normal field and the D field. The caller upper-cases the result.
    ''' </summary>
    Function GetDataStringf(ByVal I As Integer) As String
        GetDataStringf = ""

        If FirstCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).first0
        If NameCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).name0
        If AddCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).add0
        If AddCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).Dadd0
        If cityCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).city0
        If cityCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).Dcity0
        ' Each postcode is padded with spaces and then cut to the length of FindText, so only its
        ' first characters count. For example, with FindText "AB1" the postcode "AB12 3CD" adds
        ' "AB1", and a blank postcode adds three spaces.
        If PostCk.Checked = True Then GetDataStringf = GetDataStringf & Mid(findaray0(I).post0 & Space(50), 1, Len(FindText))
        If PostCk.Checked = True Then GetDataStringf = GetDataStringf & Mid(findaray0(I).Dpost0 & Space(50), 1, Len(FindText))

        If PhCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).ph0
        If ContactCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).contact0
        If SpareCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).spare10
        If CodeCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).code0
        If MobCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).MOB0
        If EmailCk.Checked = True Then GetDataStringf = GetDataStringf & findaray0(I).email0

    End Function

    Private Sub findTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles findTextBox.KeyDown
        ' SuppressKeyPress stops each handled key from reaching the text box, so Enter inserts
        ' nothing and the arrows don't move the caret inside the box.
        If e.KeyData = Keys.Enter Then
            findOkBut_Click(Nothing, Nothing)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            findLetBox.Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            ' Up moves to the previous control in tab order, wrapping around and skipping controls
            ' that can't take focus.
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub findLetBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles findLetBox.KeyDown
        If e.KeyData = Keys.Enter Then
            findOkBut_Click(Nothing, Nothing)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            ' Down and Up step forward and back through the tab order, wrapping at the ends.
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub custForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the search panel when it is open and otherwise runs texitbut. In WinForms
        ' the form only gets these keys while a child control has focus if KeyPreview is on.
        If e.KeyData = Keys.Escape Then
            If findPanel.Visible = True Then
                FindExitBut_Click(0, e)
                e.SuppressKeyPress = True
            Else
                texitbut_Click(0, e)
                e.SuppressKeyPress = True
            End If
        End If

        If e.KeyData = Keys.F1 Then
            helpBut_Click(0, e)
            e.SuppressKeyPress = True

        End If
    End Sub

    Private Sub Selectbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Selectbut.Click
        ' An empty list gives a beep and selects nothing.
        If custlist.Items.Count < 1 Then Beep() : Exit Sub
        Timer1.Enabled = False
        custlistindex = custlist.FocusedItem.Index
        ' A row must have both focus and selection highlight. custlist_Click sets the selection on
        ' the focused row, which usually meets this check.
        If custlist.FocusedItem.Selected = False Then MsgBox("The Last Customer Clicked was not Highlighted with Focus." & vbCr & "Please Click and Highlight the Last Customer Even if it looks ok.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Invoice list ") : Exit Sub

        If custlist.SelectedIndices.Count > 1 Then
            MsgBox("More than one Customer was selected", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' List rows count from 0 while custtemparay0 counts from 1, so the third row (index 2)
        ' maps to custtemparay0(3).
        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        ' A customer number that is blank or not numeric gives 0 and is treated as record 1.
        ' Record 1 is copied from custaray0 in memory, and any other record is read from the data
        ' file.
        If custrecnum = 0 Then custrecnum = 1
        If custrecnum = 1 Then
            custrec0 = custaray0(1)
        Else
            loadone("ANamedata.bw1", 0, custrecnum, 10, custln)
        End If
        ' The form is hidden rather than closed, so it and its state remain.
        Me.Hide()
    End Sub

    Private Sub custlist_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles custlist.Click
        ' On Error Resume Next lets the handler run on past any failed line without raising an
        ' error.
        On Error Resume Next
        Dim I As Integer = custlist.FocusedItem.Index
        custlist.FocusedItem.Selected = True
        ' Uses the same row-to-position mapping as Selectbut, where row index + 1 gives the
        ' custtemparay0 entry.
        custrecnum = Val(custtemparay0(I + 1).custnum0)

    End Sub

    Private Sub FirstCk_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstCk.Enter, NameCk.Enter, AddCk.Enter, cityCk.Enter, PostCk.Enter, PhCk.Enter, EmailCk.Enter, FirstCk.MouseEnter, NameCk.MouseEnter, AddCk.MouseEnter, cityCk.MouseEnter, PostCk.MouseEnter, PhCk.MouseEnter, EmailCk.MouseEnter, ContactCk.MouseEnter, SpareCk.MouseEnter, MobCk.MouseEnter, CodeCk.MouseEnter, CodeCk.Enter, ContactCk.Enter, SpareCk.Enter, MobCk.Enter
        ' Shows the Tag text of the check box as help whenever it gets focus or the mouse passes
        ' over it. sender is used late-bound.
        helpbox.Text = sender.tag

    End Sub

    Private Sub PhBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PhBox.MouseClick, mobbox.MouseClick, FaxBox.MouseClick
        ' Copies the shown number, trimmed, with one space added after it.
        Clipboard.Clear()
        Clipboard.SetText(Trim(sender.text) & " ")
    End Sub

    Private Sub PhBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PhBox.MouseEnter, mobbox.MouseEnter, FaxBox.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    Private Sub custlist_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles custlist.MouseDoubleClick
        Selectbut_Click(" ", e)
    End Sub

    Private Sub PhBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PhBox.MouseDoubleClick, mobbox.MouseDoubleClick, FaxBox.MouseDoubleClick
        ' Double-clicking a number dials it using the phone port and baud rate from pinSetup0.
        DialComPort(Trim(pinSetup0.PhComPort0), Trim(pinSetup0.PhBaudRate0), sender.text)
    End Sub

    ''' <summary>
    ''' Shared handler for the letter and digit keys. It highlights the key, deletes any selected
    ''' text, inserts the key caption at the old caret position through edittext and sets the caret
    ''' back to that position. Eboxtext must already point at a box, which the two Enter handlers
    ''' set.
    ''' </summary>
    Private Sub keysNorm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label62.MouseDown, key11.MouseDown, key12.MouseDown, Label57.MouseDown, key13.MouseDown, Label54.MouseDown, key16.MouseDown, key15.MouseDown, key14.MouseDown, key10.MouseDown, key9.MouseDown, key2.MouseDown, key22.MouseDown, key3.MouseDown, key24.MouseDown, key26.MouseDown, key21.MouseDown, key8.MouseDown, key25.MouseDown, key7.MouseDown, key20.MouseDown, key6.MouseDown, key4.MouseDown, key19.MouseDown, key18.MouseDown, Label23.MouseDown, key1.MouseDown, key5.MouseDown, key17.MouseDown, key23.MouseDown, Nkey3.MouseDown, Nkey2.MouseDown, Nkey1.MouseDown, Nkey6.MouseDown, Nkey5.MouseDown, Nkey4.MouseDown, Nkey9.MouseDown, Nkey8.MouseDown, Nkey7.MouseDown, Label56.MouseDown, Nkey0.MouseDown
        sender.BackColor = Color.LightGoldenrodYellow
        Dim po As Integer = Eboxtext.SelectionStart
        If Eboxtext.SelectedText.Length > 0 Then
            Eboxtext.Text = Eboxtext.Text.Remove(Eboxtext.SelectionStart, Eboxtext.SelectedText.Length)
        End If
        pkey = sender.text
        Eboxtext.Text = edittext(Eboxtext.Text, sender.text, po, Eboxtext.Text.Length)
        Eboxtext.Select()
        Eboxtext.SelectionStart = po
    End Sub

    Private Sub capskey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles capskey.MouseDown
        capskey.BackColor = Color.LightGoldenrodYellow
        ' Only key1's caption decides the direction. "A" switches all 26 letter keys to lower
        ' case, and any other caption switches them to upper case.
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

    Private Sub capskey_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClearKey.MouseUp, RightKey.MouseUp, LeftKey.MouseUp, DelKey.MouseUp, Label62.MouseUp, Spacekey.MouseUp, key11.MouseUp, key12.MouseUp, Label57.MouseUp, key13.MouseUp, Label54.MouseUp, key16.MouseUp, key15.MouseUp, key14.MouseUp, key10.MouseUp, key9.MouseUp, key2.MouseUp, key22.MouseUp, key3.MouseUp, key24.MouseUp, key26.MouseUp, key21.MouseUp, key8.MouseUp, key25.MouseUp, key7.MouseUp, key20.MouseUp, key6.MouseUp, key4.MouseUp, key19.MouseUp, key18.MouseUp, Label23.MouseUp, key1.MouseUp, Spacekey1.MouseUp, key5.MouseUp, key17.MouseUp, key23.MouseUp, capskey.MouseUp, Nkey3.MouseUp, Nkey2.MouseUp, Nkey1.MouseUp, Nkey6.MouseUp, Nkey5.MouseUp, Nkey4.MouseUp, Nkey9.MouseUp, Nkey8.MouseUp, Nkey7.MouseUp, backkey.MouseUp, Label56.MouseUp, Nkey0.MouseUp
        ' Every key, including the special ones, goes back to transparent when released, undoing
        ' its MouseDown highlight.
        sender.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Backspace. Any selection is dropped by moving the caret to the end instead of being deleted.
    ''' </summary>
    Private Sub backkey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles backkey.MouseDown

        backkey.BackColor = Color.LightGoldenrodYellow
        If Eboxtext.SelectedText.Length > 0 Then Eboxtext.Select(Eboxtext.Text.Length, 0)

        Dim textl, textr As String
        textl = ""
        textr = ""
        pkey = ""
        Dim pos As Integer = Eboxtext.SelectionStart
        If pos < 1 Then Exit Sub
        ' SelectionStart counts from 0 while Mid counts from 1, so this removes the character left
        ' of the caret. For example, in "ABCD" with pos 2, textl is "A", textr is "CD", the result
        ' is "ACD" and the caret moves to 1.
        textl = Mid(Eboxtext.Text, 1, pos - 1)
        If pos < Eboxtext.Text.Length Then textr = Mid(Eboxtext.Text, pos + 1, Eboxtext.Text.Length - pos)
        Eboxtext.Text = textl & textr
        pos -= 1
        Eboxtext.Select()
        Eboxtext.SelectionStart = pos
    End Sub

    ''' <summary>
    ''' Delete removes the selection if there is one, and otherwise the character right of the
    ''' caret.
    ''' </summary>
    Private Sub DelKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DelKey.MouseDown
        DelKey.BackColor = Color.LightGoldenrodYellow
        Dim textl, textr As String
        Dim pos As Integer = Eboxtext.SelectionStart
        If Eboxtext.SelectedText.Length > 0 Then
            Eboxtext.Text = Eboxtext.Text.Remove(Eboxtext.SelectionStart, Eboxtext.SelectedText.Length)
        Else
            textl = ""
            textr = ""
            pkey = ""
            If pos > Eboxtext.Text.Length Then Exit Sub
            ' For example, in "ABCD" with pos 2, textl is "AB", textr is "D" and the result is
            ' "ABD". At the end of the text textr stays empty, so nothing changes.
            textl = Mid(Eboxtext.Text, 1, pos)
            If pos < Eboxtext.Text.Length Then textr = Mid(Eboxtext.Text, pos + 2, Eboxtext.Text.Length - pos - 1)
            Eboxtext.Text = textl & textr
            Eboxtext.Select()
            Eboxtext.SelectionStart = pos
        End If
    End Sub

    Private Sub LeftKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LeftKey.MouseDown
        ' A selection collapses to the start of the text, and the pos < 1 test then stops the
        ' caret there.
        If Eboxtext.SelectedText.Length > 0 Then Eboxtext.Select(0, 0)
        LeftKey.BackColor = Color.LightGoldenrodYellow
        Dim pos As Integer = Eboxtext.SelectionStart
        If pos < 1 Then Exit Sub
        pos -= 1
        Eboxtext.Select()
        Eboxtext.SelectionStart = pos
    End Sub

    Private Sub RightKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RightKey.MouseDown
        ' A selection collapses to the end of the text before the caret moves one step right.
        If Eboxtext.SelectedText.Length > 0 Then Eboxtext.Select(Eboxtext.Text.Length, 0)

        RightKey.BackColor = Color.LightGoldenrodYellow
        Dim pos As Integer = Eboxtext.SelectionStart
        If pos > Eboxtext.Text.Length Then Exit Sub
        pos += 1
        Eboxtext.Select()
        Eboxtext.SelectionStart = pos
    End Sub

    Private Sub ClearKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClearKey.MouseDown
        ClearKey.BackColor = Color.LightGoldenrodYellow
        ' pkey is also cleared by backspace, delete and Enter.
        pkey = ""
        Eboxtext.Text = ""
        Eboxtext.Select()
    End Sub

    Private Sub SpaceKey_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Spacekey.MouseDown, Spacekey1.MouseDown
        sender.BackColor = Color.LightGoldenrodYellow
        ' Works like the letter keys, but always inserts one space.
        Dim po As Integer = Eboxtext.SelectionStart
        If Eboxtext.SelectedText.Length > 0 Then
            Eboxtext.Text = Eboxtext.Text.Remove(Eboxtext.SelectionStart, Eboxtext.SelectedText.Length)
        End If
        pkey = " "
        Eboxtext.Text = edittext(Eboxtext.Text, " ", po, Eboxtext.Text.Length)
        Eboxtext.Select()
        Eboxtext.SelectionStart = po
    End Sub

    Private Sub enter_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles enterKey.MouseDown
        pkey = ""
        ' The on-screen Enter runs the search while the panel is open and otherwise selects the
        ' focused customer.
        If findPanel.Visible = True Then findOkBut_Click(Nothing, Nothing) Else Selectbut_Click(Nothing, Nothing)
    End Sub

    Private Sub findTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findTextBox.Enter
        ' Points the on-screen keyboard at this box. Eboxtext keeps pointing at it until
        ' findLetBox gets focus.
        Eboxtext = sender
    End Sub

    Private Sub findLetBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findLetBox.Enter
        Eboxtext = sender
    End Sub

End Class
