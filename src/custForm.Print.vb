' Prints the current customer record and a paged customer list, and handles keyboard and mouse
' work on the customer list. All drawing goes through PrintText, PrintLine and PrintRectangle,
' which use the shared PFont and PDraw settings, so each routine sets font and pen before it draws
' and puts back Arial 8 plain when it ends. printlist is called once per page: J and pageNum keep
' their values between calls, and PrintTopBox draws each page header. On the list, KeyUp and
' MouseDown start Timer1. Its Tick stops the timer, fills the detail boxes from the focused entry
' and reloads the memo when the customer number changes.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Security.Permissions
Imports System.Threading
Imports System.Drawing.Printing
Partial Public Class custForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Draws custrec0 as a block that starts at y=30, with TopP moving down 15 to 17 units per row.
    ''' Several fields share a row, with labels at x=630 and values at x=665 beside the left-hand
    ''' text.
    ''' </summary>
    Sub Printcust(ByVal e As System.Object)

        ' An error jumps to PrintError, which ends the sub without the font reset at the end, so
        ' later drawing keeps whatever font was set when the error happened.
        On Error GoTo PrintError
        Dim TopP As Integer
        Dim textx As String
        TopP = 30




        PFontSize = 9
        PFontName = "Arial"
        PFontBold = True
        PFontItalic = True
        ' Val then Format "0" drops leading zeros, so a stored "00042" prints as 42.
        textx = "Customer No: " + Format((Val(custrec0.custnum0)), "0")

        PrintText(e, textx, 30, TopP)

        PFontItalic = False

        TopP = TopP + 17
        PFontSize = 10
        textx = UCase(Trim(custrec0.name0)) & "  " & Trim(custrec0.first0)

        PrintText(e, textx, 30, TopP)


        textx = Trim(custrec0.contact0)

        PrintText(e, textx, 760, TopP, False)


        PFontSize = 9
        PFontBold = False
        TopP = TopP + 17


        textx = Trim(custrec0.add0) & "   " & Trim(custrec0.city0) & "   " & Trim(custrec0.post0)
        PrintText(e, textx, 30, TopP)


        ' The label and the value are guarded by two checks of the same condition, and both land
        ' on the address row.
        If Trim(custrec0.ph0) <> "" Then

            textx = "Ph "

            PrintText(e, textx, 630, TopP)
        End If
        If Trim(custrec0.ph0) <> "" Then

            textx = Trim(custrec0.ph0)

            PrintText(e, textx, 665, TopP)
        End If
        ' TopP moves down 15 even when no phone was printed, so a blank phone still leaves the
        ' row's height.
        TopP = TopP + 15

        ' The delivery address is printed only when its three trimmed fields, joined with two
        ' spaces, differ from the postal ones joined the same way, so a difference in leading or
        ' trailing spaces alone does not print it. Fax shares this row.
        If Trim(custrec0.add0) & "  " & Trim(custrec0.city0) & "  " & Trim(custrec0.post0) <> Trim(custrec0.Dadd0) & "  " & Trim(custrec0.Dcity0) & "  " & Trim(custrec0.Dpost0) Then

            textx = Trim(custrec0.Dadd0) & "   " & Trim(custrec0.Dcity0) & "   " & Trim(custrec0.Dpost0)
            PrintText(e, textx, 30, TopP)

        End If

        If Trim(custrec0.fax0) <> "" Then
            textx = "Fax "
            PrintText(e, textx, 630, TopP)
        End If
        If Trim(custrec0.fax0) <> "" Then

            textx = Trim(custrec0.fax0)

            PrintText(e, textx, 665, TopP)
        End If
        ' Mobile and email share the next row.
        TopP = TopP + 15

        If Trim(custrec0.MOB0) <> "" Then
            textx = "Mob "
            PrintText(e, textx, 630, TopP)
        End If
        If Trim(custrec0.MOB0) <> "" Then

            textx = Trim(custrec0.MOB0)

            PrintText(e, textx, 665, TopP)
        End If

        textx = Trim(custrec0.email0)

        PrintText(e, textx, 30, TopP)


        ' The extra row and its 15-unit step appear only if at least one of the three fields is
        ' non-blank, and each field keeps its own column (30, 300, 630/665).
        If Trim(custrec0.code0) <> "" Or Trim(custrec0.spare10) <> "" Or Trim(custrec0.taxnum0) <> "" Then


            TopP = TopP + 15
            If Trim(custrec0.code0) <> "" Then

                ' The caption comes from the form's own label text, so the printout uses whatever
                ' the label shows.
                textx = Trim(CodeLabel.Text) + " = " & Trim(custrec0.code0)
                PrintText(e, textx, 30, TopP)

            End If
            If Trim(custrec0.spare10) <> "" Then

                textx = Trim(spareLabel.Text) + " = " & Trim(custrec0.spare10)
                PrintText(e, textx, 300, TopP)

            End If
            If Trim(custrec0.taxnum0) <> "" Then
                textx = "ABN "
                PrintText(e, textx, 630, TopP)
            End If
            If Trim(custrec0.taxnum0) <> "" Then

                textx = Trim(custrec0.taxnum0)

                PrintText(e, textx, 665, TopP)
            End If
        End If
        TopP = TopP + 5
        If Trim(memo0.TextMemo0) <> "" Then
            TopP = TopP + 15
            PFontBold = True
            textx = "MEMO : "
            PrintText(e, textx, 30, TopP)
            PFontBold = False
            TopP = TopP + 15

            TextLongprint(e, Trim(memo0.TextMemo0), 730, 30, TopP, 5, 14, 0)
        End If

        ' Notes are printed only when P is 0 and notes are non-blank, under a 0.5-width rule 5
        ' units below TopP.
        If P = 0 Then
            If Trim(notes0.TextNotes0) <> "" Then
                PDrawWidth = 0.5
                PrintLine(e, 30, TopP + 5, 765, TopP + 5)

                TopP = TopP + 15
                PFontBold = True
                textx = "NOTES : "
                PrintText(e, textx, 30, TopP)
                ' Notes print in Courier New. Bold is cleared after TextLongprint, and the font
                ' name goes back to Arial only after the closing rule.
                PFontName = "Courier New"
                TopP = TopP + 15
                TextLongprint(e, Trim(notes0.TextNotes0), 730, 30, TopP, 100, 14, 0)
                PFontBold = False

            End If
        End If

        ' The closing rule is followed by the return to Arial 8 plain, pen width 0.25 and pageNum
        ' 0, which is the state that PrintTopBox and printlist then read.
        TopP = TopP + 15
        PDrawWidth = 1

        PrintLine(e, 30, TopP, 765, TopP)
        PDrawWidth = 1
        PFontName = "Arial"

        PFontSize = 8
        PFontBold = False
        PFontItalic = False
        PDrawWidth = 0.25
        pageNum = 0

        custlist.Focus()
        Exit Sub

PrintError:  'when the document is not printing properly
        ' The message shows J, which this sub never changes.
        MsgBox("line" & Str(J) + " Error in document " + Str(Err.Number) + Err.Description)

    End Sub
    ''' <summary>
    ''' Draws the page header in a filled box. Every x is shifted by w, and the caption is centred
    ''' on 390+w by subtracting half its measured width. For example, a caption 200 wide at w=0
    ''' starts at 290.
    ''' </summary>
    Sub PrintTopBox(ByVal e As System.Object, ByVal captions As String, ByVal w As Integer)

        PDrawWidth = 0.5
        PForeColor = Color.Black
        PFillColor = Color.DarkGray
        PrintRectangle(e, w + 25, 10, 720, 48, 0, 5)
        PFontName = "times new roman"
        PFontUnderline = False
        PForeColor = Color.Black
        PFontItalic = False
        PFontSize = 16
        PFontBold = True
        Dim Tw As Integer
        Tw = TextWidth(e, captions)
        PrintText(e, captions, 390 + w - (Tw / 2), 18)
        PFontSize = 8

        PFontBold = False

        Dim tx As String
        ' The first heading entry goes at the left and the long date at the right, both on the row
        ' at y=42.
        tx = Trim(HEAD0(1).textdata0)
        PrintText(e, tx, 35 + w, 42)
        tx = Format(Now, "Long Date")
        PrintText(e, tx, 735 + w, 42, False)
        ' Str gives a leading space for non-negative numbers, so 2 prints as "PAGE 2". pageNum is
        ' read as it stands, and printlist raises it only after this header is drawn.
        tx = "PAGE" & Str(pageNum)
        PrintText(e, tx, 35 + w, 11)

    End Sub
    ''' <summary>
    ''' Prints one page of the list per call, either every entry or only the selected ones when CNT
    ''' is MsgBoxResult.Yes.
    ''' </summary>
    Sub printlist(ByVal e As System.Object)

        ' A J of 0 becomes 1 because the entries are counted from 1, and later calls keep the J
        ' left by the page before.
        If J = 0 Then
            J = 1
        End If

        On Error GoTo PrintError
        Dim TopP As Integer
        Dim textx As String


        ' In selected-only mode the caption gets a "Selected " prefix, and the count at the end
        ' comes from the selection.
        If CNT = MsgBoxResult.Yes Then
            PrintTopBox(e, "Selected " + BCaseF(LCase(toplabel.Text)), 0)
        Else

            PrintTopBox(e, BCaseF(LCase(toplabel.Text)), 0)
        End If
        PFontSize = 10
        PFontBold = True
        PFontItalic = True

        TopP = 70


        textx = "Name"
        PrintText(e, textx, 40, TopP)

        textx = "Address"
        PrintText(e, textx, 250, TopP)
        ' The column headings follow the two layouts in PrintListLine: with P at 0, email and
        ' contact sit at 660; otherwise contact sits at 565 with its own column rule.
        If P = 0 Then
            textx = "Email / Contact"
            PrintText(e, textx, 535, TopP)
            textx = "Numbers"
            PrintText(e, textx, 680, TopP)

        Else
            textx = "Contact"
            PrintText(e, textx, 480, TopP)
            textx = "Mobile"
            PrintText(e, textx, 585, TopP)
            textx = "Phone / Fax"
            PrintText(e, textx, 670, TopP)

        End If

        TopP = TopP + 20
        PDrawWidth = 1.5
        PrintLine(e, 30, TopP, 765, TopP)
        PDrawWidth = 1
        PFontName = "Arial"

        PFontSize = 8
        PFontBold = False
        PFontItalic = False
        ' Entries start at y=95. PrintListLine adds 43 per entry when P is 0 and 30 otherwise, so
        ' a page breaks after 23 entries (95+43×23=1084) or after 32 (95+30×32=1055).
        TopP = TopP + 5
        PFontSize = 8
        If CNT = MsgBoxResult.Yes Then
            ' In selected-only mode, list item J - 1 matches array entry J, since the
            ' ListView counts from 0 and custtemparay0 from 1.
            While J <= custtempendi
                If custlist.Items(J - 1).Selected Then
                    ' PrintListLine takes TopP by reference and moves it down past the entry and
                    ' its separator, which is what the 1050 check below reads.
                    PrintListLine(e, TopP, J)
                    ' J is advanced here because the jump to EndOfPage skips the increment below;
                    ' J keeps its value so the next page call resumes at the following entry.
                    If TopP > 1050 Then
                        J = J + 1
                        pageNum = pageNum + 1
                        GoTo EndOfPage
                    End If
                End If
                J = J + 1
            End While 'J
        Else

            While J <= custtempendi
                PrintListLine(e, TopP, J)
                J = J + 1

                ' The page breaks after the entry that crosses 1050, so an entry can end below
                ' that mark. A pageNum above 0 tells EndOfPage to print the continuation note
                ' instead of the total.
                If TopP > 1050 Then
                    pageNum = pageNum + 1
                    GoTo EndOfPage
                End If
            End While

        End If
        ' Reaching this point means the list is finished, and a pageNum of 0 makes EndOfPage
        ' print the total.
        pageNum = 0
