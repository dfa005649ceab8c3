' Prepares the point-of-sale form for one till: it binds the on-screen controls into indexed
' arrays, reads the till number and company path, and loads setup, customer, category and staff
' files. It then either seeds or resumes the till's current invoice files and fills the grid, the
' customer panel and the hotkeys from them. The till number read from Util.fil names every
' per-till file, so it must be set before any of those loads. loadsetings copies the per-till
' settings into the option checkboxes and keeps the shared payment settings within range.
Imports System.IO

Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

    Sub pointForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim curbotFile As FileInfo
        Dim setupFile As FileInfo

        Me.Cursor = Cursors.WaitCursor

        ' Slots 1 to 7 of these five arrays belong together, one grid row per index, so routines
        ' that work row by row can address a row's part, description, tax, price and quantity by
        ' number. Index 0 is not filled here.
        partbox(1) = partBox1
        desbox(1) = TextBox1
        taxbox(1) = TaxBox1
        sellbox(1) = priceBox1
        Qtybox(1) = QtyBox1
        partbox(2) = partBox2
        desbox(2) = TextBox2
        taxbox(2) = TaxBox2
        sellbox(2) = priceBox2
        Qtybox(2) = QtyBox2
        partbox(3) = partBox3
        desbox(3) = TextBox3
        taxbox(3) = TaxBox3
        sellbox(3) = priceBox3
        Qtybox(3) = QtyBox3
        partbox(4) = partBox4
        desbox(4) = TextBox4
        taxbox(4) = TaxBox4
        sellbox(4) = priceBox4
        Qtybox(4) = QtyBox4
        partbox(5) = partBox5
        desbox(5) = TextBox5
        taxbox(5) = TaxBox5
        sellbox(5) = priceBox5
        Qtybox(5) = QtyBox5
        partbox(6) = partBox6
        desbox(6) = TextBox6
        taxbox(6) = TaxBox6
        sellbox(6) = priceBox6
        Qtybox(6) = QtyBox6
        partbox(7) = partBox7
        desbox(7) = TextBox7
        taxbox(7) = TaxBox7
        sellbox(7) = priceBox7
        Qtybox(7) = QtyBox7


        ' Slots 1 to 40 hold the b buttons and slots 41 to 44 hold the m buttons. The loop after
        ' the hotkey load depends on this numbering.
        hotbut(1) = b1
        hotbut(2) = b2
        hotbut(3) = b3
        hotbut(4) = b4
        hotbut(5) = b5
        hotbut(6) = b6
        hotbut(7) = b7
        hotbut(8) = b8
        hotbut(9) = b9
        hotbut(10) = b10
        hotbut(11) = b11
        hotbut(12) = b12
        hotbut(13) = b13
        hotbut(14) = b14
        hotbut(15) = b15
        hotbut(16) = b16
        hotbut(17) = b17
        hotbut(18) = b18
        hotbut(19) = b19
        hotbut(20) = b20
        hotbut(21) = b21
        hotbut(22) = b22
        hotbut(23) = b23
        hotbut(24) = b24
        hotbut(25) = b25
        hotbut(26) = b26
        hotbut(27) = b27
        hotbut(28) = b28
        hotbut(29) = b29
        hotbut(30) = b30
        hotbut(31) = b31
        hotbut(32) = b32
        hotbut(33) = b33
        hotbut(34) = b34
        hotbut(35) = b35
        hotbut(36) = b36
        hotbut(37) = b37
        hotbut(38) = b38
        hotbut(39) = b39
        hotbut(40) = b40
        hotbut(41) = m1
        hotbut(42) = m2
        hotbut(43) = m3
        hotbut(44) = m4
        Me.BringToFront()

        Dim workingArea As Rectangle = Screen.PrimaryScreen.WorkingArea
        Dim size As Size = workingArea.Size

        ' The user is only warned here and loading continues. The form is set to 1024 by 730 just
        ' below, whatever the screen size.
        If size.Width < 1000 Then
            MsgBox("Screen Size is set too Small For Bizz Wizz!  Minimum size is 1024 x 768 Pixels", MsgBoxStyle.SystemModal + MsgBoxStyle.Information)
        End If

        Me.Height = 730
        Me.Width = 1024

        ReDim IvBot10.line0(19)
        ReDim IvBot20.line0(59)
        loadNoPath("Util.fil", 0, 1, 2, utln)
        computer = Trim(Utilfile0.ComputerNum0)
        ' A blank or zero till number becomes "1", so the per-till file names below always get a
        ' number, such as posSetup1.fil and Curbot1.pos.
        If Val(computer) < 1 Then
            computer = "1"
        End If

        TillNumlabel.Text = "Till " & computer

        ' tagCompany is set to 1 at the end of this block, so the company path and name are chosen
        ' only on the first load in a run. A company number of 0 is treated as company 1. A value
        ' outside 1 to 5 matches no branch, so LoadNetPath is not called and bizName is left
        ' unchanged.
        If tagCompany = 0 Then
            If Val(Utilfile0.CompanyNum0) = 0 Then
                Utilfile0.CompanyNum0 = "1"
            End If

            If Val(Utilfile0.CompanyNum0) = 1 Then
                LoadNetPath(Trim(Utilfile0.Bpath10))
                bizName = Trim(Utilfile0.Bname10)
            End If
            If Val(Utilfile0.CompanyNum0) = 2 Then
                LoadNetPath(Trim(Utilfile0.Bpath20))
                bizName = Trim(Utilfile0.Bname20)
            End If
            If Val(Utilfile0.CompanyNum0) = 3 Then
                LoadNetPath(Trim(Utilfile0.Bpath30))
                bizName = Trim(Utilfile0.Bname30)
            End If
            If Val(Utilfile0.CompanyNum0) = 4 Then
                LoadNetPath(Trim(Utilfile0.Bpath40))
                bizName = Trim(Utilfile0.Bname40)
            End If

            If Val(Utilfile0.CompanyNum0) = 5 Then
                LoadNetPath(Trim(Utilfile0.Bpath50))
                bizName = Trim(Utilfile0.Bname50)
            End If
            tagCompany = 1

        End If

        Me.Text = CurDir() & "\ POS - " & bizName


        loadone("AllSetup.fil", 0, 1, 6, 1024) ' Load  Setup File

        ' A blank serial, or one whose first character is a NUL, is replaced with "Trial" before
        ' its first three characters are passed to PUP.
        If Trim(Utilfile0.serialNum0) = "" Or Mid(Utilfile0.serialNum0, 1, 1) = Chr(0) Then
            Utilfile0.serialNum0 = "Trial"
            saveone("AllSetup.fil", 0, 1, 6, 1024)
        End If
        PUP(Mid(Utilfile0.serialNum0, 1, 3), D, 4)

        ' pinSetup0 comes from this per-till file and supplies the default staff member used
        ' further down.
        loadone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)
        loaddate()

        ' Each till gets its own settings file. When it is missing, it is seeded from the shared
        ' template before loadsetings reads it below. This must follow LoadNetPath, because the
        ' existence check uses NetPath.
        setupFile = New FileInfo(NetPath & "posSetup" & computer & ".fil") ' check if file exists
        If setupFile.Exists = False Then
            MsgBox("Starting new POS settings file Please check Setups", MsgBoxStyle.SystemModal)
            loadone("posSetup.fil", 0, 1, 17, posCompSetupln)
            saveone("posSetup" & computer & ".fil", 0, 1, 17, posCompSetupln)
            setupFile = Nothing
        End If
        setupFile = New FileInfo(NetPath & "invSetup" & computer & ".fil") ' check if file exists
        If setupFile.Exists = False Then
            MsgBox("Starting new INVOICING settings file Please check Setups", MsgBoxStyle.SystemModal)
            loadone("invSetup.fil", 0, 1, 7, compsetupln)
            saveone("invSetup" & computer & ".fil", 0, 1, 7, compsetupln)
            setupFile = Nothing
        End If

        ' loadsetings reads the per-till posSetup and invSetup files, so it must run after the
        ' blocks above have created any that were missing.
        LOADHEAD()
        loadsetings()

        setupform.loadsetups()

        Loadcust("ANamedata.bw1", custendi, custln)


        LOADFile("catnames.fil", 150, 2, catln)

        LOADFile("UserName.fil", 0, 4, Userln)


        ' Entry I-1 in the combo is built from User0(I). The later SelectedIndex = number - 1
        ' assignments depend on this, so staff number 1 selects index 0.
        For I = 1 To 50
            salesCombo.Items.Add(User0(I).userNum0 & " - " & User0(I).username0)
        Next

        ' A missing or zero default staff number becomes "01", which later selects the first combo
        ' entry.
        If Val(pinSetup0.user0) < 1 Then
            pinSetup0.user0 = "01"
        End If

        custrecnum = 1

        scanPanel.Left = 1
        scanPanel.Top = 50

        itemPanel.Left = 1
        itemPanel.Top = 50

        stockpanel.Left = 1
        stockpanel.Top = 50

        ' These positions depend on the height set above, so that assignment must come first.
        HotKeyPanel.Top = Me.Height - (HotKeyPanel.Height + botpanel.Height + 26)
        HotKeyPanel.Left = 0

        keyPanel.Top = Me.Height - (keyPanel.Height + botpanel.Height + 24)
        keyPanel.Left = 0


        staffPanel.Left = 1
        staffPanel.Top = 50

        ' The two pay buttons start hidden and are moved onto the Archive and list-invoice
        ' buttons' positions, so they take those places when shown.
        payEftBut.Visible = False
        PayCashBut.Visible = False
        payEftBut.Location = ArchiveBut.Location
        PayCashBut.Location = listInvBut.Location

        ' The current invoice holds 80 lines, indexes 0 to 79, and every loop over posItem0 below
        ' uses that range.
        ReDim posBot0.posItem0(79)
        newInv = 1

        curbotFile = New FileInfo(NetPath & "Curbot" & computer & ".pos") ' check if file exists

        ' When this till has no saved current invoice, all 80 lines and the header are cleared and
        ' both files are written. Otherwise both files are read, so an invoice still open from
        ' before is picked up again.
        If curbotFile.Exists = False Then

            For I = 0 To 79
                cleanposbot(posBot0.posItem0(I))
            Next

            cleanpostop()

            saveone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
            saveone("Curtop" & computer & ".pos", 1, 1, 28, postopln)
        Else

            loadone("Curbot" & computer & ".pos", 1, 1, 27, posbotln)
            loadone("Curtop" & computer & ".pos", 1, 1, 28, postopln)
        End If

        ' newInv stays 1 only if every line has a zero sell value. A single priced line marks the
        ' loaded invoice as already started.
        For I = 0 To 79
            If Val(posBot0.posItem0(I).Sell0) <> 0 Then
                newInv = 0
            End If
        Next

        ' For a new invoice, or a header with no staff number, the till's default staff member is
        ' used and written into the header. Otherwise the staff member saved with the invoice is
        ' kept.
        If newInv = 1 Or Val(PosTop0.Staff0) = 0 Then
            salesCombo.SelectedIndex = Val(pinSetup0.user0) - 1
            PosTop0.Staff0 = pinSetup0.user0
        Else
            salesCombo.SelectedIndex = Val(PosTop0.Staff0) - 1
        End If


        ' PadRight(30) keeps Mid from running short on brief entries. Mid from position 6 skips
        ' the "NN - " prefix added above, so "07 - Counter" shows as "Counter".
        StaffLabel.Text = Trim(Mid(salesCombo.SelectedItem.PadRight(30), 6, 24))
        ' The header date is reset to the date read by loaddate, even for a resumed invoice.
        PosTop0.day0 = dateday0
        PosTop0.month0 = datemonth0
        PosTop0.year0 = dateyear0

        nameBox.Text = Trim(PosTop0.Name0)
        ' This label is built before the zero default below, so a header with no account number
        ' shows "Account No.0".
        customerLabel.Text = "Account No." & Val(PosTop0.actnum0).ToString & " Customer Details"

        ' Account 0 is stored as "    1". Any account above 1 shows the customer warning label.
        If Val(PosTop0.actnum0) = 0 Then
            PosTop0.actnum0 = "    1"
        End If

        custrecnum = Val(PosTop0.actnum0)

        If custrecnum > 1 Then custWarnLabel.Visible = True Else custWarnLabel.Visible = False

        CustNameLabel.Text = nameBox.Text
        nameBotPan.Text = CustNameLabel.Text
        addBox.Text = Trim(PosTop0.add0)
        CityBox.Text = Trim(PosTop0.city0)
        PostBox.Text = Trim(PosTop0.post0)
        phBox.Text = Trim(PosTop0.ph0)

        If PosTop0.taxempt0 = "1" Then
            taxexempCk.Checked = True
        Else
            taxexempCk.Checked = False
        End If

        ' Each of the four rate checks gets the highlight image only when the header letter
        ' matches it. An unknown or blank letter clears all four images and checks none of them.
        If PosTop0.rate0 = "R" Then
            RetailCk.Checked = True
            RetailCk.BackgroundImage = My.Resources.Resources.butinorg

        Else
            RetailCk.BackgroundImage = Nothing
        End If
        If PosTop0.rate0 = "W" Then
            WholeCk.Checked = True
            WholeCk.BackgroundImage = My.Resources.Resources.butinorg

        Else
            WholeCk.BackgroundImage = Nothing
        End If
        If PosTop0.rate0 = "B" Then
            bulkCk.Checked = True
            bulkCk.BackgroundImage = My.Resources.Resources.butinorg
        Else
            bulkCk.BackgroundImage = Nothing
        End If
        If PosTop0.rate0 = "T" Then
            TradeCk.Checked = True
            TradeCk.BackgroundImage = My.Resources.Resources.butinorg

        Else
            TradeCk.BackgroundImage = Nothing
        End If

        ' The grid is shown from row 0, and lastposline0 starts as a copy of the first invoice
        ' line, before fillboxs fills the seven rows.
        rowstart = 0

        botrecnum = 0
        lastRec = 0
        lastposline0 = posBot0.posItem0(botrecnum)
        fillboxs()
        FileListBox.Path = NetPath
        loadparts()
        resetStocklist()


        ' Nine colours are stored, indexes 0 to 8, for the hotkey buttons to use.
        loadhotkeys("hotkeys.fil", 0, hotln)
        colorbut(0) = Color.DeepPink
        colorbut(1) = Color.DarkSeaGreen
        colorbut(2) = Color.Blue
        colorbut(3) = Color.LimeGreen
        colorbut(4) = Color.DeepSkyBlue
        colorbut(5) = Color.Goldenrod
        colorbut(6) = Color.Tomato
        colorbut(7) = Color.MediumOrchid
        colorbut(8) = Color.DarkOrange

        ' hotkey0 entries 161 to 164 label the m buttons: 161 - 160 + 40 = 41, which is m1, and so
        ' on up to 164, which is m4.
        For I = 161 To 164
            hotbut(I - 160 + 40).Text = Trim(hotkey0(I).caption0)
        Next

        m1_Click(Nothing, Nothing)

        ' restart is 0 only on the first load in a run, so the resumed-invoice message appears
        ' once. Later loads skip it because restart is set to 1 here.
        If newInv = 0 And restart = 0 Then
            MsgBox("An already started invoice has been found", MsgBoxStyle.Information + MsgBoxStyle.SystemModal, "Found Invoice")
        End If
        restart = 1
        scanBut_Click(Nothing, Nothing)

        ' A staff prompt that is checked and not locked takes priority over the customer prompt.
        ' The customer list opens only for a new invoice, and newInv is cleared before that call.
        If staffCk.Checked = True And staffCk.Enabled = True Then
            staffBut_Click(Nothing, Nothing)
        ElseIf posCompSetup0.CustomerAsk0 = "1" Then
            custBut_Click(Nothing, Nothing)
            If newInv = 1 And posCompSetup0.Customerlistshow0 = "1" Then
                newInv = 0
                CustListBut_Click(Nothing, Nothing)
            End If
        End If

        ' Holdform is shown only long enough to scan NetPath for this till's held invoices, and is
        ' hidden again after. Till 3, for example, gives the pattern *.h03. The hold button is
        ' highlighted when any matching file exists.
        Holdform.Show()
        Holdform.FileListBox1.Path = NetPath
        Holdform.FileListBox1.Pattern = "*.h" & Format(Val(computer), "00")
        Holdform.FileListBox1.Refresh()
        If Holdform.FileListBox1.Items.Count > 0 Then
            onholdbut.BackgroundImage = My.Resources.Resources.butinorg
        Else
            onholdbut.BackgroundImage = Nothing
        End If

        Holdform.Hide()
        If custrecnum < 1 Then custrecnum = 1 ' temp fix for number starting at 0
        Me.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' Reads the per-till POS and invoicing settings into the option checkboxes here and on
    ''' setupform and utilform, then reloads AllSetup.fil, forces its payment categories and banks
    ''' into range, picks the tax label and saves the file again. Most flags count as on for any
    ''' value above zero, but the customer ask and customer list flags count as on only when they
    ''' are exactly "1".
    ''' </summary>
    Private Sub loadsetings()
        loadone("posSetup" & computer & ".fil", 0, 1, 17, posCompSetupln)
        loadone("invSetup" & computer & ".fil", 0, 1, 7, compsetupln)
        filebox.Text = Trim(posCompSetup0.PartFileName0)
        If Trim(filebox.Text) = "" Then filebox.Text = "NONE"

        If Val(posCompSetup0.StaffLocked0) > 0 Then
            LockStaffCk.Checked = True
        Else
            LockStaffCk.Checked = False
        End If

        ' This uses the lock state set just above, so a locked staff setting disables staffCk
        ' while leaving its checked state to the StaffAsk0 value.
        If LockStaffCk.Checked = True Then
            staffCk.Enabled = False
        Else
            staffCk.Enabled = True
        End If
        If Val(posCompSetup0.StaffAsk0) > 0 Then
            staffCk.Checked = True
        Else
            staffCk.Checked = False
        End If

        If posCompSetup0.CustomerAsk0 = "1" Then
            AskcustCk.Checked = True
        Else
            AskcustCk.Checked = False
        End If
        If posCompSetup0.Customerlistshow0 = "1" Then
            ShowCustListCk.Checked = True
        Else
            ShowCustListCk.Checked = False
        End If
        If Val(posCompSetup0.IAskQut0) > 0 Then
            AskQutCk.Checked = True
        Else
            AskQutCk.Checked = False
        End If
        If Val(posCompSetup0.IAskPrice0) > 0 Then
            AskPriceCk.Checked = True
        Else
            AskPriceCk.Checked = False
        End If
        If Val(posCompSetup0.IAskDis0) > 0 Then
            AskDisCk.Checked = True
        Else
            AskDisCk.Checked = False
        End If


        If Val(posCompSetup0.DontCollate0) > 0 Then
            DCollateCk.Checked = True
        Else
            DCollateCk.Checked = False
        End If

        If Val(posCompSetup0.findreturn0) > 0 Then
            FindRetCk.Checked = True
        Else
            FindRetCk.Checked = False
        End If

        If Val(posCompSetup0.findpartnum0) > 0 Then
            partnumCk.Checked = True
        Else
            partnumCk.Checked = False
        End If
        If Val(posCompSetup0.findpartdes0) > 0 Then
            descripCk.Checked = True
        Else
            descripCk.Checked = False
        End If
        If Val(posCompSetup0.findpartcatalog0) > 0 Then
            catalogCk.Checked = True
        Else
            catalogCk.Checked = False
        End If
        If Val(posCompSetup0.findpartgroup0) > 0 Then
            groupCk.Checked = True
        Else
            groupCk.Checked = False
        End If
        If Val(posCompSetup0.findpartnote0) > 0 Then
            noteCk.Checked = True
        Else
            noteCk.Checked = False
        End If

        If Val(posCompSetup0.QCashCk0) > 0 Then
            setupform.qcashCk.Checked = True
        Else
            setupform.qcashCk.Checked = False
        End If
        If Val(posCompSetup0.CashOutCk0) > 0 Then
            setupform.cashoutCk.Checked = True
        Else
            setupform.cashoutCk.Checked = False
        End If
        ' With lay-by hidden, the exit button takes the lay-by button's place. Otherwise it goes
        ' back to the fixed position 450, 148.
        If Val(posCompSetup0.hidelayby0) > 0 Then
            setupform.laybyCk.Checked = True
            utilform.layByBut.Visible = False
            utilform.exitPay.Location = utilform.layByBut.Location

        Else
            setupform.laybyCk.Checked = False
            utilform.layByBut.Visible = True
            utilform.exitPay.Top = 148
            utilform.exitPay.Left = 450
        End If

        loadone("AllSetup.fil", 0, 1, 6, 1024) ' Load  Setup File

        ' Payment categories are kept within 101 to 150, and banks within 1 to 20. Anything
        ' outside falls back to 101 or 1, and the corrected values are saved below.
        If Val(AllSetup0.card1cat0) < 101 Or Val(AllSetup0.card1cat0) > 150 Then AllSetup0.card1cat0 = "101"
        If Val(AllSetup0.card2cat0) < 101 Or Val(AllSetup0.card2cat0) > 150 Then AllSetup0.card2cat0 = "101"
        If Val(AllSetup0.card3cat0) < 101 Or Val(AllSetup0.card3cat0) > 150 Then AllSetup0.card3cat0 = "101"
        If Val(AllSetup0.card4cat0) < 101 Or Val(AllSetup0.card4cat0) > 150 Then AllSetup0.card4cat0 = "101"
        If Val(AllSetup0.card5cat0) < 101 Or Val(AllSetup0.card5cat0) > 150 Then AllSetup0.card5cat0 = "101"
        If Val(AllSetup0.eftposcat0) < 101 Or Val(AllSetup0.eftposcat0) > 150 Then AllSetup0.eftposcat0 = "101"
        If Val(AllSetup0.chequecat0) < 101 Or Val(AllSetup0.chequecat0) > 150 Then AllSetup0.chequecat0 = "101"
        If Val(AllSetup0.cashcat0) < 101 Or Val(AllSetup0.cashcat0) > 150 Then AllSetup0.cashcat0 = "101"

        If Val(AllSetup0.card1bank0) < 1 Or Val(AllSetup0.card1bank0) > 20 Then AllSetup0.card1bank0 = "1"
        If Val(AllSetup0.card2bank0) < 1 Or Val(AllSetup0.card2bank0) > 20 Then AllSetup0.card2bank0 = "1"
        If Val(AllSetup0.card3bank0) < 1 Or Val(AllSetup0.card3bank0) > 20 Then AllSetup0.card3bank0 = "1"
        If Val(AllSetup0.card4bank0) < 1 Or Val(AllSetup0.card4bank0) > 20 Then AllSetup0.card4bank0 = "1"
        If Val(AllSetup0.card5bank0) < 1 Or Val(AllSetup0.card5bank0) > 20 Then AllSetup0.card5bank0 = "1"
        If Val(AllSetup0.eftposbank0) < 1 Or Val(AllSetup0.eftposbank0) > 20 Then AllSetup0.eftposbank0 = "1"
        If Val(AllSetup0.chequebank0) < 1 Or Val(AllSetup0.chequebank0) > 20 Then AllSetup0.chequebank0 = "1"
        If Val(AllSetup0.cashbank0) < 1 Or Val(AllSetup0.cashbank0) > 20 Then AllSetup0.cashbank0 = "1"

        ' A TaxBeforMarkup0 value of zero selects the label "GST", and any other value selects
        ' "Tax".
        If Val(AllSetup0.TaxBeforMarkup0) = 0 Then taxL = "GST" Else taxL = "Tax"

        ' This writes back any category or bank value corrected above, so the file holds in-range
        ' values after the next load.
        saveone("AllSetup.fil", 0, 1, 6, 1024)


    End Sub
End Class
