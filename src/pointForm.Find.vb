' Runs the parts search on the point-of-sale form. Pressing Enter in findbox either runs a fresh
' search over part0 or narrows the previous results. Both paths write matches into parttemp0, keep
' their count in temparayENDI, and then call resetStocklist. The up, down and page buttons move
' the focus within PartsList and restart Timer1, while their MouseDown handlers set scrollbut and
' enable Timerscroll. selectBut maps the focused row back to parttemp0 and passes its record
' number on through partrecnum and AddPartToInv, and option checkboxes are copied into
' posCompSetup0 and saved with saveone.
#Region " Imports "

Imports System
Imports System.Threading
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports C1.Win.C1Spell
Imports RareFind.DigitalDocumentCreation.RFPrintDocument
Imports RareFind.DigitalDocumentCreation.RFActiveXControls

#End Region

Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

#Region " Main Form Options: "

    ''' <summary>
    ''' MouseLeave sets rf to 1, so when windowsXP0 is "1" the list is redrawn once per re-entry
    ''' rather than repeatedly; the sender's Tag text is then shown in helpbox.
    ''' </summary>
    Private Sub PartsList_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartsList.MouseEnter
        If rf = 1 And Utilfile0.windowsXP0 = "1" Then
            PartsList.Refresh()
            rf = 0
        End If
        helpbox.Text = sender.tag
    End Sub
    Private Sub PartsList_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartsList.MouseLeave
        rf = 1
    End Sub

    Private Sub findbox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles findbox.KeyDown
        ' SuppressKeyPress keeps Enter from reaching the text box. Enter repeats whichever mode
        ' button is checked, and if neither is checked, find mode is switched on and run.
        If e.KeyData = Keys.Enter Then
            e.SuppressKeyPress = True
            If findCk.Checked Then
                findCk_Click(Nothing, Nothing)
                Exit Sub
            End If
            If refineCk.Checked Then
                refineCK_Click(Nothing, Nothing)
                Exit Sub
            End If
            findCk.Checked = True
            findCk_Click(Nothing, Nothing)
        End If
        ' Escape clears the search text and leaves through the same path as the scan button.
        If e.KeyData = Keys.Escape Then
            findbox.Text = ""
            scanBut_Click(Nothing, Nothing)
        End If
        ' Up or Down hands focus to the list so that the arrow keys then move through the results.
        If e.KeyData = Keys.Down Then
            PartsList.Select()
        End If
        If e.KeyData = Keys.Up Then
            PartsList.Select()
        End If

    End Sub


    Private Sub findCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findCk.Click
        refineCk.Checked = False
        refineCk.BackgroundImage = Nothing
        findCk.Checked = True
        findCk.BackgroundImage = My.Resources.butinorg
        ' The warning does not stop the search. With no field boxes checked, each search string is
        ' only a leading space, so only an empty find box produces matches.
        If partnumCk.Checked = False And descripCk.Checked = False And catalogCk.Checked = False And groupCk.Checked = False And noteCk.Checked = False Then
            MsgBox("No find option have been setup.", MsgBoxStyle.Question, "Check Setups")
        End If
        ' ReDim without Preserve discards earlier results, so a new find always starts from the
        ' whole part0 table, filling from index 1.
        ReDim parttemp0(partarayENDI + 500)
        temparayENDI = 0
        finddata = UCase(Trim(findbox.Text))
        ' An empty box becomes a single space, which every search string starts with, so every
        ' part with a nonblank part number is listed.
        If finddata = "" Then
            finddata = " "
        End If
        Dim searchstr As String
        For I = 1 To partarayENDI
            If Trim(part0(I).partnum0) <> "" Then
                ' Fields are joined with no separator, so a match can span two fields: part number
                ' "AB" followed by name "CD" gives " ABCD", which matches "BC". Both sides are
                ' upper-cased, so case is ignored.
                searchstr = " "
                If partnumCk.Checked = True Then searchstr = searchstr & Trim(part0(I).partnum0)
                If descripCk.Checked = True Then searchstr = searchstr & Trim(part0(I).partname0)
                If catalogCk.Checked = True Then searchstr = searchstr & Trim(part0(I).catalogNum0)
                If groupCk.Checked = True Then searchstr = searchstr & Trim(part0(I).groupNam0)
                If noteCk.Checked = True Then searchstr = searchstr & Trim(part0(I).partnote0)
                If InStr(UCase(searchstr), finddata) > 0 Then
                    temparayENDI = temparayENDI + 1
                    parttemp0(temparayENDI) = part0(I)
                End If
            End If
        Next I
        resetStocklist()
        findbox.SelectAll()
        findbox.Select()

    End Sub

    Private Sub refineCK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles refineCk.Click
        refineCk.Checked = True
        refineCk.BackgroundImage = My.Resources.butinorg
        findCk.Checked = False
        findCk.BackgroundImage = Nothing
        If partnumCk.Checked = False And descripCk.Checked = False And catalogCk.Checked = False And groupCk.Checked = False And noteCk.Checked = False Then
            MsgBox("No find option have been setup.", MsgBoxStyle.Question, "Check Setups")
        End If
        Dim endindex As Integer
        ' Refining filters the current results in place: endindex keeps the old count, while
        ' temparayENDI restarts at zero as the write position.
        endindex = temparayENDI
        temparayENDI = 0
        finddata = UCase(Trim(findbox.Text))
        If finddata = "" Then
            finddata = " "
        End If
        Dim searchstr As String
        ' The write position never passes the read position I, so copying an entry down never
        ' overwrites one not yet read. Entries above the new count are left as they were.
        For I = 1 To endindex
            If Trim(parttemp0(I).partnum0) <> "" Then
                searchstr = " "
                If partnumCk.Checked = True Then searchstr = searchstr & Trim(parttemp0(I).partnum0)
                If descripCk.Checked = True Then searchstr = searchstr & Trim(parttemp0(I).partname0)
                If catalogCk.Checked = True Then searchstr = searchstr & Trim(parttemp0(I).catalogNum0)
                If groupCk.Checked = True Then searchstr = searchstr & Trim(parttemp0(I).groupNam0)
                If noteCk.Checked = True Then searchstr = searchstr & Trim(parttemp0(I).partnote0)
                If InStr(UCase(searchstr), finddata) > 0 Then
                    temparayENDI = temparayENDI + 1
                    parttemp0(temparayENDI) = parttemp0(I)
                End If
            End If
        Next
        resetStocklist()
        findbox.SelectAll()
        findbox.Select()

    End Sub


    Private Sub QtyNCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QtyNxCk.Click, QtyNCk.Click
        ' sender is late-bound, and its Checked value after the click sets both boxes of the pair,
        ' so the two always agree and the butinorg image marks them as on.
        If sender.Checked = True Then
            QtyNxCk.BackgroundImage = My.Resources.butinorg
            QtyNxCk.Checked = True
            QtyNCk.BackgroundImage = My.Resources.butinorg
            QtyNCk.Checked = True
        Else
            QtyNxCk.BackgroundImage = Nothing
            QtyNxCk.Checked = False
            QtyNCk.BackgroundImage = Nothing
            QtyNCk.Checked = False
        End If
        ' Focus returns to the scan box in posmode 1 or to the find box in posmode 3; in any other
        ' mode focus stays where it is.
        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    ''' <summary>
    ''' Same pairing as QtyNCk_Click, for the price boxes.
    ''' </summary>
    Private Sub PriceNxCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceNxCk.Click, PriceNCk.Click
        If sender.Checked = True Then
            PriceNxCk.BackgroundImage = My.Resources.butinorg
            PriceNxCk.Checked = True
            PriceNCk.BackgroundImage = My.Resources.butinorg
            PriceNCk.Checked = True
        Else
            PriceNxCk.BackgroundImage = Nothing
            PriceNxCk.Checked = False
            PriceNCk.BackgroundImage = Nothing
            PriceNCk.Checked = False
        End If
        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    ''' <summary>
    ''' Same pairing as QtyNCk_Click, for the discount boxes.
    ''' </summary>
    Private Sub DiscountNxCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountNxCk.Click, DisNCk.Click
        If sender.Checked = True Then
            DiscountNxCk.BackgroundImage = My.Resources.butinorg
            DiscountNxCk.Checked = True
            DisNCk.BackgroundImage = My.Resources.butinorg
            DisNCk.Checked = True
        Else
            DiscountNxCk.BackgroundImage = Nothing
            DiscountNxCk.Checked = False
            DisNCk.BackgroundImage = Nothing
            DisNCk.Checked = False
        End If
        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    Private Sub AskQutCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AskQutCk.Click, _
        AskPriceCk.Click, AskDisCk.Click, DCollateCk.Click

        ' Each box is stored as "1" or "0" in posCompSetup0, and the setup is then written by
        ' saveone to a file whose name includes this computer's value.
        If AskQutCk.Checked = True Then posCompSetup0.IAskQut0 = "1" Else posCompSetup0.IAskQut0 = "0"
        If AskPriceCk.Checked = True Then posCompSetup0.IAskPrice0 = "1" Else posCompSetup0.IAskPrice0 = "0"
        If AskDisCk.Checked = True Then posCompSetup0.IAskDis0 = "1" Else posCompSetup0.IAskDis0 = "0"
        If DCollateCk.Checked = True Then posCompSetup0.DontCollate0 = "1" Else posCompSetup0.DontCollate0 = "0"
        saveone("posSetup" & computer & ".fil", 0, 1, 17, posCompSetupln)
        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    Private Sub savefindsetBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savefindsetBut.Click
        ' Find options reach posCompSetup0 and the setup file only when this button is pressed;
        ' checking a field box alone affects later searches but is not saved.
        If FindRetCk.Checked = True Then posCompSetup0.findreturn0 = "1" Else posCompSetup0.findreturn0 = "0"
        If partnumCk.Checked = True Then posCompSetup0.findpartnum0 = "1" Else posCompSetup0.findpartnum0 = "0"
        If descripCk.Checked = True Then posCompSetup0.findpartdes0 = "1" Else posCompSetup0.findpartdes0 = "0"
        If catalogCk.Checked = True Then posCompSetup0.findpartcatalog0 = "1" Else posCompSetup0.findpartcatalog0 = "0"
        If groupCk.Checked = True Then posCompSetup0.findpartgroup0 = "1" Else posCompSetup0.findpartgroup0 = "0"
        If noteCk.Checked = True Then posCompSetup0.findpartnote0 = "1" Else posCompSetup0.findpartnote0 = "0"
        saveone("posSetup" & computer & ".fil", 0, 1, 17, posCompSetupln)
        If posmode = 1 Then scanBox.Select()
        If posmode = 3 Then findbox.Select()
    End Sub

    Private Sub PartupBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartupBut.Click
        ' With an empty list there is nothing to move to, so focus goes back to the find box.
        If PartsList.Items.Count = 0 Then
            findbox.Select()
            Exit Sub
        End If
        PartsList.Select()
        plistindex = PartsList.FocusedItem.Index
        ' At the first row the index stays at 0 and a beep marks the edge.
        If plistindex > 0 Then
            plistindex = plistindex - 1
        Else
            Beep()
        End If
        PartsList.Items(plistindex).Focused = True
        PartsList.Items(plistindex).Selected = True
        PartsList.EnsureVisible(plistindex)
        PartsList.Select()
        ' Disabling and re-enabling Timer1 restarts its 300 ms countdown, so repeated presses keep
        ' postponing its next tick.
        Timer1.Enabled = False
        Timer1.Interval = 300
        Timer1.Enabled = True
    End Sub

    Private Sub PartDnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartDnBut.Click
        If PartsList.Items.Count = 0 Then
            findbox.Select()
            Exit Sub
        End If
        PartsList.Select()
        plistindex = PartsList.FocusedItem.Index
        ' At the last row the index stays unchanged and a beep marks the edge.
        If plistindex < PartsList.Items.Count - 1 Then
            plistindex = plistindex + 1
        Else
            Beep()
        End If
        PartsList.Items(plistindex).Focused = True
        PartsList.Items(plistindex).Selected = True
        PartsList.EnsureVisible(plistindex)
        PartsList.Select()
        Timer1.Enabled = False
        Timer1.Interval = 300
        Timer1.Enabled = True
    End Sub

    Private Sub PartPgUpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartPgUpBut.Click
        If PartsList.Items.Count = 0 Then
            findbox.Select()
            Exit Sub
        End If
        PartsList.Select()
        plistindex = PartsList.FocusedItem.Index
        ' Moves up 15 rows only from above row 15; otherwise it beeps and jumps to row 0. For
        ' example, index 20 goes to 5, while index 15 goes to 0 with a beep.
        If plistindex > 15 Then
            plistindex = plistindex - 15
        Else
            Beep()
            plistindex = 0
        End If
        PartsList.Items(plistindex).Focused = True
        PartsList.Items(plistindex).Selected = True
        PartsList.EnsureVisible(plistindex)
        PartsList.Select()
        Timer1.Enabled = False
        Timer1.Interval = 300
        Timer1.Enabled = True
    End Sub

    Private Sub PartPgDnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartPgDnBut.Click
        If PartsList.Items.Count = 0 Then
            findbox.Select()
            Exit Sub
        End If
        PartsList.Select()
        plistindex = PartsList.FocusedItem.Index
        ' Moves down 15 rows only while at least 16 rows lie below; otherwise it beeps and jumps
        ' to the last row. With 40 items, index 23 goes to 38, while index 24 goes to 39 with a
        ' beep.
        If plistindex < PartsList.Items.Count - 16 Then
            plistindex = plistindex + 15
        Else
            Beep()
            plistindex = PartsList.Items.Count - 1
        End If
        PartsList.Items(plistindex).Focused = True
        PartsList.Items(plistindex).Selected = True
        PartsList.EnsureVisible(plistindex)
        PartsList.Select()
        Timer1.Enabled = False
        Timer1.Interval = 300
        Timer1.Enabled = True
    End Sub

    Private Sub ExitFindBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitFindBut.Click
        ' Leaving the find panel is handled by scanBut_Click.
        scanBut_Click(Nothing, Nothing)
    End Sub

    Private Sub selectBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles selectBut.Click
        If PartsList.Items.Count = 0 Then
            findbox.Select()
            Exit Sub
        End If
        PartsList.Select()
        ' List rows are 0-based while parttemp0 is filled from index 1, hence the +1; this relies
        ' on the rows being in parttemp0 order.
        plistindex = PartsList.FocusedItem.Index
        plistnum = plistindex + 1
        ' Val reads the leading number from the recordNum0 text and gives 0 when it does not start
        ' with one.
        partrecnum = Val(parttemp0(plistnum).recordNum0)
        AddPartToInv()
        findbox.Text = ""
        findbox.Select()
        ' When FindRetCk is checked, each selection goes back to scan mode instead of staying in
        ' the find panel.
        If FindRetCk.Checked = True Then scanBut_Click(Nothing, Nothing)
    End Sub

    Private Sub PartupBut_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PartupBut.MouseDown
        ' scrollbut records which button is held (3 up, 4 down, 5 page up, 6 page down) before
        ' Timerscroll is enabled; the Click handlers above perform the single step.
        scrollbut = 3
        Timerscroll.Enabled = True
    End Sub
    Private Sub PartDnBut_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PartDnBut.MouseDown
        scrollbut = 4
        Timerscroll.Enabled = True
    End Sub

    Private Sub PartPgUpBut_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PartPgUpBut.MouseDown
        scrollbut = 5
        Timerscroll.Enabled = True
    End Sub
    Private Sub PartPgDnBut_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PartPgDnBut.MouseDown
        scrollbut = 6
        Timerscroll.Enabled = True
    End Sub

    Private Sub PictureBox2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseClick
        ' Each click toggles the picture between filling its container and its own size and
        ' position.
        If PictureBox2.Dock = DockStyle.Fill Then
            PictureBox2.Dock = DockStyle.None
        Else
            PictureBox2.Dock = DockStyle.Fill
        End If
    End Sub

#End Region

End Class