' Column rules run from y=90, just under the heading rule, down to TopP. The rule at 565 appears
' only in the P not 0 layout, to match its contact column.
EndOfPage:  'end of page
        PDrawWidth = 0.25
        If P <> 0 Then
            PrintLine(e, 565, 90, 565, TopP)
        End If
        PrintLine(e, 660, 90, 660, TopP)
        ' TopP-2 is the spot where PrintListLine drew its last 0.25-width separator, so the bottom
        ' rule redraws it at width 1.
        TopP = TopP - 2
        PDrawWidth = 1
        PrintLine(e, 30, TopP, 765, TopP)
        PDrawWidth = 0.25
        ' The continuation page exits with J and pageNum kept and does not focus the list, so the
        ' next call carries on from the following entry.
        If pageNum > 0 Then
            TopP = TopP + 10
            textx = "*** MORE ON NEXT PAGE ***"
            PrintText(e, textx, 5, TopP)
            Exit Sub
        Else
            TopP = TopP + 10
            PFontBold = True

            If CNT = MsgBoxResult.Yes Then
                ' The selected total counts every selected item in the list, the same set the loop
                ' above prints.
                textx = "Total Listed =" & Str((custlist.SelectedIndices.Count))
                PrintText(e, textx, 300, TopP, False)
            Else
                textx = "Total Listed =" & Str((custtempendi))
                PrintText(e, textx, 300, TopP, False)
            End If
            PFontBold = False

        End If
        custlist.Focus()

        Exit Sub

