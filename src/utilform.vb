''' <summary>
''' A pop-up window that serves three tasks, each on its own panel: number entry on inputPanel with
''' an on-screen keypad, payment type choice on payPanel, and print or export choice on PrintPanel.
''' The caller makes one panel visible and then shows the form; the show handler sizes and places
''' the form from that panel, and a hide turns all the panels off again. No handler returns a value:
''' each button leaves its outcome in the shared values Rub, P, K, cashoutTag or exportboxs and then
''' hides the form. The keypad handlers edit TextBox by caret index and put the caret back after
''' each change of Text.
''' </summary>
Public Class utilform

    ''' <summary>
    ''' The panel made visible before the show decides the size and place of the form, so the caller
    ''' must set it first; a panel turned on after the form is shown is not laid out here.
    ''' </summary>
    Private Sub utilform_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then
            ' A dialog that only hides leaves the form that opened it disabled under Mono; a
            ' result ends the dialog as a close does.
            If Me.Modal Then Me.DialogResult = DialogResult.Cancel
            ' All panels are turned off on every hide, so each show starts with only the panel the
            ' caller picks.
            condPrintbut.Visible = False
            viewbut.Visible = False
            inputPanel.Visible = False
            payPanel.Visible = False
            PrintPanel.Visible = False
        ElseIf Me.Visible = True Then
            ' cashoutTag is cleared on every show, so a cash-out chosen during one payment never
            ' carries into the next; only cashoutBut sets it to 1.
            cashoutTag = 0
            Me.SetTopLevel(True)
            ' The input and pay panels sit 24 down and 8 right of pointForm, as wide as pointForm
            ' and as tall as the panel. All the text is selected, so the first keypad key replaces
            ' the old value.
            If inputPanel.Visible = True Then
                Me.Height = inputPanel.Height
                Me.Top = pointForm.Top + 24
                Me.Left = pointForm.Left + 8
                Me.Width = pointForm.Width
                TextBox.SelectAll()
                TextBox.Select()
            End If
            If payPanel.Visible = True Then
                Me.Height = payPanel.Height
                Me.Top = pointForm.Top + 24
                Me.Left = pointForm.Left + 8
                Me.Width = pointForm.Width

            End If

            ' PrintPanel is docked to fill the form in Load, so only the height is set and the
            ' width stays as it was.
            If PrintPanel.Visible = True Then
                Me.Height = 248

            End If
            Beep()
        End If
    End Sub

    Private Sub utilform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title is built from the current directory.
        Me.Text = CurDir() & "\ POS"
        ' Every panel sits at the top left, so whichever panel is visible fills the same spot.
        inputPanel.Top = 0
        inputPanel.Left = 0
        payPanel.Top = 0
        payPanel.Left = 0
        ' viewbut lies exactly over condPrintbut, so only one of the two is meant to be visible at
        ' a time.
        viewbut.Top = condPrintbut.Top
        viewbut.Left = condPrintbut.Left
        PrintPanel.Top = 0
        PrintPanel.Left = 0
        PrintPanel.Dock = DockStyle.Fill



    End Sub

    ''' <summary>
    ''' In the print panel, K names the action (0 leaves, 1 prints, 2 prints to, 3 exports, 4 views,
    ''' 5 and 6 as set below) and P picks a variant of it.
    ''' </summary>
    Private Sub Printbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Printbut.Click
        P = 0
        K = 1
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    Private Sub Printtobut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Printtobut.Click
        P = 0
        K = 2
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    ''' <summary>
    ''' K = 3 with P = 0 is the export choice.
    ''' </summary>
    Private Sub Exportbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        P = 0
        K = 3
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    ''' <summary>
    ''' K = 0 means nothing was chosen; P is left as it was.
    ''' </summary>
    Private Sub PExitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PExitbut.Click
        K = 0
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Hover text for the print controls is each control's Tag, shown in custForm's help box; the
    ''' pay panel controls write to pointForm instead.
    ''' </summary>
    Private Sub PExitbut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PExitbut.MouseEnter, Printtobut.MouseEnter, Printbut.MouseEnter, PrintPanel.MouseEnter, viewbut.MouseEnter, condPrintbut.MouseEnter
        custForm.helpbox.Text = sender.tag

    End Sub

    ''' <summary>
    ''' Same K as Printbut, but P = 1 marks the conditional print.
    ''' </summary>
    Private Sub condPrintbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles condPrintbut.Click
        P = 1
        K = 1
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Escape runs the cancel action of the visible panel and is suppressed so no control gets it;
    ''' F1 opens the print help page.
    ''' </summary>
    Private Sub utilform_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            ' PExitbut_Click hides the form, and the hide turns off every panel, so the later
            ' checks find their panels hidden and only one cancel action runs.
            If PrintPanel.Visible = True Then PExitbut_Click(Nothing, Nothing)
            If inputPanel.Visible = True Then canBut_Click(Nothing, Nothing)
            If payPanel.Visible = True Then exitpay_Click(Nothing, Nothing)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.F1 Then
            e.SuppressKeyPress = True
            loadhelp("CredPrint.HTM")
        End If
    End Sub

    ''' <summary>
    ''' Besides K = 4, exportboxs is set to 1 as a flag that goes with the view choice.
    ''' </summary>
    Private Sub viewbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewbut.Click
        P = 0
        K = 4
        Me.Hide()
        PrintPanel.Visible = False
        exportboxs = 1

    End Sub

    ''' <summary>
    ''' An empty Rub stands for cancel; an OK on an empty box also gives an empty Rub.
    ''' </summary>
    Private Sub canBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canBut.Click
        Rub = ""
        inputPanel.Visible = False
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Enter is handled in TextBox_KeyUp instead.
    ''' </summary>
    Private Sub TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox.KeyDown
    End Sub

    Private Sub okBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click
        Rub = TextBox.Text
        inputPanel.Visible = False
        Me.Hide()
    End Sub

    Private Sub allBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Rub gets all 26 capital letters, as a choice of every letter.
        Rub = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        inputPanel.Visible = False
        Me.Hide()
    End Sub

    Private Sub condBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        P = 0
        K = 5
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Gives the same P and K as condPrintbut_Click.
    ''' </summary>
    Private Sub delivBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        P = 1
        K = 1
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    ''' <summary>
    ''' P = 2 with K = 1 prints the variant that PViewBut views with K = 4.
    ''' </summary>
    Private Sub PickBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        P = 2
        K = 1
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    Private Sub PViewBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        P = 2
        K = 4
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    ''' <summary>
    ''' K = 6 leaves P as it was.
    ''' </summary>
    Private Sub BackexportBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        K = 6
        Me.Hide()
        PrintPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Each digit or dot key sends its own Text as the character to insert.
    ''' </summary>
    Private Sub ukeys_Mousedown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ukey9.MouseDown, ukey8.MouseDown, ukey7.MouseDown, ukey1.MouseDown, ukey6.MouseDown, ukey5.MouseDown, ukey4.MouseDown, ukey3.MouseDown, ukey2.MouseDown, ukey0.MouseDown, ukeydot.MouseDown
        ' The key is highlighted while pressed; uKeys_MouseUp makes it transparent again.
        sender.BackColor = Color.LightGoldenrodYellow
        Dim index As Integer
        ' index is read before the selection is removed, and since a selection starts at
        ' SelectionStart, index is still the insertion point once it is gone.
        index = TextBox.SelectionStart
        ' Any selection is deleted first, so a key replaces highlighted text, such as the text
        ' selected when the form is shown.
        If TextBox.SelectedText.Length > 0 Then TextBox.Text = TextBox.Text.Remove(TextBox.SelectionStart, TextBox.SelectedText.Length)
        TextBox.Text = edittext(TextBox.Text, sender.text, index, TextBox.Text.Length)
        TextBox.Select()
        ' Setting Text moves the caret to 0, so the caret is put back after the key, where edittext
        ' left index.
        TextBox.SelectionStart = index

    End Sub

    Private Sub uKeys_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ukey9.MouseUp, ukey8.MouseUp, ukey7.MouseUp, ukey1.MouseUp, ukey6.MouseUp, ukey5.MouseUp, ukey4.MouseUp, ukey3.MouseUp, ukey2.MouseUp, ukey0.MouseUp, ukeydot.MouseUp, LeftKey.MouseUp, RightKey.MouseUp, DelKey.MouseUp, backkey.MouseUp, ClearKey.MouseUp
        sender.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Backspace for the keypad, built from two Mid slices around the caret.
    ''' </summary>
    Private Sub backkey_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles backkey.MouseDown
        backkey.BackColor = Color.LightGoldenrodYellow
        Dim textl As String
        Dim textr As String
        Dim index As Integer
        ' With a selection the caret jumps to the end, so backspace removes the last character
        ' rather than the selection: "1234" fully selected becomes "123".
        If TextBox.SelectedText.Length > 0 Then TextBox.Select(TextBox.Text.Length, 0)
        textl = ""
        textr = ""
        index = TextBox.SelectionStart
        ' With the caret at 0 there is nothing to its left, so nothing changes.
        If index < 1 Then
        Else
            ' Mid is 1-based, so this removes the character just before the caret. For "1234" with
            ' the caret at 2, textl is "1", textr is "34", the result is "134" and the caret moves
            ' to 1.
            textl = Mid(TextBox.Text, 1, index - 1)
            ' With the caret at the end, textr stays empty and only the last character is dropped.
            If index < TextBox.Text.Length Then textr = Mid(TextBox.Text, index + 1, TextBox.Text.Length - index)
            TextBox.Text = textl & textr
            index = index - 1
            TextBox.Select()
            TextBox.SelectionStart = index
        End If
    End Sub

    ''' <summary>
    ''' Forward delete for the keypad; a selection is removed whole, otherwise the character right
    ''' of the caret is removed.
    ''' </summary>
    Private Sub DelKey_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DelKey.MouseDown
        DelKey.BackColor = Color.LightGoldenrodYellow
        Dim textl As String
        Dim textr As String
        Dim index As Integer
        index = TextBox.SelectionStart
        If TextBox.SelectedText.Length > 0 Then
            TextBox.Text = TextBox.Text.Remove(TextBox.SelectionStart, TextBox.SelectedText.Length)
        Else
            textl = ""
            textr = ""
            If index > TextBox.Text.Length Then
            Else
                ' textl keeps the first index characters, all those left of the caret.
                textl = Mid(TextBox.Text, 1, index)
                ' This drops the character just after the caret. For "1234" with the caret at 1,
                ' the result is "134". With the caret at the end, textr stays empty and the text is
                ' unchanged.
                If index < TextBox.Text.Length Then textr = Mid(TextBox.Text, index + 2, TextBox.Text.Length - index - 1)
                TextBox.Text = textl & textr
                TextBox.Select()
                TextBox.SelectionStart = index
            End If

        End If
    End Sub

    ''' <summary>
    ''' Moves the caret one place left and stops at 0.
    ''' </summary>
    Private Sub LeftKey_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LeftKey.MouseDown
        Dim index As Integer
        LeftKey.BackColor = Color.LightGoldenrodYellow
        ' With a selection, Left moves the caret to the start of the text, whatever the selection
        ' was, and the step after it does nothing.
        If TextBox.SelectedText.Length > 0 Then TextBox.Select(0, 0)

        index = TextBox.SelectionStart
        If index < 1 Then
        Else
            index = index - 1
            TextBox.Select()
            TextBox.SelectionStart = index
        End If
    End Sub

    ''' <summary>
    ''' Moves the caret one place right; with a selection it goes to the end of the text first.
    ''' </summary>
    Private Sub RightKey_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RightKey.MouseDown
        Dim index As Integer
        If TextBox.SelectedText.Length > 0 Then TextBox.Select(TextBox.Text.Length, 0)
        RightKey.BackColor = Color.LightGoldenrodYellow
        index = TextBox.SelectionStart
        If index > TextBox.Text.Length Then
        Else
            index = index + 1
            TextBox.Select()
            TextBox.SelectionStart = index
        End If
    End Sub

    ''' <summary>
    ''' Clears the entry and puts focus back in the box so typing can go on.
    ''' </summary>
    Private Sub ClearKey_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClearKey.MouseDown
        ClearKey.BackColor = Color.LightGoldenrodYellow
        TextBox.Text = ""
        TextBox.Select()

    End Sub

    ''' <summary>
    ''' Turns a price without tax into one with tax. partrec0.tax0 is a percentage: with "15" and a
    ''' box showing 100, tax is 0.15 and the result is 100 + 15 = 115. A rate of 0 leaves the value
    ''' as it is, and Val gives 0 for text that does not start with a number.
    ''' </summary>
    Private Sub ExTaxKey_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExTaxKey.MouseDown

        tax = Val(partrec0.tax0) / 100
        Dim sales As Decimal
        sales = Val(TextBox.Text)
        If tax <> 0 Then sales = sales + (sales * tax)
        TextBox.Text = sales.ToString
        TextBox.Select()


    End Sub

    ''' <summary>
    ''' Each payment type toggles its highlight image. Paid-sale and lay-by are enabled while any
    ''' type, EFTPOS included, is checked, and disabled when the last one is cleared.
    ''' </summary>
    Private Sub paytypeCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles card1ck.Click, card2Ck.Click, Card3Ck.Click, card4Ck.Click, Card5Ck.Click, cashCk.Click, ChequeCk.Click
        If sender.Checked = False Then
            sender.BackgroundImage = Nothing
            If card1ck.Checked = False And card2Ck.Checked = False And Card3Ck.Checked = False And card4Ck.Checked = False And Card5Ck.Checked = False And ChequeCk.Checked = False And cashCk.Checked = False And EftposCk.Checked = False Then

                paidSaleBut.Enabled = False
                layByBut.Enabled = False

            End If
        End If

        If sender.Checked = True Then
            sender.BackgroundImage = My.Resources.butinorg
            paidSaleBut.Enabled = True
            layByBut.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' P = 0 means no payment was taken; if an invoice was loaded (loadedInv0 is "1"), the sale on
    ''' pointForm is aborted too.
    ''' </summary>
    Private Sub exitpay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitPay.Click
        P = 0
        If PosTop0.loadedInv0 = "1" Then pointForm.AbortBut_Click(Nothing, Nothing)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' cashoutTag = 1 asks for a cash-out; P is left as it was.
    ''' </summary>
    Private Sub cashoutBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cashoutBut.Click
        cashoutTag = 1
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Like paytypeCk_Click, but cashoutBut is on only while EFTPOS is checked, so cash-out is
    ''' offered only with an EFTPOS payment.
    ''' </summary>
    Private Sub EftposCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EftposCk.Click
        If sender.Checked = False Then
            sender.BackgroundImage = Nothing
            cashoutBut.Enabled = False
            If card1ck.Checked = False And card2Ck.Checked = False And Card3Ck.Checked = False And card4Ck.Checked = False And Card5Ck.Checked = False And ChequeCk.Checked = False And cashCk.Checked = False And EftposCk.Checked = False Then
                paidSaleBut.Enabled = False
                layByBut.Enabled = False
            End If
        End If

        If sender.Checked = True Then
            sender.BackgroundImage = My.Resources.butinorg
            cashoutBut.Enabled = True
            paidSaleBut.Enabled = True
            layByBut.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' On-account sale: the customer must not be the cash sale name and, when AddAndPhSet0 is 1,
    ''' must have a full address and phone number; either failure ends with P = 4.
    ''' </summary>
    Private Sub onActBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onActBut.Click
        ' Contains is case-sensitive and matches anywhere in the name, so any name holding "Cash
        ' Sale" counts as no named customer.
        If PosTop0.Name0.Contains("Cash Sale") = True Then
            If Val(posCompSetup0.AddAndPhSet0) = 1 Then
                MsgBox("The full Name and Address of customer and phone number must be entered", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, "NO ADDRESS")
            Else
                MsgBox("The Customer Name must be entered", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, "NO Name")
            End If
            exitpay_Click(Nothing, Nothing)
            ' P is set after exitpay_Click because that call sets P to 0; in the other order the
            ' refusal code 4 would be lost.
            P = 4
            Me.Hide()
            Exit Sub
        End If
        If Val(posCompSetup0.AddAndPhSet0) = 1 Then
            ' Trim makes a field of only spaces count as empty.
            If Trim(PosTop0.add0) = "" Or Trim(PosTop0.city0) = "" Or Trim(PosTop0.post0) = "" Or Trim(PosTop0.ph0) = "" Then
                MsgBox("The full Address of customer and phone number must be entered", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, "NO ADDRESS")
                exitpay_Click(Nothing, Nothing)
                P = 4
                Me.Hide()
                Exit Sub
            End If
        End If
        ' P = 2 means on account; 1 is paid, 3 is lay-by and 4 is refused.
        P = 2
        Me.Hide()
    End Sub

    Private Sub paidSaleBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paidSaleBut.Click
        P = 1
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Lay-by follows the same customer and address rules as onActBut_Click, ending with P = 3 when
    ''' they pass.
    ''' </summary>
    Private Sub layByBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles layByBut.Click
        If PosTop0.Name0.Contains("Cash Sale") = True Then
            If Val(posCompSetup0.AddAndPhSet0) = 1 Then
                MsgBox("The full Name and Address of customer and phone number must be entered", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, "NO ADDRESS")
            Else
                MsgBox("The Customer Name must be entered", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, "NO Name")
            End If
            exitpay_Click(Nothing, Nothing)
            P = 4
            Me.Hide()
            Exit Sub
        End If
        If Val(posCompSetup0.AddAndPhSet0) = 1 Then
            If Trim(PosTop0.add0) = "" Or Trim(PosTop0.city0) = "" Or Trim(PosTop0.post0) = "" Or Trim(PosTop0.ph0) = "" Then
                MsgBox("The full Address of customer and phone number must be entered", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, "NO ADDRESS")
                exitpay_Click(Nothing, Nothing)
                P = 4
                Me.Hide()
                Exit Sub
            End If
        End If

        P = 3
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Hover text for the pay panel is each control's Tag, shown in pointForm's help box.
    ''' </summary>
    Private Sub exitPay_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitPay.MouseEnter, layByBut.MouseEnter, card1ck.MouseEnter, card2Ck.MouseEnter, Card3Ck.MouseEnter, card4Ck.MouseEnter, Card5Ck.MouseEnter, cashCk.MouseEnter, EftposCk.MouseEnter, ChequeCk.MouseEnter, onActBut.MouseEnter, cashoutBut.MouseEnter, paidSaleBut.MouseEnter
        pointForm.helpbox.Text = sender.tag
    End Sub

    ''' <summary>
    ''' Opens the payment help page.
    ''' </summary>
    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("posivpay.htm")
    End Sub

    ''' <summary>
    ''' Enter in the box acts as OK, so a typed entry and a keypad entry finish the same way through
    ''' okBut_Click.
    ''' </summary>
    Private Sub TextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox.KeyUp
        If e.KeyData = Keys.Enter Then
            okBut_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub

End Class