PrintError: 'for when the document is not printing properly 
        MsgBox("line" + Str(J) + " Error in document " + Str(Err.Number) + Err.Description)
        ' pageNum is set to 0 here too, so the next header starts its numbering from 0.
        pageNum = 0

    End Sub
    ''' <summary>
    ''' Prints entry AC of custtemparay0 starting at T and moves T down by reference: 13+15+2=30
    ''' units when P is not 0, and 13+13+15+2=43 when P is 0. It ends with bold off.
    ''' </summary>
    Private Sub PrintListLine(ByVal e As System.Object, ByRef T As Integer, ByVal AC As Integer)
        ' prints one customer line of the list

        Dim textx As String
        ' The two Ifs test P not 0 and P equal to 0, so exactly one layout runs for each entry.
        If P <> 0 Then

            PFontBold = True
            textx = UCase(Trim(custtemparay0(AC).name0)) & "  " & Trim(custtemparay0(AC).first0)
            PrintText(e, textx, 30, T)

            textx = Trim(custtemparay0(AC).contact0)
            PrintText(e, textx, 565, T, False)

            PFontBold = False

            textx = Trim(custtemparay0(AC).MOB0)
            ' The mobile number, placed at 660, and the phone at 665 share the first row.
            PrintText(e, textx, 660, T, False)
            If Trim(custtemparay0(AC).ph0) <> "" Then
                textx = "P " & Trim(custtemparay0(AC).ph0)
                PrintText(e, textx, 665, T)

            End If

            T = T + 13


            textx = Trim(custtemparay0(AC).add0) & "  " & Trim(custtemparay0(AC).city0) & "  " & Trim(custtemparay0(AC).post0)
            PrintText(e, textx, 90, T)
            textx = "Cust. No: " & Format((Val(custtemparay0(AC).custnum0)), "0")
            PrintText(e, textx, 570, T)

            If Trim(custtemparay0(AC).fax0) <> "" Then
                textx = "F " & Trim(custtemparay0(AC).fax0)
                PrintText(e, textx, 665, T)

            End If

        End If
        If P = 0 Then

            PFontBold = True
            textx = UCase(Trim(custtemparay0(AC).name0)) & "  " & Trim(custtemparay0(AC).first0)
            PrintText(e, textx, 30, T)
            PFontBold = False

            textx = Trim(custtemparay0(AC).email0)
            PrintText(e, textx, 660, T, False)

            If Trim(custtemparay0(AC).ph0) <> "" Then
                textx = "P " & Trim(custtemparay0(AC).ph0)
                PrintText(e, textx, 665, T)

            End If

            T = T + 13


            textx = Trim(custtemparay0(AC).add0) & "  " & Trim(custtemparay0(AC).city0) & "  " & Trim(custtemparay0(AC).post0)
            PrintText(e, textx, 90, T)
            ' Val of a blank or non-numeric ActType0 is 0, so such entries print "Cust. No".
            If Val(custtemparay0(AC).ActType0) = 0 Then
                textx = "Cust. No: " & Format((Val(custtemparay0(AC).custnum0)), "0")
            Else
                textx = "Supp. No: " & Format((Val(custtemparay0(AC).custnum0)), "0")
            End If
            PrintText(e, textx, 570, T)

            If Trim(custtemparay0(AC).fax0) <> "" Then
                textx = "F " & Trim(custtemparay0(AC).fax0)
                PrintText(e, textx, 665, T)

            End If

            ' The third row is always reserved, even when no delivery address prints, because
            ' contact and mobile go on it.
            T = T + 13


            If Trim(custtemparay0(AC).add0) & "  " & Trim(custtemparay0(AC).city0) & "  " & Trim(custtemparay0(AC).post0) <> Trim(custtemparay0(AC).Dadd0) & "  " & Trim(custtemparay0(AC).Dcity0) & "  " & Trim(custtemparay0(AC).Dpost0) Then

                textx = Trim(custtemparay0(AC).Dadd0) & "  " & Trim(custtemparay0(AC).Dcity0) & "  " & Trim(custtemparay0(AC).Dpost0)
                PrintText(e, textx, 90, T)

            End If


            PFontBold = True
            textx = Trim(custtemparay0(AC).contact0)

            PrintText(e, textx, 660, T, False)
            PFontBold = False

            If Trim(custtemparay0(AC).MOB0) <> "" Then
                textx = "M " & Trim(custtemparay0(AC).MOB0)
                PrintText(e, textx, 665, T)

            End If
        End If

        T = T + 15

        PDrawWidth = 0.25
        PrintLine(e, 30, T, 765, T)
        T = T + 2
    End Sub

    Private Sub Tminbut_Click(sender As Object, e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Timer1 fires once per start, because the first step turns it off. KeyUp and MouseDown
    ''' restart it, so the detail boxes refresh after the list's focus has moved.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        On Error GoTo TickError
        Timer1.Enabled = False
        If custtempendi > 0 Then


            ' The array starts at 1, so list index 0 is entry 1. If no item has focus, the error
            ' goes to TickError, and Resume Next carries on with the next line.
            custlistindex = custlist.FocusedItem.Index
            mobbox.Text = Trim(custtemparay0(custlistindex + 1).MOB0)
            sparebox.Text = Trim(custtemparay0(custlistindex + 1).spare10)
            codebox.Text = Trim(custtemparay0(custlistindex + 1).code0)
            FaxBox.Text = Trim(custtemparay0(custlistindex + 1).fax0)
            PhBox.Text = Trim(custtemparay0(custlistindex + 1).ph0)
            ' The memo is reloaded only when the focused customer number differs from
            ' lastselected, so moving over the same entry again does not load it again.
            If Val(custtemparay0(custlistindex + 1).custnum0) <> lastselected Then
                loadone("ANameMemo.bw1", 0, CInt(Val(custtemparay0(custlistindex + 1).custnum0)), 11, 256)
                lastselected = Val(custtemparay0(custlistindex + 1).custnum0)
                MemoLabel.Text = "Memo: " + Trim(memo0.TextMemo0)
            End If
        End If
        ' On the first tick with starttag at 0, custInputForm is activated, and later ticks skip
        ' this.
        If starttag = 0 Then
            starttag = 1
            custInputForm.Activate()
        End If
        Exit Sub
TickError:
        Beep()
        MsgBox("error in timer tick")
        Resume Next

    End Sub

    ''' <summary>
    ''' rf is set to 1 by custlist MouseLeave and to 0 by totalPanel MouseEnter. The list is
    ''' refreshed on re-entry only when rf is 1 and windowsXP0 is "1". The help box shows the
    ''' sender's Tag.
    ''' </summary>
    Private Sub custlist_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles custlist.MouseEnter
        If rf = 1 And Utilfile0.windowsXP0 = "1" Then

            custlist.Refresh()
            rf = 0
        End If 'rf

        custlist.Focus()
        helpbox.Text = sender.tag
    End Sub

    ''' <summary>
    ''' Return runs Selectbut_Click with " " as sender. Up and Down clear the typed search. Every
    ''' other key, Return included, stops Timer1 until KeyUp starts it again.
    ''' </summary>
    Private Sub custlist_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles custlist.KeyDown
        If e.KeyData = Keys.Return Then
            Selectbut_Click(" ", e)
        End If 'key is return

        If e.KeyData = Keys.Up Then
            keysfind = ""
        ElseIf e.KeyData = Keys.Down Then
            keysfind = ""
        Else

            Timer1.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Type-ahead search: printable keys build up keysfind, and the first entry whose number or
    ''' name starts with it is focused and selected. Control and non-ASCII keys clear keysfind.
    ''' </summary>
    Private Sub custlist_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles custlist.KeyPress

CheckKey:
        If Asc((e.KeyChar)) < 32 Or Asc((e.KeyChar)) > 126 Then
            keysfind = ""

            Exit Sub
        End If 'key<32 or >126

        ' A leading "*" marks the sort column. If the sort column is not 1, the mark is stripped
        ' from that column (e.g. "*Phone" becomes "Phone") and put on column 1, and resetlistall
        ' then rebuilds the list before the search.
        If csort <> 1 Then
            custlist.Columns.Item(csort).Text = Mid(custlist.Columns.Item(csort).Text, 2, Len(custlist.Columns.Item(csort).Text) - 1)
            csort = 1
            custlist.Columns.Item(csort).Text = "*" & custlist.Columns.Item(csort).Text

            If custlist.Items.Count < 1 Then
                Beep()

                Exit Sub
            End If
            custlistindex = custlist.FocusedItem.Index
            custlistnum = custlistindex + 1

            custrecnum = Val(custtemparay0(custlistnum).custnum0)
            If custrecnum = 0 Then
                custrecnum = 1
            End If
            resetlistall()
        End If

        keysfind = keysfind & e.KeyChar


        For I = 1 To custtempendi

            ' For each entry the number is tried before the name. The number is zero-padded to
            ' five places, so "42" is compared with "00042"; the name is matched
            ' case-insensitively on its first Len(keysfind) characters.
            If Strings.Right("00000" & keysfind, 5) = custtemparay0(I).custnum0 Then

                custlistnum = I
                repeat = 0
                Exit For

            ElseIf Mid(UCase(custtemparay0(I).name0), 1, Len(keysfind)) = UCase(keysfind) Then
                custlistnum = I
                repeat = 0
                Exit For


            End If

        Next I

        If I = custtempendi + 1 Then

            If repeat = 1 Then
                keysfind = ""

                Beep()
                repeat = 0
                Exit Sub
            End If

            Beep()
            keysfind = ""

            repeat = 1
            GoTo CheckKey
        End If
        ' The key char is replaced with Chr(0) so that the list does not receive the typed
        ' character.
        e.KeyChar = Chr(0)
        custlistindex = custlistnum - 1
        ' MultiSelect is off while the match is focused and selected, and is turned back on
        ' afterwards.
        custlist.MultiSelect = False
        custlist.Items(custlistindex).Focused = True
        custlist.Items(custlistindex).Selected = True
        custlist.EnsureVisible(custlistindex)
        custlist.Focus()

        custlist.MultiSelect = True


    End Sub

    Private Sub custlist_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles custlist.KeyUp

        ' With no focused item, the failing lines are skipped, and the typed text is still shown
        ' and the timer still started.
        On Error Resume Next


        Dim recno As Integer
        recno = custlist.FocusedItem.Index

        ' The ListView counts from 0 and custtemparay0 from 1, hence recno + 1.
        custrecnum = Val(custtemparay0(recno + 1).custnum0)

        findLabel.Text = UCase(keysfind)
        Timer1.Enabled = True
    End Sub

    Private Sub custlist_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles custlist.MouseDown

        Timer1.Enabled = True

    End Sub

    Private Sub totalPanel_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles totalPanel.MouseEnter
        rf = 0

    End Sub
    Private Sub custlist_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles custlist.MouseLeave

        rf = 1

    End Sub
    Private Sub custlist_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles custlist.MouseClick
        'if called from the right mouse click

        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            ' A right click runs changebut_Click with " " as sender.
            changebut_Click(" ", e)
        End If

    End Sub
    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("dycust.htm")
    End Sub

End Class
