Imports System.Drawing.Printing
Imports C1.Win.C1Spell
Imports System.Data.Odbc
Imports VB = Microsoft.VisualBasic
Imports RareFind.DigitalDocumentCreation
Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pointForm))
        Me.FileListBox = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.scanPanel = New System.Windows.Forms.Panel
        Me.scanBox = New System.Windows.Forms.TextBox
        Me.ScanOkBut = New System.Windows.Forms.Button
        Me.findBut = New System.Windows.Forms.Button
        Me.QtyNxCk = New System.Windows.Forms.CheckBox
        Me.PriceNxCk = New System.Windows.Forms.CheckBox
        Me.DiscountNxCk = New System.Windows.Forms.CheckBox
        Me.partnumLabel = New System.Windows.Forms.Label
        Me.partDesLabel = New System.Windows.Forms.Label
        Me.toolsPanel = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.AskQutCk = New System.Windows.Forms.CheckBox
        Me.AskPriceCk = New System.Windows.Forms.CheckBox
        Me.AskDisCk = New System.Windows.Forms.CheckBox
        Me.DCollateCk = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.adjTotBut = New System.Windows.Forms.Button
        Me.discountTotBut = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.onholdbut = New System.Windows.Forms.Button
        Me.printlastBut = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.payEftBut = New System.Windows.Forms.Button
        Me.PayCashBut = New System.Windows.Forms.Button
        Me.ArchiveBut = New System.Windows.Forms.Button
        Me.listInvBut = New System.Windows.Forms.Button
        Me.paywizBut = New System.Windows.Forms.Button
        Me.itemPanel = New System.Windows.Forms.Panel
        Me.editmodeLabel = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.itemlistPanel = New System.Windows.Forms.Panel
        Me.Labelnum1 = New System.Windows.Forms.Label
        Me.partBox1 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.priceBox1 = New System.Windows.Forms.TextBox
        Me.TaxBox1 = New System.Windows.Forms.TextBox
        Me.QtyBox1 = New System.Windows.Forms.TextBox
        Me.Labelnum2 = New System.Windows.Forms.Label
        Me.partBox2 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.priceBox2 = New System.Windows.Forms.TextBox
        Me.TaxBox2 = New System.Windows.Forms.TextBox
        Me.QtyBox2 = New System.Windows.Forms.TextBox
        Me.Labelnum3 = New System.Windows.Forms.Label
        Me.partBox3 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.priceBox3 = New System.Windows.Forms.TextBox
        Me.TaxBox3 = New System.Windows.Forms.TextBox
        Me.QtyBox3 = New System.Windows.Forms.TextBox
        Me.Labelnum4 = New System.Windows.Forms.Label
        Me.partBox4 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.priceBox4 = New System.Windows.Forms.TextBox
        Me.TaxBox4 = New System.Windows.Forms.TextBox
        Me.QtyBox4 = New System.Windows.Forms.TextBox
        Me.Labelnum5 = New System.Windows.Forms.Label
        Me.partBox5 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.priceBox5 = New System.Windows.Forms.TextBox
        Me.TaxBox5 = New System.Windows.Forms.TextBox
        Me.QtyBox5 = New System.Windows.Forms.TextBox
        Me.Labelnum6 = New System.Windows.Forms.Label
        Me.partBox6 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.priceBox6 = New System.Windows.Forms.TextBox
        Me.TaxBox6 = New System.Windows.Forms.TextBox
        Me.QtyBox6 = New System.Windows.Forms.TextBox
        Me.Labelnum7 = New System.Windows.Forms.Label
        Me.partBox7 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.priceBox7 = New System.Windows.Forms.TextBox
        Me.TaxBox7 = New System.Windows.Forms.TextBox
        Me.QtyBox7 = New System.Windows.Forms.TextBox
        Me.listUpBut = New System.Windows.Forms.Button
        Me.listDnBut = New System.Windows.Forms.Button
        Me.editokBut = New System.Windows.Forms.Button
        Me.editBut = New System.Windows.Forms.Button
        Me.deletebut = New System.Windows.Forms.Button
        Me.ppaylabel = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.taxtotLabel = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.changeLabel = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GtotLabel = New System.Windows.Forms.Label
        Me.stockpanel = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.findbox = New System.Windows.Forms.TextBox
        Me.findCk = New System.Windows.Forms.CheckBox
        Me.refineCk = New System.Windows.Forms.CheckBox
        Me.QtyNCk = New System.Windows.Forms.CheckBox
        Me.PriceNCk = New System.Windows.Forms.CheckBox
        Me.DisNCk = New System.Windows.Forms.CheckBox
        Me.ExitFindBut = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.partnumCk = New System.Windows.Forms.CheckBox
        Me.descripCk = New System.Windows.Forms.CheckBox
        Me.catalogCk = New System.Windows.Forms.CheckBox
        Me.groupCk = New System.Windows.Forms.CheckBox
        Me.noteCk = New System.Windows.Forms.CheckBox
        Me.savefindsetBut = New System.Windows.Forms.Button
        Me.FindRetCk = New System.Windows.Forms.CheckBox
        Me.PartsList = New System.Windows.Forms.ListView
        Me.recnum = New System.Windows.Forms.ColumnHeader
        Me.Part = New System.Windows.Forms.ColumnHeader
        Me.des = New System.Windows.Forms.ColumnHeader
        Me.catalogue = New System.Windows.Forms.ColumnHeader
        Me.Price = New System.Windows.Forms.ColumnHeader
        Me.PartPgUpBut = New System.Windows.Forms.Button
        Me.PartupBut = New System.Windows.Forms.Button
        Me.PartDnBut = New System.Windows.Forms.Button
        Me.PartPgDnBut = New System.Windows.Forms.Button
        Me.selectBut = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label141 = New System.Windows.Forms.Label
        Me.retailLabel = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.stocklabel = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.binLabel = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.GroupLabel = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.PointListLabel = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.DateLabel = New System.Windows.Forms.Label
        Me.custPanel = New System.Windows.Forms.Panel
        Me.customerLabel = New System.Windows.Forms.Label
        Me.custWarnLabel = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.nameBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.addBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.PostBox = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.phBox = New System.Windows.Forms.TextBox
        Me.taxexempCk = New System.Windows.Forms.CheckBox
        Me.RetailCk = New System.Windows.Forms.RadioButton
        Me.WholeCk = New System.Windows.Forms.RadioButton
        Me.bulkCk = New System.Windows.Forms.RadioButton
        Me.TradeCk = New System.Windows.Forms.RadioButton
        Me.CustListBut = New System.Windows.Forms.Button
        Me.addCustBut = New System.Windows.Forms.Button
        Me.custdoneBut = New System.Windows.Forms.Button
        Me.AskcustCk = New System.Windows.Forms.CheckBox
        Me.ShowCustListCk = New System.Windows.Forms.CheckBox
        Me.staffPanel = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.salesCombo = New System.Windows.Forms.ComboBox
        Me.StaffupBut = New System.Windows.Forms.Button
        Me.staffDnBut = New System.Windows.Forms.Button
        Me.staffOKBut = New System.Windows.Forms.Button
        Me.UserChangeBut = New System.Windows.Forms.Button
        Me.saveUserBut = New System.Windows.Forms.Button
        Me.staffCk = New System.Windows.Forms.CheckBox
        Me.LockStaffCk = New System.Windows.Forms.CheckBox
        Me.botpanel = New System.Windows.Forms.Panel
        Me.Label83 = New System.Windows.Forms.Label
        Me.nameBotPan = New System.Windows.Forms.Label
        Me.helpbox = New System.Windows.Forms.Label
        Me.HotKeyPanel = New System.Windows.Forms.Panel
        Me.b1 = New System.Windows.Forms.Button
        Me.b2 = New System.Windows.Forms.Button
        Me.b3 = New System.Windows.Forms.Button
        Me.b4 = New System.Windows.Forms.Button
        Me.b5 = New System.Windows.Forms.Button
        Me.b6 = New System.Windows.Forms.Button
        Me.b7 = New System.Windows.Forms.Button
        Me.b8 = New System.Windows.Forms.Button
        Me.b9 = New System.Windows.Forms.Button
        Me.b10 = New System.Windows.Forms.Button
        Me.b11 = New System.Windows.Forms.Button
        Me.b12 = New System.Windows.Forms.Button
        Me.b13 = New System.Windows.Forms.Button
        Me.b14 = New System.Windows.Forms.Button
        Me.b15 = New System.Windows.Forms.Button
        Me.b16 = New System.Windows.Forms.Button
        Me.b17 = New System.Windows.Forms.Button
        Me.b18 = New System.Windows.Forms.Button
        Me.b19 = New System.Windows.Forms.Button
        Me.b20 = New System.Windows.Forms.Button
        Me.b21 = New System.Windows.Forms.Button
        Me.b22 = New System.Windows.Forms.Button
        Me.b23 = New System.Windows.Forms.Button
        Me.b24 = New System.Windows.Forms.Button
        Me.b25 = New System.Windows.Forms.Button
        Me.b26 = New System.Windows.Forms.Button
        Me.b27 = New System.Windows.Forms.Button
        Me.b28 = New System.Windows.Forms.Button
        Me.b29 = New System.Windows.Forms.Button
        Me.b30 = New System.Windows.Forms.Button
        Me.b31 = New System.Windows.Forms.Button
        Me.b32 = New System.Windows.Forms.Button
        Me.b33 = New System.Windows.Forms.Button
        Me.b34 = New System.Windows.Forms.Button
        Me.b35 = New System.Windows.Forms.Button
        Me.b36 = New System.Windows.Forms.Button
        Me.b37 = New System.Windows.Forms.Button
        Me.b38 = New System.Windows.Forms.Button
        Me.b39 = New System.Windows.Forms.Button
        Me.b40 = New System.Windows.Forms.Button
        Me.m1 = New System.Windows.Forms.Button
        Me.m2 = New System.Windows.Forms.Button
        Me.m3 = New System.Windows.Forms.Button
        Me.m4 = New System.Windows.Forms.Button
        Me.HotkeyExit = New System.Windows.Forms.Button
        Me.keyPanel = New System.Windows.Forms.Panel
        Me.Nkey1 = New System.Windows.Forms.Label
        Me.Nkey2 = New System.Windows.Forms.Label
        Me.Nkey3 = New System.Windows.Forms.Label
        Me.Nkey4 = New System.Windows.Forms.Label
        Me.Nkey5 = New System.Windows.Forms.Label
        Me.Nkey6 = New System.Windows.Forms.Label
        Me.Nkey7 = New System.Windows.Forms.Label
        Me.Nkey8 = New System.Windows.Forms.Label
        Me.Nkey9 = New System.Windows.Forms.Label
        Me.Nkey0 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.backkey = New System.Windows.Forms.Label
        Me.hotkeyshow = New System.Windows.Forms.Label
        Me.key17 = New System.Windows.Forms.Label
        Me.key23 = New System.Windows.Forms.Label
        Me.key5 = New System.Windows.Forms.Label
        Me.key18 = New System.Windows.Forms.Label
        Me.key20 = New System.Windows.Forms.Label
        Me.key25 = New System.Windows.Forms.Label
        Me.key21 = New System.Windows.Forms.Label
        Me.key9 = New System.Windows.Forms.Label
        Me.key15 = New System.Windows.Forms.Label
        Me.key16 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.DelKey = New System.Windows.Forms.Label
        Me.capskey = New System.Windows.Forms.Label
        Me.key1 = New System.Windows.Forms.Label
        Me.key19 = New System.Windows.Forms.Label
        Me.key4 = New System.Windows.Forms.Label
        Me.key6 = New System.Windows.Forms.Label
        Me.key7 = New System.Windows.Forms.Label
        Me.key8 = New System.Windows.Forms.Label
        Me.key10 = New System.Windows.Forms.Label
        Me.key11 = New System.Windows.Forms.Label
        Me.key12 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.enterKey = New System.Windows.Forms.Label
        Me.Spacekey1 = New System.Windows.Forms.Label
        Me.key26 = New System.Windows.Forms.Label
        Me.key24 = New System.Windows.Forms.Label
        Me.key3 = New System.Windows.Forms.Label
        Me.key22 = New System.Windows.Forms.Label
        Me.key2 = New System.Windows.Forms.Label
        Me.key14 = New System.Windows.Forms.Label
        Me.key13 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Spacekey = New System.Windows.Forms.Label
        Me.LeftKey = New System.Windows.Forms.Label
        Me.RightKey = New System.Windows.Forms.Label
        Me.ClearKey = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.scanBut = New System.Windows.Forms.Button
        Me.staffBut = New System.Windows.Forms.Button
        Me.custBut = New System.Windows.Forms.Button
        Me.stockfilebut = New System.Windows.Forms.Button
        Me.setupBut = New System.Windows.Forms.Button
        Me.abkbut = New System.Windows.Forms.Button
        Me.pricebut = New System.Windows.Forms.Button
        Me.ordbut = New System.Windows.Forms.Button
        Me.menuBut = New System.Windows.Forms.Button
        Me.invbut = New System.Windows.Forms.Button
        Me.AbortBut = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.toppanel = New System.Windows.Forms.Panel
        Me.TillNumlabel = New System.Windows.Forms.Label
        Me.filebox = New System.Windows.Forms.Label
        Me.CustNameLabel = New System.Windows.Forms.Label
        Me.StaffLabel = New System.Windows.Forms.Label
        Me.topbutpanel = New System.Windows.Forms.Panel
        Me.helpBut = New System.Windows.Forms.Button
        Me.Tminbut = New System.Windows.Forms.Button
        Me.tmaxbut = New System.Windows.Forms.Button
        Me.texitbut = New System.Windows.Forms.Button
        Me.Timerscroll = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPole = New System.Windows.Forms.Timer(Me.components)
        Me.scanPanel.SuspendLayout()
        Me.toolsPanel.SuspendLayout()
        Me.itemPanel.SuspendLayout()
        Me.itemlistPanel.SuspendLayout()
        Me.stockpanel.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.custPanel.SuspendLayout()
        Me.staffPanel.SuspendLayout()
        Me.botpanel.SuspendLayout()
        Me.HotKeyPanel.SuspendLayout()
        Me.keyPanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.toppanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FileListBox
        '
        Me.FileListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileListBox.FormattingEnabled = True
        Me.FileListBox.Location = New System.Drawing.Point(577, 50)
        Me.FileListBox.Name = "FileListBox"
        Me.FileListBox.Pattern = "*.Pbf"
        Me.FileListBox.Size = New System.Drawing.Size(200, 400)
        Me.FileListBox.TabIndex = 0
        Me.FileListBox.Visible = False
        '
        'scanPanel
        '
        Me.scanPanel.BackColor = System.Drawing.Color.Transparent
        Me.scanPanel.Controls.Add(Me.scanBox)
        Me.scanPanel.Controls.Add(Me.ScanOkBut)
        Me.scanPanel.Controls.Add(Me.findBut)
        Me.scanPanel.Controls.Add(Me.QtyNxCk)
        Me.scanPanel.Controls.Add(Me.PriceNxCk)
        Me.scanPanel.Controls.Add(Me.DiscountNxCk)
        Me.scanPanel.Controls.Add(Me.partnumLabel)
        Me.scanPanel.Controls.Add(Me.partDesLabel)
        Me.scanPanel.Location = New System.Drawing.Point(1, 50)
        Me.scanPanel.Name = "scanPanel"
        Me.scanPanel.Size = New System.Drawing.Size(875, 94)
        Me.scanPanel.TabIndex = 1
        '
        'scanBox
        '
        Me.scanBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scanBox.Location = New System.Drawing.Point(8, 6)
        Me.scanBox.Name = "scanBox"
        Me.scanBox.Size = New System.Drawing.Size(260, 32)
        Me.scanBox.TabIndex = 0
        Me.scanBox.Tag = "Scan or type a part number and press Enter. Type = to find a part."
        '
        'ScanOkBut
        '
        Me.ScanOkBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ScanOkBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ScanOkBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.ScanOkBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ScanOkBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScanOkBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanOkBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ScanOkBut.Location = New System.Drawing.Point(272, 4)
        Me.ScanOkBut.Name = "ScanOkBut"
        Me.ScanOkBut.Size = New System.Drawing.Size(70, 38)
        Me.ScanOkBut.TabIndex = 1
        Me.ScanOkBut.Tag = "Click to add the part shown under the scan box to the sale."
        Me.ScanOkBut.Text = "OK"
        Me.ScanOkBut.UseVisualStyleBackColor = False
        '
        'findBut
        '
        Me.findBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.findBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.findBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.findBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.findBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.findBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.findBut.Location = New System.Drawing.Point(346, 4)
        Me.findBut.Name = "findBut"
        Me.findBut.Size = New System.Drawing.Size(90, 38)
        Me.findBut.TabIndex = 2
        Me.findBut.Tag = "Click to find a part in the stock file (F3, = or +)."
        Me.findBut.Text = "Find  F3"
        Me.findBut.UseVisualStyleBackColor = False
        '
        'QtyNxCk
        '
        Me.QtyNxCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.QtyNxCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.QtyNxCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.QtyNxCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.QtyNxCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.QtyNxCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QtyNxCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QtyNxCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QtyNxCk.Location = New System.Drawing.Point(440, 4)
        Me.QtyNxCk.Name = "QtyNxCk"
        Me.QtyNxCk.Size = New System.Drawing.Size(140, 38)
        Me.QtyNxCk.TabIndex = 3
        Me.QtyNxCk.Tag = "Click to be asked for the quantity of the next item only (F10)."
        Me.QtyNxCk.Text = "Qty Next  F10"
        Me.QtyNxCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QtyNxCk.UseVisualStyleBackColor = False
        '
        'PriceNxCk
        '
        Me.PriceNxCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.PriceNxCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PriceNxCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PriceNxCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.PriceNxCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.PriceNxCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PriceNxCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceNxCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PriceNxCk.Location = New System.Drawing.Point(584, 4)
        Me.PriceNxCk.Name = "PriceNxCk"
        Me.PriceNxCk.Size = New System.Drawing.Size(140, 38)
        Me.PriceNxCk.TabIndex = 4
        Me.PriceNxCk.Tag = "Click to be asked for the price of the next item only (F11)."
        Me.PriceNxCk.Text = "Price Next  F11"
        Me.PriceNxCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PriceNxCk.UseVisualStyleBackColor = False
        '
        'DiscountNxCk
        '
        Me.DiscountNxCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.DiscountNxCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.DiscountNxCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DiscountNxCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.DiscountNxCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.DiscountNxCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DiscountNxCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountNxCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DiscountNxCk.Location = New System.Drawing.Point(728, 4)
        Me.DiscountNxCk.Name = "DiscountNxCk"
        Me.DiscountNxCk.Size = New System.Drawing.Size(140, 38)
        Me.DiscountNxCk.TabIndex = 5
        Me.DiscountNxCk.Tag = "Click to be asked for a discount on the next item only (F12)."
        Me.DiscountNxCk.Text = "Discount Next  F12"
        Me.DiscountNxCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DiscountNxCk.UseVisualStyleBackColor = False
        '
        'partnumLabel
        '
        Me.partnumLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.partnumLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.partnumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partnumLabel.ForeColor = System.Drawing.Color.Black
        Me.partnumLabel.Location = New System.Drawing.Point(8, 50)
        Me.partnumLabel.Name = "partnumLabel"
        Me.partnumLabel.Size = New System.Drawing.Size(260, 34)
        Me.partnumLabel.TabIndex = 6
        Me.partnumLabel.Tag = "Part number found for the number typed. OK adds it to the sale."
        Me.partnumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.partnumLabel.UseMnemonic = False
        '
        'partDesLabel
        '
        Me.partDesLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.partDesLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.partDesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partDesLabel.ForeColor = System.Drawing.Color.Black
        Me.partDesLabel.Location = New System.Drawing.Point(272, 50)
        Me.partDesLabel.Name = "partDesLabel"
        Me.partDesLabel.Size = New System.Drawing.Size(596, 34)
        Me.partDesLabel.TabIndex = 7
        Me.partDesLabel.Tag = "Description of the part found for the number typed."
        Me.partDesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.partDesLabel.UseMnemonic = False
        '
        'toolsPanel
        '
        Me.toolsPanel.BackColor = System.Drawing.Color.Transparent
        Me.toolsPanel.Controls.Add(Me.Label11)
        Me.toolsPanel.Controls.Add(Me.AskQutCk)
        Me.toolsPanel.Controls.Add(Me.AskPriceCk)
        Me.toolsPanel.Controls.Add(Me.AskDisCk)
        Me.toolsPanel.Controls.Add(Me.DCollateCk)
        Me.toolsPanel.Controls.Add(Me.Label16)
        Me.toolsPanel.Controls.Add(Me.adjTotBut)
        Me.toolsPanel.Controls.Add(Me.discountTotBut)
        Me.toolsPanel.Controls.Add(Me.Label17)
        Me.toolsPanel.Controls.Add(Me.onholdbut)
        Me.toolsPanel.Controls.Add(Me.printlastBut)
        Me.toolsPanel.Controls.Add(Me.Label18)
        Me.toolsPanel.Controls.Add(Me.payEftBut)
        Me.toolsPanel.Controls.Add(Me.PayCashBut)
        Me.toolsPanel.Controls.Add(Me.ArchiveBut)
        Me.toolsPanel.Controls.Add(Me.listInvBut)
        Me.toolsPanel.Controls.Add(Me.paywizBut)
        Me.toolsPanel.Location = New System.Drawing.Point(1, 404)
        Me.toolsPanel.Name = "toolsPanel"
        Me.toolsPanel.Size = New System.Drawing.Size(875, 86)
        Me.toolsPanel.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 18)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Ask on every item"
        '
        'AskQutCk
        '
        Me.AskQutCk.BackColor = System.Drawing.Color.Transparent
        Me.AskQutCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AskQutCk.Location = New System.Drawing.Point(4, 20)
        Me.AskQutCk.Name = "AskQutCk"
        Me.AskQutCk.Size = New System.Drawing.Size(118, 30)
        Me.AskQutCk.TabIndex = 1
        Me.AskQutCk.Tag = "Tick to be asked for the quantity of every item scanned."
        Me.AskQutCk.Text = "Ask Quantity"
        Me.AskQutCk.UseVisualStyleBackColor = False
        '
        'AskPriceCk
        '
        Me.AskPriceCk.BackColor = System.Drawing.Color.Transparent
        Me.AskPriceCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AskPriceCk.Location = New System.Drawing.Point(126, 20)
        Me.AskPriceCk.Name = "AskPriceCk"
        Me.AskPriceCk.Size = New System.Drawing.Size(118, 30)
        Me.AskPriceCk.TabIndex = 2
        Me.AskPriceCk.Tag = "Tick to be asked for the price of every item scanned."
        Me.AskPriceCk.Text = "Ask Price"
        Me.AskPriceCk.UseVisualStyleBackColor = False
        '
        'AskDisCk
        '
        Me.AskDisCk.BackColor = System.Drawing.Color.Transparent
        Me.AskDisCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AskDisCk.Location = New System.Drawing.Point(4, 52)
        Me.AskDisCk.Name = "AskDisCk"
        Me.AskDisCk.Size = New System.Drawing.Size(118, 30)
        Me.AskDisCk.TabIndex = 3
        Me.AskDisCk.Tag = "Tick to be asked for a discount on every item scanned."
        Me.AskDisCk.Text = "Ask Discount"
        Me.AskDisCk.UseVisualStyleBackColor = False
        '
        'DCollateCk
        '
        Me.DCollateCk.BackColor = System.Drawing.Color.Transparent
        Me.DCollateCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCollateCk.Location = New System.Drawing.Point(126, 52)
        Me.DCollateCk.Name = "DCollateCk"
        Me.DCollateCk.Size = New System.Drawing.Size(118, 30)
        Me.DCollateCk.TabIndex = 4
        Me.DCollateCk.Tag = "Tick so a part scanned again goes on a new line instead of adding to its quantity."
        Me.DCollateCk.Text = "Don't Collate"
        Me.DCollateCk.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(250, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(168, 18)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Total"
        '
        'adjTotBut
        '
        Me.adjTotBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.adjTotBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.adjTotBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.adjTotBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.adjTotBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.adjTotBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adjTotBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.adjTotBut.Location = New System.Drawing.Point(250, 20)
        Me.adjTotBut.Name = "adjTotBut"
        Me.adjTotBut.Size = New System.Drawing.Size(82, 62)
        Me.adjTotBut.TabIndex = 6
        Me.adjTotBut.Tag = "Click to change the total of the sale to a new amount."
        Me.adjTotBut.Text = "Adjust Total"
        Me.adjTotBut.UseVisualStyleBackColor = False
        '
        'discountTotBut
        '
        Me.discountTotBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.discountTotBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.discountTotBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.discountTotBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.discountTotBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.discountTotBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.discountTotBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.discountTotBut.Location = New System.Drawing.Point(336, 20)
        Me.discountTotBut.Name = "discountTotBut"
        Me.discountTotBut.Size = New System.Drawing.Size(82, 62)
        Me.discountTotBut.TabIndex = 7
        Me.discountTotBut.Tag = "Click to take a percent discount off the total of the sale."
        Me.discountTotBut.Text = "Discount Total %"
        Me.discountTotBut.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(424, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(168, 18)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Sale"
        '
        'onholdbut
        '
        Me.onholdbut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.onholdbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.onholdbut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.onholdbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.onholdbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.onholdbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onholdbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.onholdbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.onholdbut.Location = New System.Drawing.Point(424, 20)
        Me.onholdbut.Name = "onholdbut"
        Me.onholdbut.Size = New System.Drawing.Size(82, 62)
        Me.onholdbut.TabIndex = 9
        Me.onholdbut.Tag = "Click to put this sale on hold, or to take back a held sale."
        Me.onholdbut.Text = "Hold / Recall"
        Me.onholdbut.UseVisualStyleBackColor = False
        '
        'printlastBut
        '
        Me.printlastBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.printlastBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.printlastBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.printlastBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.printlastBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.printlastBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printlastBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.printlastBut.Location = New System.Drawing.Point(510, 20)
        Me.printlastBut.Name = "printlastBut"
        Me.printlastBut.Size = New System.Drawing.Size(82, 62)
        Me.printlastBut.TabIndex = 10
        Me.printlastBut.Tag = "Click to print the last sale again."
        Me.printlastBut.Text = "Print Last"
        Me.printlastBut.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(598, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(168, 18)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Invoices"
        '
        'payEftBut
        '
        Me.payEftBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.payEftBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.payEftBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.payEftBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.payEftBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.payEftBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.payEftBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.payEftBut.Location = New System.Drawing.Point(598, 20)
        Me.payEftBut.Name = "payEftBut"
        Me.payEftBut.Size = New System.Drawing.Size(82, 62)
        Me.payEftBut.TabIndex = 12
        Me.payEftBut.Text = "Quick EFTPOS"
        Me.payEftBut.UseVisualStyleBackColor = False
        Me.payEftBut.Visible = False
        '
        'PayCashBut
        '
        Me.PayCashBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PayCashBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.PayCashBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.PayCashBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PayCashBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PayCashBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayCashBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayCashBut.Location = New System.Drawing.Point(684, 20)
        Me.PayCashBut.Name = "PayCashBut"
        Me.PayCashBut.Size = New System.Drawing.Size(82, 62)
        Me.PayCashBut.TabIndex = 13
        Me.PayCashBut.Text = "Quick Cash"
        Me.PayCashBut.UseVisualStyleBackColor = False
        Me.PayCashBut.Visible = False
        '
        'ArchiveBut
        '
        Me.ArchiveBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ArchiveBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ArchiveBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.ArchiveBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ArchiveBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ArchiveBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArchiveBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ArchiveBut.Location = New System.Drawing.Point(598, 20)
        Me.ArchiveBut.Name = "ArchiveBut"
        Me.ArchiveBut.Size = New System.Drawing.Size(82, 62)
        Me.ArchiveBut.TabIndex = 14
        Me.ArchiveBut.Tag = "Click to see this month's archive of sales and print one again."
        Me.ArchiveBut.Text = "Archive"
        Me.ArchiveBut.UseVisualStyleBackColor = False
        '
        'listInvBut
        '
        Me.listInvBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.listInvBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.listInvBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.listInvBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.listInvBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listInvBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listInvBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.listInvBut.Location = New System.Drawing.Point(684, 20)
        Me.listInvBut.Name = "listInvBut"
        Me.listInvBut.Size = New System.Drawing.Size(82, 62)
        Me.listInvBut.TabIndex = 15
        Me.listInvBut.Tag = "Click to list the saved invoices and bring one back into the till."
        Me.listInvBut.Text = "List Invoices"
        Me.listInvBut.UseVisualStyleBackColor = False
        '
        'paywizBut
        '
        Me.paywizBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.paywizBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.paywizBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.paywizBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.paywizBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.paywizBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paywizBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.paywizBut.Location = New System.Drawing.Point(772, 2)
        Me.paywizBut.Name = "paywizBut"
        Me.paywizBut.Size = New System.Drawing.Size(99, 80)
        Me.paywizBut.TabIndex = 16
        Me.paywizBut.Tag = "Click to take payment for this sale (F9)."
        Me.paywizBut.Text = "Pay  F9"
        Me.paywizBut.UseVisualStyleBackColor = False
        '
        'itemPanel
        '
        Me.itemPanel.BackColor = System.Drawing.Color.Transparent
        Me.itemPanel.Controls.Add(Me.editmodeLabel)
        Me.itemPanel.Controls.Add(Me.Label6)
        Me.itemPanel.Controls.Add(Me.Label1)
        Me.itemPanel.Controls.Add(Me.Label2)
        Me.itemPanel.Controls.Add(Me.Label3)
        Me.itemPanel.Controls.Add(Me.Label4)
        Me.itemPanel.Controls.Add(Me.Label5)
        Me.itemPanel.Controls.Add(Me.itemlistPanel)
        Me.itemPanel.Controls.Add(Me.listUpBut)
        Me.itemPanel.Controls.Add(Me.listDnBut)
        Me.itemPanel.Controls.Add(Me.editokBut)
        Me.itemPanel.Controls.Add(Me.editBut)
        Me.itemPanel.Controls.Add(Me.deletebut)
        Me.itemPanel.Controls.Add(Me.ppaylabel)
        Me.itemPanel.Controls.Add(Me.Label8)
        Me.itemPanel.Controls.Add(Me.taxtotLabel)
        Me.itemPanel.Controls.Add(Me.Label24)
        Me.itemPanel.Controls.Add(Me.changeLabel)
        Me.itemPanel.Controls.Add(Me.Label7)
        Me.itemPanel.Controls.Add(Me.GtotLabel)
        Me.itemPanel.Location = New System.Drawing.Point(1, 50)
        Me.itemPanel.Name = "itemPanel"
        Me.itemPanel.Size = New System.Drawing.Size(875, 440)
        Me.itemPanel.TabIndex = 3
        '
        'editmodeLabel
        '
        Me.editmodeLabel.BackColor = System.Drawing.Color.Transparent
        Me.editmodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editmodeLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.editmodeLabel.Location = New System.Drawing.Point(8, 30)
        Me.editmodeLabel.Name = "editmodeLabel"
        Me.editmodeLabel.Size = New System.Drawing.Size(690, 40)
        Me.editmodeLabel.TabIndex = 0
        Me.editmodeLabel.Text = "EDIT MODE:  change the lines below, then click OK Edit"
        Me.editmodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.editmodeLabel.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(0, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 18)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Line"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(38, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Part No."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(170, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(310, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Description"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(482, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Price"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(584, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 18)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Tax %"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(636, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 18)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Qty"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'itemlistPanel
        '
        Me.itemlistPanel.BackColor = System.Drawing.Color.Transparent
        Me.itemlistPanel.Controls.Add(Me.Labelnum1)
        Me.itemlistPanel.Controls.Add(Me.partBox1)
        Me.itemlistPanel.Controls.Add(Me.TextBox1)
        Me.itemlistPanel.Controls.Add(Me.priceBox1)
        Me.itemlistPanel.Controls.Add(Me.TaxBox1)
        Me.itemlistPanel.Controls.Add(Me.QtyBox1)
        Me.itemlistPanel.Controls.Add(Me.Labelnum2)
        Me.itemlistPanel.Controls.Add(Me.partBox2)
        Me.itemlistPanel.Controls.Add(Me.TextBox2)
        Me.itemlistPanel.Controls.Add(Me.priceBox2)
        Me.itemlistPanel.Controls.Add(Me.TaxBox2)
        Me.itemlistPanel.Controls.Add(Me.QtyBox2)
        Me.itemlistPanel.Controls.Add(Me.Labelnum3)
        Me.itemlistPanel.Controls.Add(Me.partBox3)
        Me.itemlistPanel.Controls.Add(Me.TextBox3)
        Me.itemlistPanel.Controls.Add(Me.priceBox3)
        Me.itemlistPanel.Controls.Add(Me.TaxBox3)
        Me.itemlistPanel.Controls.Add(Me.QtyBox3)
        Me.itemlistPanel.Controls.Add(Me.Labelnum4)
        Me.itemlistPanel.Controls.Add(Me.partBox4)
        Me.itemlistPanel.Controls.Add(Me.TextBox4)
        Me.itemlistPanel.Controls.Add(Me.priceBox4)
        Me.itemlistPanel.Controls.Add(Me.TaxBox4)
        Me.itemlistPanel.Controls.Add(Me.QtyBox4)
        Me.itemlistPanel.Controls.Add(Me.Labelnum5)
        Me.itemlistPanel.Controls.Add(Me.partBox5)
        Me.itemlistPanel.Controls.Add(Me.TextBox5)
        Me.itemlistPanel.Controls.Add(Me.priceBox5)
        Me.itemlistPanel.Controls.Add(Me.TaxBox5)
        Me.itemlistPanel.Controls.Add(Me.QtyBox5)
        Me.itemlistPanel.Controls.Add(Me.Labelnum6)
        Me.itemlistPanel.Controls.Add(Me.partBox6)
        Me.itemlistPanel.Controls.Add(Me.TextBox6)
        Me.itemlistPanel.Controls.Add(Me.priceBox6)
        Me.itemlistPanel.Controls.Add(Me.TaxBox6)
        Me.itemlistPanel.Controls.Add(Me.QtyBox6)
        Me.itemlistPanel.Controls.Add(Me.Labelnum7)
        Me.itemlistPanel.Controls.Add(Me.partBox7)
        Me.itemlistPanel.Controls.Add(Me.TextBox7)
        Me.itemlistPanel.Controls.Add(Me.priceBox7)
        Me.itemlistPanel.Controls.Add(Me.TaxBox7)
        Me.itemlistPanel.Controls.Add(Me.QtyBox7)
        Me.itemlistPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itemlistPanel.Location = New System.Drawing.Point(0, 118)
        Me.itemlistPanel.Name = "itemlistPanel"
        Me.itemlistPanel.Size = New System.Drawing.Size(700, 200)
        Me.itemlistPanel.TabIndex = 7
        '
        'Labelnum1
        '
        Me.Labelnum1.BackColor = System.Drawing.Color.Transparent
        Me.Labelnum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnum1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelnum1.Location = New System.Drawing.Point(2, 2)
        Me.Labelnum1.Name = "Labelnum1"
        Me.Labelnum1.Size = New System.Drawing.Size(34, 26)
        Me.Labelnum1.TabIndex = 101
        Me.Labelnum1.Text = "1"
        Me.Labelnum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'partBox1
        '
        Me.partBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.partBox1.Location = New System.Drawing.Point(38, 2)
        Me.partBox1.Name = "partBox1"
        Me.partBox1.ReadOnly = True
        Me.partBox1.Size = New System.Drawing.Size(130, 26)
        Me.partBox1.TabIndex = 0
        Me.partBox1.TabStop = False
        Me.partBox1.Tag = "1"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(170, 2)
        Me.TextBox1.MaxLength = 45
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(310, 26)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Tag = "1"
        '
        'priceBox1
        '
        Me.priceBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.priceBox1.Location = New System.Drawing.Point(482, 2)
        Me.priceBox1.Name = "priceBox1"
        Me.priceBox1.Size = New System.Drawing.Size(100, 26)
        Me.priceBox1.TabIndex = 2
        Me.priceBox1.Tag = "1"
        Me.priceBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxBox1
        '
        Me.TaxBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TaxBox1.Location = New System.Drawing.Point(584, 2)
        Me.TaxBox1.MaxLength = 4
        Me.TaxBox1.Name = "TaxBox1"
        Me.TaxBox1.Size = New System.Drawing.Size(50, 26)
        Me.TaxBox1.TabIndex = 3
        Me.TaxBox1.Tag = "1"
        Me.TaxBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QtyBox1
        '
        Me.QtyBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.QtyBox1.Location = New System.Drawing.Point(636, 2)
        Me.QtyBox1.MaxLength = 6
        Me.QtyBox1.Name = "QtyBox1"
        Me.QtyBox1.Size = New System.Drawing.Size(60, 26)
        Me.QtyBox1.TabIndex = 4
        Me.QtyBox1.Tag = "1"
        Me.QtyBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Labelnum2
        '
        Me.Labelnum2.BackColor = System.Drawing.Color.Transparent
        Me.Labelnum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnum2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelnum2.Location = New System.Drawing.Point(2, 30)
        Me.Labelnum2.Name = "Labelnum2"
        Me.Labelnum2.Size = New System.Drawing.Size(34, 26)
        Me.Labelnum2.TabIndex = 102
        Me.Labelnum2.Text = "2"
        Me.Labelnum2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'partBox2
        '
        Me.partBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.partBox2.Location = New System.Drawing.Point(38, 30)
        Me.partBox2.Name = "partBox2"
        Me.partBox2.ReadOnly = True
        Me.partBox2.Size = New System.Drawing.Size(130, 26)
        Me.partBox2.TabIndex = 5
        Me.partBox2.TabStop = False
        Me.partBox2.Tag = "2"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(170, 30)
        Me.TextBox2.MaxLength = 45
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(310, 26)
        Me.TextBox2.TabIndex = 6
        Me.TextBox2.Tag = "2"
        '
        'priceBox2
        '
        Me.priceBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.priceBox2.Location = New System.Drawing.Point(482, 30)
        Me.priceBox2.Name = "priceBox2"
        Me.priceBox2.Size = New System.Drawing.Size(100, 26)
        Me.priceBox2.TabIndex = 7
        Me.priceBox2.Tag = "2"
        Me.priceBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxBox2
        '
        Me.TaxBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TaxBox2.Location = New System.Drawing.Point(584, 30)
        Me.TaxBox2.MaxLength = 4
        Me.TaxBox2.Name = "TaxBox2"
        Me.TaxBox2.Size = New System.Drawing.Size(50, 26)
        Me.TaxBox2.TabIndex = 8
        Me.TaxBox2.Tag = "2"
        Me.TaxBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QtyBox2
        '
        Me.QtyBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.QtyBox2.Location = New System.Drawing.Point(636, 30)
        Me.QtyBox2.MaxLength = 6
        Me.QtyBox2.Name = "QtyBox2"
        Me.QtyBox2.Size = New System.Drawing.Size(60, 26)
        Me.QtyBox2.TabIndex = 9
        Me.QtyBox2.Tag = "2"
        Me.QtyBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Labelnum3
        '
        Me.Labelnum3.BackColor = System.Drawing.Color.Transparent
        Me.Labelnum3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnum3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelnum3.Location = New System.Drawing.Point(2, 58)
        Me.Labelnum3.Name = "Labelnum3"
        Me.Labelnum3.Size = New System.Drawing.Size(34, 26)
        Me.Labelnum3.TabIndex = 103
        Me.Labelnum3.Text = "3"
        Me.Labelnum3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'partBox3
        '
        Me.partBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.partBox3.Location = New System.Drawing.Point(38, 58)
        Me.partBox3.Name = "partBox3"
        Me.partBox3.ReadOnly = True
        Me.partBox3.Size = New System.Drawing.Size(130, 26)
        Me.partBox3.TabIndex = 10
        Me.partBox3.TabStop = False
        Me.partBox3.Tag = "3"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(170, 58)
        Me.TextBox3.MaxLength = 45
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(310, 26)
        Me.TextBox3.TabIndex = 11
        Me.TextBox3.Tag = "3"
        '
        'priceBox3
        '
        Me.priceBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.priceBox3.Location = New System.Drawing.Point(482, 58)
        Me.priceBox3.Name = "priceBox3"
        Me.priceBox3.Size = New System.Drawing.Size(100, 26)
        Me.priceBox3.TabIndex = 12
        Me.priceBox3.Tag = "3"
        Me.priceBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxBox3
        '
        Me.TaxBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TaxBox3.Location = New System.Drawing.Point(584, 58)
        Me.TaxBox3.MaxLength = 4
        Me.TaxBox3.Name = "TaxBox3"
        Me.TaxBox3.Size = New System.Drawing.Size(50, 26)
        Me.TaxBox3.TabIndex = 13
        Me.TaxBox3.Tag = "3"
        Me.TaxBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QtyBox3
        '
        Me.QtyBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.QtyBox3.Location = New System.Drawing.Point(636, 58)
        Me.QtyBox3.MaxLength = 6
        Me.QtyBox3.Name = "QtyBox3"
        Me.QtyBox3.Size = New System.Drawing.Size(60, 26)
        Me.QtyBox3.TabIndex = 14
        Me.QtyBox3.Tag = "3"
        Me.QtyBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Labelnum4
        '
        Me.Labelnum4.BackColor = System.Drawing.Color.Transparent
        Me.Labelnum4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnum4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelnum4.Location = New System.Drawing.Point(2, 86)
        Me.Labelnum4.Name = "Labelnum4"
        Me.Labelnum4.Size = New System.Drawing.Size(34, 26)
        Me.Labelnum4.TabIndex = 104
        Me.Labelnum4.Text = "4"
        Me.Labelnum4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'partBox4
        '
        Me.partBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.partBox4.Location = New System.Drawing.Point(38, 86)
        Me.partBox4.Name = "partBox4"
        Me.partBox4.ReadOnly = True
        Me.partBox4.Size = New System.Drawing.Size(130, 26)
        Me.partBox4.TabIndex = 15
        Me.partBox4.TabStop = False
        Me.partBox4.Tag = "4"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(170, 86)
        Me.TextBox4.MaxLength = 45
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(310, 26)
        Me.TextBox4.TabIndex = 16
        Me.TextBox4.Tag = "4"
        '
        'priceBox4
        '
        Me.priceBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.priceBox4.Location = New System.Drawing.Point(482, 86)
        Me.priceBox4.Name = "priceBox4"
        Me.priceBox4.Size = New System.Drawing.Size(100, 26)
        Me.priceBox4.TabIndex = 17
        Me.priceBox4.Tag = "4"
        Me.priceBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxBox4
        '
        Me.TaxBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TaxBox4.Location = New System.Drawing.Point(584, 86)
        Me.TaxBox4.MaxLength = 4
        Me.TaxBox4.Name = "TaxBox4"
        Me.TaxBox4.Size = New System.Drawing.Size(50, 26)
        Me.TaxBox4.TabIndex = 18
        Me.TaxBox4.Tag = "4"
        Me.TaxBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QtyBox4
        '
        Me.QtyBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.QtyBox4.Location = New System.Drawing.Point(636, 86)
        Me.QtyBox4.MaxLength = 6
        Me.QtyBox4.Name = "QtyBox4"
        Me.QtyBox4.Size = New System.Drawing.Size(60, 26)
        Me.QtyBox4.TabIndex = 19
        Me.QtyBox4.Tag = "4"
        Me.QtyBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Labelnum5
        '
        Me.Labelnum5.BackColor = System.Drawing.Color.Transparent
        Me.Labelnum5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnum5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelnum5.Location = New System.Drawing.Point(2, 114)
        Me.Labelnum5.Name = "Labelnum5"
        Me.Labelnum5.Size = New System.Drawing.Size(34, 26)
        Me.Labelnum5.TabIndex = 105
        Me.Labelnum5.Text = "5"
        Me.Labelnum5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'partBox5
        '
        Me.partBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.partBox5.Location = New System.Drawing.Point(38, 114)
        Me.partBox5.Name = "partBox5"
        Me.partBox5.ReadOnly = True
        Me.partBox5.Size = New System.Drawing.Size(130, 26)
        Me.partBox5.TabIndex = 20
        Me.partBox5.TabStop = False
        Me.partBox5.Tag = "5"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(170, 114)
        Me.TextBox5.MaxLength = 45
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(310, 26)
        Me.TextBox5.TabIndex = 21
        Me.TextBox5.Tag = "5"
        '
        'priceBox5
        '
        Me.priceBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.priceBox5.Location = New System.Drawing.Point(482, 114)
        Me.priceBox5.Name = "priceBox5"
        Me.priceBox5.Size = New System.Drawing.Size(100, 26)
        Me.priceBox5.TabIndex = 22
        Me.priceBox5.Tag = "5"
        Me.priceBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxBox5
        '
        Me.TaxBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TaxBox5.Location = New System.Drawing.Point(584, 114)
        Me.TaxBox5.MaxLength = 4
        Me.TaxBox5.Name = "TaxBox5"
        Me.TaxBox5.Size = New System.Drawing.Size(50, 26)
        Me.TaxBox5.TabIndex = 23
        Me.TaxBox5.Tag = "5"
        Me.TaxBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QtyBox5
        '
        Me.QtyBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.QtyBox5.Location = New System.Drawing.Point(636, 114)
        Me.QtyBox5.MaxLength = 6
        Me.QtyBox5.Name = "QtyBox5"
        Me.QtyBox5.Size = New System.Drawing.Size(60, 26)
        Me.QtyBox5.TabIndex = 24
        Me.QtyBox5.Tag = "5"
        Me.QtyBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Labelnum6
        '
        Me.Labelnum6.BackColor = System.Drawing.Color.Transparent
        Me.Labelnum6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnum6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelnum6.Location = New System.Drawing.Point(2, 142)
        Me.Labelnum6.Name = "Labelnum6"
        Me.Labelnum6.Size = New System.Drawing.Size(34, 26)
        Me.Labelnum6.TabIndex = 106
        Me.Labelnum6.Text = "6"
        Me.Labelnum6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'partBox6
        '
        Me.partBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.partBox6.Location = New System.Drawing.Point(38, 142)
        Me.partBox6.Name = "partBox6"
        Me.partBox6.ReadOnly = True
        Me.partBox6.Size = New System.Drawing.Size(130, 26)
        Me.partBox6.TabIndex = 25
        Me.partBox6.TabStop = False
        Me.partBox6.Tag = "6"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox6.Location = New System.Drawing.Point(170, 142)
        Me.TextBox6.MaxLength = 45
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(310, 26)
        Me.TextBox6.TabIndex = 26
        Me.TextBox6.Tag = "6"
        '
        'priceBox6
        '
        Me.priceBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.priceBox6.Location = New System.Drawing.Point(482, 142)
        Me.priceBox6.Name = "priceBox6"
        Me.priceBox6.Size = New System.Drawing.Size(100, 26)
        Me.priceBox6.TabIndex = 27
        Me.priceBox6.Tag = "6"
        Me.priceBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxBox6
        '
        Me.TaxBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TaxBox6.Location = New System.Drawing.Point(584, 142)
        Me.TaxBox6.MaxLength = 4
        Me.TaxBox6.Name = "TaxBox6"
        Me.TaxBox6.Size = New System.Drawing.Size(50, 26)
        Me.TaxBox6.TabIndex = 28
        Me.TaxBox6.Tag = "6"
        Me.TaxBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QtyBox6
        '
        Me.QtyBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.QtyBox6.Location = New System.Drawing.Point(636, 142)
        Me.QtyBox6.MaxLength = 6
        Me.QtyBox6.Name = "QtyBox6"
        Me.QtyBox6.Size = New System.Drawing.Size(60, 26)
        Me.QtyBox6.TabIndex = 29
        Me.QtyBox6.Tag = "6"
        Me.QtyBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Labelnum7
        '
        Me.Labelnum7.BackColor = System.Drawing.Color.Transparent
        Me.Labelnum7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelnum7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelnum7.Location = New System.Drawing.Point(2, 170)
        Me.Labelnum7.Name = "Labelnum7"
        Me.Labelnum7.Size = New System.Drawing.Size(34, 26)
        Me.Labelnum7.TabIndex = 107
        Me.Labelnum7.Text = "7"
        Me.Labelnum7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'partBox7
        '
        Me.partBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.partBox7.Location = New System.Drawing.Point(38, 170)
        Me.partBox7.Name = "partBox7"
        Me.partBox7.ReadOnly = True
        Me.partBox7.Size = New System.Drawing.Size(130, 26)
        Me.partBox7.TabIndex = 30
        Me.partBox7.TabStop = False
        Me.partBox7.Tag = "7"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(170, 170)
        Me.TextBox7.MaxLength = 45
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(310, 26)
        Me.TextBox7.TabIndex = 31
        Me.TextBox7.Tag = "7"
        '
        'priceBox7
        '
        Me.priceBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.priceBox7.Location = New System.Drawing.Point(482, 170)
        Me.priceBox7.Name = "priceBox7"
        Me.priceBox7.Size = New System.Drawing.Size(100, 26)
        Me.priceBox7.TabIndex = 32
        Me.priceBox7.Tag = "7"
        Me.priceBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxBox7
        '
        Me.TaxBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TaxBox7.Location = New System.Drawing.Point(584, 170)
        Me.TaxBox7.MaxLength = 4
        Me.TaxBox7.Name = "TaxBox7"
        Me.TaxBox7.Size = New System.Drawing.Size(50, 26)
        Me.TaxBox7.TabIndex = 33
        Me.TaxBox7.Tag = "7"
        Me.TaxBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QtyBox7
        '
        Me.QtyBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.QtyBox7.Location = New System.Drawing.Point(636, 170)
        Me.QtyBox7.MaxLength = 6
        Me.QtyBox7.Name = "QtyBox7"
        Me.QtyBox7.Size = New System.Drawing.Size(60, 26)
        Me.QtyBox7.TabIndex = 34
        Me.QtyBox7.Tag = "7"
        Me.QtyBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'listUpBut
        '
        Me.listUpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.listUpBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.listUpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.listUpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.listUpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listUpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listUpBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.listUpBut.Location = New System.Drawing.Point(706, 118)
        Me.listUpBut.Name = "listUpBut"
        Me.listUpBut.Size = New System.Drawing.Size(80, 46)
        Me.listUpBut.TabIndex = 8
        Me.listUpBut.Tag = "Click to move up one line of the sale. Hold down to keep scrolling."
        Me.listUpBut.Text = "Up"
        Me.listUpBut.UseVisualStyleBackColor = False
        '
        'listDnBut
        '
        Me.listDnBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.listDnBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.listDnBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.listDnBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.listDnBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listDnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listDnBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.listDnBut.Location = New System.Drawing.Point(790, 118)
        Me.listDnBut.Name = "listDnBut"
        Me.listDnBut.Size = New System.Drawing.Size(80, 46)
        Me.listDnBut.TabIndex = 9
        Me.listDnBut.Tag = "Click to move down one line of the sale. Hold down to keep scrolling."
        Me.listDnBut.Text = "Down"
        Me.listDnBut.UseVisualStyleBackColor = False
        '
        'editokBut
        '
        Me.editokBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.editokBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.editokBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.editokBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.editokBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.editokBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editokBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editokBut.Location = New System.Drawing.Point(706, 168)
        Me.editokBut.Name = "editokBut"
        Me.editokBut.Size = New System.Drawing.Size(164, 46)
        Me.editokBut.TabIndex = 10
        Me.editokBut.Tag = "Click when the lines are edited to go back to scanning (F4 or Esc)."
        Me.editokBut.Text = "OK Edit"
        Me.editokBut.UseVisualStyleBackColor = False
        Me.editokBut.Visible = False
        '
        'editBut
        '
        Me.editBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.editBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.editBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.editBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.editBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.editBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editBut.Location = New System.Drawing.Point(706, 168)
        Me.editBut.Name = "editBut"
        Me.editBut.Size = New System.Drawing.Size(164, 46)
        Me.editBut.TabIndex = 11
        Me.editBut.Tag = "Click to edit the lines of the sale (F4)."
        Me.editBut.Text = "Edit Lines  F4"
        Me.editBut.UseVisualStyleBackColor = False
        '
        'deletebut
        '
        Me.deletebut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.deletebut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.deletebut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.deletebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.deletebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deletebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deletebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.deletebut.Location = New System.Drawing.Point(706, 218)
        Me.deletebut.Name = "deletebut"
        Me.deletebut.Size = New System.Drawing.Size(164, 46)
        Me.deletebut.TabIndex = 12
        Me.deletebut.Tag = "Click to delete the current line of the sale."
        Me.deletebut.Text = "Delete Line"
        Me.deletebut.UseVisualStyleBackColor = False
        '
        'ppaylabel
        '
        Me.ppaylabel.BackColor = System.Drawing.Color.Transparent
        Me.ppaylabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppaylabel.ForeColor = System.Drawing.Color.Red
        Me.ppaylabel.Location = New System.Drawing.Point(706, 268)
        Me.ppaylabel.Name = "ppaylabel"
        Me.ppaylabel.Size = New System.Drawing.Size(164, 46)
        Me.ppaylabel.TabIndex = 13
        Me.ppaylabel.Tag = "Amount already paid on this sale."
        Me.ppaylabel.Text = "PART PAYMENT MADE"
        Me.ppaylabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ppaylabel.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(4, 324)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 24)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Tax"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'taxtotLabel
        '
        Me.taxtotLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.taxtotLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.taxtotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taxtotLabel.ForeColor = System.Drawing.Color.Black
        Me.taxtotLabel.Location = New System.Drawing.Point(46, 322)
        Me.taxtotLabel.Name = "taxtotLabel"
        Me.taxtotLabel.Size = New System.Drawing.Size(96, 28)
        Me.taxtotLabel.TabIndex = 15
        Me.taxtotLabel.Tag = "Tax included in the total of this sale."
        Me.taxtotLabel.Text = "0.00"
        Me.taxtotLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.taxtotLabel.UseMnemonic = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(144, 324)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 24)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Cash out / Change"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'changeLabel
        '
        Me.changeLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.changeLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.changeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.changeLabel.ForeColor = System.Drawing.Color.Black
        Me.changeLabel.Location = New System.Drawing.Point(286, 322)
        Me.changeLabel.Name = "changeLabel"
        Me.changeLabel.Size = New System.Drawing.Size(110, 28)
        Me.changeLabel.TabIndex = 17
        Me.changeLabel.Tag = "Cash out of this sale, or the change to give after payment."
        Me.changeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.changeLabel.UseMnemonic = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(398, 322)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 28)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "TOTAL"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GtotLabel
        '
        Me.GtotLabel.BackColor = System.Drawing.Color.White
        Me.GtotLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GtotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GtotLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GtotLabel.Location = New System.Drawing.Point(472, 318)
        Me.GtotLabel.Name = "GtotLabel"
        Me.GtotLabel.Size = New System.Drawing.Size(226, 34)
        Me.GtotLabel.TabIndex = 19
        Me.GtotLabel.Tag = "Total of this sale, less any part payment already made."
        Me.GtotLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GtotLabel.UseMnemonic = False
        '
        'stockpanel
        '
        Me.stockpanel.BackColor = System.Drawing.Color.Transparent
        Me.stockpanel.Controls.Add(Me.PictureBox2)
        Me.stockpanel.Controls.Add(Me.findbox)
        Me.stockpanel.Controls.Add(Me.findCk)
        Me.stockpanel.Controls.Add(Me.refineCk)
        Me.stockpanel.Controls.Add(Me.QtyNCk)
        Me.stockpanel.Controls.Add(Me.PriceNCk)
        Me.stockpanel.Controls.Add(Me.DisNCk)
        Me.stockpanel.Controls.Add(Me.ExitFindBut)
        Me.stockpanel.Controls.Add(Me.Label10)
        Me.stockpanel.Controls.Add(Me.partnumCk)
        Me.stockpanel.Controls.Add(Me.descripCk)
        Me.stockpanel.Controls.Add(Me.catalogCk)
        Me.stockpanel.Controls.Add(Me.groupCk)
        Me.stockpanel.Controls.Add(Me.noteCk)
        Me.stockpanel.Controls.Add(Me.savefindsetBut)
        Me.stockpanel.Controls.Add(Me.FindRetCk)
        Me.stockpanel.Controls.Add(Me.PartsList)
        Me.stockpanel.Controls.Add(Me.PartPgUpBut)
        Me.stockpanel.Controls.Add(Me.PartupBut)
        Me.stockpanel.Controls.Add(Me.PartDnBut)
        Me.stockpanel.Controls.Add(Me.PartPgDnBut)
        Me.stockpanel.Controls.Add(Me.selectBut)
        Me.stockpanel.Controls.Add(Me.Panel4)
        Me.stockpanel.Location = New System.Drawing.Point(1, 50)
        Me.stockpanel.Name = "stockpanel"
        Me.stockpanel.Size = New System.Drawing.Size(875, 440)
        Me.stockpanel.TabIndex = 4
        Me.stockpanel.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(628, 304)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(243, 132)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 30
        Me.PictureBox2.TabStop = False
        '
        'findbox
        '
        Me.findbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findbox.Location = New System.Drawing.Point(4, 4)
        Me.findbox.Name = "findbox"
        Me.findbox.Size = New System.Drawing.Size(250, 29)
        Me.findbox.TabIndex = 0
        '
        'findCk
        '
        Me.findCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.findCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.findCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.findCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.findCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.findCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.findCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.findCk.Location = New System.Drawing.Point(258, 4)
        Me.findCk.Name = "findCk"
        Me.findCk.Size = New System.Drawing.Size(80, 30)
        Me.findCk.TabIndex = 1
        Me.findCk.Tag = "Click to find the text typed in the whole stock file."
        Me.findCk.Text = "Find"
        Me.findCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.findCk.UseVisualStyleBackColor = False
        '
        'refineCk
        '
        Me.refineCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.refineCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.refineCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.refineCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.refineCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.refineCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refineCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.refineCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.refineCk.Location = New System.Drawing.Point(342, 4)
        Me.refineCk.Name = "refineCk"
        Me.refineCk.Size = New System.Drawing.Size(80, 30)
        Me.refineCk.TabIndex = 2
        Me.refineCk.Tag = "Click to search again in the parts listed only (+)."
        Me.refineCk.Text = "Refine  +"
        Me.refineCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.refineCk.UseVisualStyleBackColor = False
        '
        'QtyNCk
        '
        Me.QtyNCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.QtyNCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.QtyNCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.QtyNCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.QtyNCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.QtyNCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QtyNCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QtyNCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QtyNCk.Location = New System.Drawing.Point(426, 4)
        Me.QtyNCk.Name = "QtyNCk"
        Me.QtyNCk.Size = New System.Drawing.Size(112, 30)
        Me.QtyNCk.TabIndex = 3
        Me.QtyNCk.Tag = "Click to be asked for the quantity of the next item only (F10)."
        Me.QtyNCk.Text = "Qty Next  F10"
        Me.QtyNCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QtyNCk.UseVisualStyleBackColor = False
        '
        'PriceNCk
        '
        Me.PriceNCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.PriceNCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PriceNCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PriceNCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.PriceNCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.PriceNCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PriceNCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceNCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PriceNCk.Location = New System.Drawing.Point(542, 4)
        Me.PriceNCk.Name = "PriceNCk"
        Me.PriceNCk.Size = New System.Drawing.Size(112, 30)
        Me.PriceNCk.TabIndex = 4
        Me.PriceNCk.Tag = "Click to be asked for the price of the next item only (F11)."
        Me.PriceNCk.Text = "Price Next  F11"
        Me.PriceNCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PriceNCk.UseVisualStyleBackColor = False
        '
        'DisNCk
        '
        Me.DisNCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.DisNCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.DisNCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DisNCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.DisNCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.DisNCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DisNCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisNCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DisNCk.Location = New System.Drawing.Point(658, 4)
        Me.DisNCk.Name = "DisNCk"
        Me.DisNCk.Size = New System.Drawing.Size(112, 30)
        Me.DisNCk.TabIndex = 5
        Me.DisNCk.Tag = "Click to be asked for a discount on the next item only (F12)."
        Me.DisNCk.Text = "Disc. Next  F12"
        Me.DisNCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DisNCk.UseVisualStyleBackColor = False
        '
        'ExitFindBut
        '
        Me.ExitFindBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ExitFindBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ExitFindBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.ExitFindBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ExitFindBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitFindBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitFindBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExitFindBut.Location = New System.Drawing.Point(774, 4)
        Me.ExitFindBut.Name = "ExitFindBut"
        Me.ExitFindBut.Size = New System.Drawing.Size(97, 30)
        Me.ExitFindBut.TabIndex = 6
        Me.ExitFindBut.Tag = "Click to leave the find screen and go back to scanning (Esc)."
        Me.ExitFindBut.Text = "Exit Find"
        Me.ExitFindBut.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(4, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 24)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Find in:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'partnumCk
        '
        Me.partnumCk.BackColor = System.Drawing.Color.Transparent
        Me.partnumCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partnumCk.Location = New System.Drawing.Point(66, 38)
        Me.partnumCk.Name = "partnumCk"
        Me.partnumCk.Size = New System.Drawing.Size(86, 28)
        Me.partnumCk.TabIndex = 7
        Me.partnumCk.Tag = "Tick to search the part numbers."
        Me.partnumCk.Text = "Part No."
        Me.partnumCk.UseVisualStyleBackColor = False
        '
        'descripCk
        '
        Me.descripCk.BackColor = System.Drawing.Color.Transparent
        Me.descripCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.descripCk.Location = New System.Drawing.Point(154, 38)
        Me.descripCk.Name = "descripCk"
        Me.descripCk.Size = New System.Drawing.Size(100, 28)
        Me.descripCk.TabIndex = 8
        Me.descripCk.Tag = "Tick to search the part descriptions."
        Me.descripCk.Text = "Description"
        Me.descripCk.UseVisualStyleBackColor = False
        '
        'catalogCk
        '
        Me.catalogCk.BackColor = System.Drawing.Color.Transparent
        Me.catalogCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.catalogCk.Location = New System.Drawing.Point(256, 38)
        Me.catalogCk.Name = "catalogCk"
        Me.catalogCk.Size = New System.Drawing.Size(92, 28)
        Me.catalogCk.TabIndex = 9
        Me.catalogCk.Tag = "Tick to search the catalogue numbers."
        Me.catalogCk.Text = "Catalogue"
        Me.catalogCk.UseVisualStyleBackColor = False
        '
        'groupCk
        '
        Me.groupCk.BackColor = System.Drawing.Color.Transparent
        Me.groupCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupCk.Location = New System.Drawing.Point(350, 38)
        Me.groupCk.Name = "groupCk"
        Me.groupCk.Size = New System.Drawing.Size(70, 28)
        Me.groupCk.TabIndex = 10
        Me.groupCk.Tag = "Tick to search the part groups."
        Me.groupCk.Text = "Group"
        Me.groupCk.UseVisualStyleBackColor = False
        '
        'noteCk
        '
        Me.noteCk.BackColor = System.Drawing.Color.Transparent
        Me.noteCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteCk.Location = New System.Drawing.Point(422, 38)
        Me.noteCk.Name = "noteCk"
        Me.noteCk.Size = New System.Drawing.Size(70, 28)
        Me.noteCk.TabIndex = 11
        Me.noteCk.Tag = "Tick to search the part notes."
        Me.noteCk.Text = "Notes"
        Me.noteCk.UseVisualStyleBackColor = False
        '
        'savefindsetBut
        '
        Me.savefindsetBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.savefindsetBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.savefindsetBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.savefindsetBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.savefindsetBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savefindsetBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savefindsetBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.savefindsetBut.Location = New System.Drawing.Point(496, 37)
        Me.savefindsetBut.Name = "savefindsetBut"
        Me.savefindsetBut.Size = New System.Drawing.Size(128, 30)
        Me.savefindsetBut.TabIndex = 12
        Me.savefindsetBut.Tag = "Click to save the ticked find fields as this till's setting."
        Me.savefindsetBut.Text = "Save Find Setup"
        Me.savefindsetBut.UseVisualStyleBackColor = False
        '
        'FindRetCk
        '
        Me.FindRetCk.BackColor = System.Drawing.Color.Transparent
        Me.FindRetCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindRetCk.Location = New System.Drawing.Point(630, 38)
        Me.FindRetCk.Name = "FindRetCk"
        Me.FindRetCk.Size = New System.Drawing.Size(241, 28)
        Me.FindRetCk.TabIndex = 13
        Me.FindRetCk.Tag = "Tick to go back to the scan screen after a part is selected."
        Me.FindRetCk.Text = "Back to scan after select"
        Me.FindRetCk.UseVisualStyleBackColor = False
        '
        'PartsList
        '
        Me.PartsList.BackColor = System.Drawing.Color.White
        Me.PartsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.recnum, Me.Part, Me.des, Me.catalogue, Me.Price})
        Me.PartsList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.PartsList.FullRowSelect = True
        Me.PartsList.GridLines = True
        Me.PartsList.HideSelection = False
        Me.PartsList.Location = New System.Drawing.Point(4, 70)
        Me.PartsList.MultiSelect = False
        Me.PartsList.Name = "PartsList"
        Me.PartsList.Size = New System.Drawing.Size(620, 366)
        Me.PartsList.TabIndex = 14
        Me.PartsList.Tag = "Parts found. Click a heading to sort, type to jump to a part number, double click to add the part."
        Me.PartsList.UseCompatibleStateImageBehavior = False
        Me.PartsList.View = System.Windows.Forms.View.Details
        Me.PartsList.VirtualMode = True
        '
        'recnum
        '
        Me.recnum.Text = " Rec."
        Me.recnum.Width = 50
        '
        'Part
        '
        Me.Part.Text = "*Part No."
        Me.Part.Width = 120
        '
        'des
        '
        Me.des.Text = "      Part Description"
        Me.des.Width = 250
        '
        'catalogue
        '
        Me.catalogue.Text = " Catalogue"
        Me.catalogue.Width = 100
        '
        'Price
        '
        Me.Price.Text = " Price"
        Me.Price.Width = 80
        '
        'PartPgUpBut
        '
        Me.PartPgUpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PartPgUpBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.PartPgUpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.PartPgUpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PartPgUpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartPgUpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartPgUpBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PartPgUpBut.Location = New System.Drawing.Point(628, 70)
        Me.PartPgUpBut.Name = "PartPgUpBut"
        Me.PartPgUpBut.Size = New System.Drawing.Size(58, 44)
        Me.PartPgUpBut.TabIndex = 15
        Me.PartPgUpBut.Tag = "Click to move up a page of parts. Hold down to keep scrolling."
        Me.PartPgUpBut.Text = "Pg Up"
        Me.PartPgUpBut.UseVisualStyleBackColor = False
        '
        'PartupBut
        '
        Me.PartupBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PartupBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.PartupBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.PartupBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PartupBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartupBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartupBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PartupBut.Location = New System.Drawing.Point(688, 70)
        Me.PartupBut.Name = "PartupBut"
        Me.PartupBut.Size = New System.Drawing.Size(58, 44)
        Me.PartupBut.TabIndex = 16
        Me.PartupBut.Tag = "Click to move up one part. Hold down to keep scrolling."
        Me.PartupBut.Text = "Up"
        Me.PartupBut.UseVisualStyleBackColor = False
        '
        'PartDnBut
        '
        Me.PartDnBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PartDnBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.PartDnBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.PartDnBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PartDnBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartDnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartDnBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PartDnBut.Location = New System.Drawing.Point(748, 70)
        Me.PartDnBut.Name = "PartDnBut"
        Me.PartDnBut.Size = New System.Drawing.Size(58, 44)
        Me.PartDnBut.TabIndex = 17
        Me.PartDnBut.Tag = "Click to move down one part. Hold down to keep scrolling."
        Me.PartDnBut.Text = "Down"
        Me.PartDnBut.UseVisualStyleBackColor = False
        '
        'PartPgDnBut
        '
        Me.PartPgDnBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PartPgDnBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.PartPgDnBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.PartPgDnBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PartPgDnBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartPgDnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartPgDnBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PartPgDnBut.Location = New System.Drawing.Point(808, 70)
        Me.PartPgDnBut.Name = "PartPgDnBut"
        Me.PartPgDnBut.Size = New System.Drawing.Size(63, 44)
        Me.PartPgDnBut.TabIndex = 18
        Me.PartPgDnBut.Tag = "Click to move down a page of parts. Hold down to keep scrolling."
        Me.PartPgDnBut.Text = "Pg Down"
        Me.PartPgDnBut.UseVisualStyleBackColor = False
        '
        'selectBut
        '
        Me.selectBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.selectBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.selectBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.selectBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.selectBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.selectBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.selectBut.Location = New System.Drawing.Point(628, 118)
        Me.selectBut.Name = "selectBut"
        Me.selectBut.Size = New System.Drawing.Size(243, 44)
        Me.selectBut.TabIndex = 19
        Me.selectBut.Tag = "Click to add the selected part to the sale (Enter or double click)."
        Me.selectBut.Text = "Select (add to sale)"
        Me.selectBut.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label141)
        Me.Panel4.Controls.Add(Me.retailLabel)
        Me.Panel4.Controls.Add(Me.Label117)
        Me.Panel4.Controls.Add(Me.stocklabel)
        Me.Panel4.Controls.Add(Me.Label82)
        Me.Panel4.Controls.Add(Me.binLabel)
        Me.Panel4.Controls.Add(Me.Label113)
        Me.Panel4.Controls.Add(Me.GroupLabel)
        Me.Panel4.Controls.Add(Me.Label115)
        Me.Panel4.Controls.Add(Me.PointListLabel)
        Me.Panel4.Controls.Add(Me.Label119)
        Me.Panel4.Controls.Add(Me.DateLabel)
        Me.Panel4.Location = New System.Drawing.Point(628, 166)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(243, 134)
        Me.Panel4.TabIndex = 20
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label141.Location = New System.Drawing.Point(2, 3)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(64, 20)
        Me.Label141.TabIndex = 0
        Me.Label141.Text = "Retail"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'retailLabel
        '
        Me.retailLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.retailLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.retailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.retailLabel.ForeColor = System.Drawing.Color.Black
        Me.retailLabel.Location = New System.Drawing.Point(68, 3)
        Me.retailLabel.Name = "retailLabel"
        Me.retailLabel.Size = New System.Drawing.Size(170, 20)
        Me.retailLabel.TabIndex = 1
        Me.retailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.retailLabel.UseMnemonic = False
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label117.Location = New System.Drawing.Point(2, 24)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(64, 20)
        Me.Label117.TabIndex = 2
        Me.Label117.Text = "Stock"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'stocklabel
        '
        Me.stocklabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.stocklabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stocklabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stocklabel.ForeColor = System.Drawing.Color.Black
        Me.stocklabel.Location = New System.Drawing.Point(68, 24)
        Me.stocklabel.Name = "stocklabel"
        Me.stocklabel.Size = New System.Drawing.Size(170, 20)
        Me.stocklabel.TabIndex = 3
        Me.stocklabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.stocklabel.UseMnemonic = False
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label82.Location = New System.Drawing.Point(2, 45)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(64, 20)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "Bin"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'binLabel
        '
        Me.binLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.binLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.binLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.binLabel.ForeColor = System.Drawing.Color.Black
        Me.binLabel.Location = New System.Drawing.Point(68, 45)
        Me.binLabel.Name = "binLabel"
        Me.binLabel.Size = New System.Drawing.Size(170, 20)
        Me.binLabel.TabIndex = 5
        Me.binLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.binLabel.UseMnemonic = False
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label113.Location = New System.Drawing.Point(2, 66)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(64, 20)
        Me.Label113.TabIndex = 6
        Me.Label113.Text = "Group"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupLabel
        '
        Me.GroupLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.GroupLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GroupLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupLabel.ForeColor = System.Drawing.Color.Black
        Me.GroupLabel.Location = New System.Drawing.Point(68, 66)
        Me.GroupLabel.Name = "GroupLabel"
        Me.GroupLabel.Size = New System.Drawing.Size(170, 20)
        Me.GroupLabel.TabIndex = 7
        Me.GroupLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupLabel.UseMnemonic = False
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label115.Location = New System.Drawing.Point(2, 87)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(64, 20)
        Me.Label115.TabIndex = 8
        Me.Label115.Text = "Points"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PointListLabel
        '
        Me.PointListLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PointListLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PointListLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointListLabel.ForeColor = System.Drawing.Color.Black
        Me.PointListLabel.Location = New System.Drawing.Point(68, 87)
        Me.PointListLabel.Name = "PointListLabel"
        Me.PointListLabel.Size = New System.Drawing.Size(170, 20)
        Me.PointListLabel.TabIndex = 9
        Me.PointListLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PointListLabel.UseMnemonic = False
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Location = New System.Drawing.Point(2, 108)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(64, 20)
        Me.Label119.TabIndex = 10
        Me.Label119.Text = "Date"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateLabel
        '
        Me.DateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.ForeColor = System.Drawing.Color.Black
        Me.DateLabel.Location = New System.Drawing.Point(68, 108)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(170, 20)
        Me.DateLabel.TabIndex = 11
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DateLabel.UseMnemonic = False
        '
        'custPanel
        '
        Me.custPanel.BackColor = System.Drawing.Color.Transparent
        Me.custPanel.Controls.Add(Me.customerLabel)
        Me.custPanel.Controls.Add(Me.custWarnLabel)
        Me.custPanel.Controls.Add(Me.Label12)
        Me.custPanel.Controls.Add(Me.nameBox)
        Me.custPanel.Controls.Add(Me.Label13)
        Me.custPanel.Controls.Add(Me.addBox)
        Me.custPanel.Controls.Add(Me.Label14)
        Me.custPanel.Controls.Add(Me.CityBox)
        Me.custPanel.Controls.Add(Me.Label28)
        Me.custPanel.Controls.Add(Me.PostBox)
        Me.custPanel.Controls.Add(Me.Label15)
        Me.custPanel.Controls.Add(Me.phBox)
        Me.custPanel.Controls.Add(Me.taxexempCk)
        Me.custPanel.Controls.Add(Me.RetailCk)
        Me.custPanel.Controls.Add(Me.WholeCk)
        Me.custPanel.Controls.Add(Me.bulkCk)
        Me.custPanel.Controls.Add(Me.TradeCk)
        Me.custPanel.Controls.Add(Me.CustListBut)
        Me.custPanel.Controls.Add(Me.addCustBut)
        Me.custPanel.Controls.Add(Me.custdoneBut)
        Me.custPanel.Controls.Add(Me.AskcustCk)
        Me.custPanel.Controls.Add(Me.ShowCustListCk)
        Me.custPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.custPanel.Location = New System.Drawing.Point(1, 50)
        Me.custPanel.Name = "custPanel"
        Me.custPanel.Size = New System.Drawing.Size(875, 440)
        Me.custPanel.TabIndex = 5
        Me.custPanel.Visible = False
        '
        'customerLabel
        '
        Me.customerLabel.BackColor = System.Drawing.Color.Transparent
        Me.customerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customerLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.customerLabel.Location = New System.Drawing.Point(8, 6)
        Me.customerLabel.Name = "customerLabel"
        Me.customerLabel.Size = New System.Drawing.Size(500, 28)
        Me.customerLabel.TabIndex = 30
        Me.customerLabel.Text = "Account No.1 Customer Details"
        '
        'custWarnLabel
        '
        Me.custWarnLabel.BackColor = System.Drawing.Color.Transparent
        Me.custWarnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.custWarnLabel.ForeColor = System.Drawing.Color.Red
        Me.custWarnLabel.Location = New System.Drawing.Point(516, 6)
        Me.custWarnLabel.Name = "custWarnLabel"
        Me.custWarnLabel.Size = New System.Drawing.Size(352, 28)
        Me.custWarnLabel.TabIndex = 31
        Me.custWarnLabel.Text = "** Account customer **"
        Me.custWarnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.custWarnLabel.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(8, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 24)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Name"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nameBox
        '
        Me.nameBox.Location = New System.Drawing.Point(92, 42)
        Me.nameBox.MaxLength = 40
        Me.nameBox.Name = "nameBox"
        Me.nameBox.Size = New System.Drawing.Size(400, 26)
        Me.nameBox.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(8, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 24)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Address"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'addBox
        '
        Me.addBox.Location = New System.Drawing.Point(92, 76)
        Me.addBox.MaxLength = 40
        Me.addBox.Name = "addBox"
        Me.addBox.Size = New System.Drawing.Size(400, 26)
        Me.addBox.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(8, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 24)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "City"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(92, 110)
        Me.CityBox.MaxLength = 30
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Size = New System.Drawing.Size(300, 26)
        Me.CityBox.TabIndex = 2
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(8, 146)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(82, 24)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "Post Code"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PostBox
        '
        Me.PostBox.Location = New System.Drawing.Point(92, 144)
        Me.PostBox.MaxLength = 8
        Me.PostBox.Name = "PostBox"
        Me.PostBox.Size = New System.Drawing.Size(100, 26)
        Me.PostBox.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(8, 180)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 24)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Phone"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'phBox
        '
        Me.phBox.Location = New System.Drawing.Point(92, 178)
        Me.phBox.MaxLength = 14
        Me.phBox.Name = "phBox"
        Me.phBox.Size = New System.Drawing.Size(180, 26)
        Me.phBox.TabIndex = 4
        '
        'taxexempCk
        '
        Me.taxexempCk.BackColor = System.Drawing.Color.Transparent
        Me.taxexempCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taxexempCk.Location = New System.Drawing.Point(92, 212)
        Me.taxexempCk.Name = "taxexempCk"
        Me.taxexempCk.Size = New System.Drawing.Size(160, 28)
        Me.taxexempCk.TabIndex = 5
        Me.taxexempCk.Tag = "Tick when this customer does not pay tax."
        Me.taxexempCk.Text = "Tax Exempt"
        Me.taxexempCk.UseVisualStyleBackColor = False
        '
        'RetailCk
        '
        Me.RetailCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.RetailCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.RetailCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RetailCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.RetailCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.RetailCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RetailCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RetailCk.Location = New System.Drawing.Point(520, 42)
        Me.RetailCk.Name = "RetailCk"
        Me.RetailCk.Size = New System.Drawing.Size(160, 38)
        Me.RetailCk.TabIndex = 6
        Me.RetailCk.Tag = "Click to sell to this customer at Retail prices."
        Me.RetailCk.Text = "Retail"
        Me.RetailCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RetailCk.UseVisualStyleBackColor = False
        '
        'WholeCk
        '
        Me.WholeCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.WholeCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.WholeCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WholeCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.WholeCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.WholeCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WholeCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholeCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WholeCk.Location = New System.Drawing.Point(520, 84)
        Me.WholeCk.Name = "WholeCk"
        Me.WholeCk.Size = New System.Drawing.Size(160, 38)
        Me.WholeCk.TabIndex = 7
        Me.WholeCk.Tag = "Click to sell to this customer at Wholesale prices."
        Me.WholeCk.Text = "Wholesale"
        Me.WholeCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WholeCk.UseVisualStyleBackColor = False
        '
        'bulkCk
        '
        Me.bulkCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.bulkCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.bulkCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bulkCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.bulkCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bulkCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bulkCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bulkCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bulkCk.Location = New System.Drawing.Point(520, 126)
        Me.bulkCk.Name = "bulkCk"
        Me.bulkCk.Size = New System.Drawing.Size(160, 38)
        Me.bulkCk.TabIndex = 8
        Me.bulkCk.Tag = "Click to sell to this customer at Bulk prices."
        Me.bulkCk.Text = "Bulk"
        Me.bulkCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bulkCk.UseVisualStyleBackColor = False
        '
        'TradeCk
        '
        Me.TradeCk.Appearance = System.Windows.Forms.Appearance.Button
        Me.TradeCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.TradeCk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TradeCk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.TradeCk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.TradeCk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TradeCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradeCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TradeCk.Location = New System.Drawing.Point(520, 168)
        Me.TradeCk.Name = "TradeCk"
        Me.TradeCk.Size = New System.Drawing.Size(160, 38)
        Me.TradeCk.TabIndex = 9
        Me.TradeCk.Tag = "Click to sell to this customer at Trade prices."
        Me.TradeCk.Text = "Trade"
        Me.TradeCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TradeCk.UseVisualStyleBackColor = False
        '
        'CustListBut
        '
        Me.CustListBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CustListBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.CustListBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.CustListBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.CustListBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustListBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustListBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CustListBut.Location = New System.Drawing.Point(8, 256)
        Me.CustListBut.Name = "CustListBut"
        Me.CustListBut.Size = New System.Drawing.Size(150, 50)
        Me.CustListBut.TabIndex = 10
        Me.CustListBut.Tag = "Click to pick the customer from the customer list (F7)."
        Me.CustListBut.Text = "Customer List  F7"
        Me.CustListBut.UseVisualStyleBackColor = False
        '
        'addCustBut
        '
        Me.addCustBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.addCustBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.addCustBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.addCustBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.addCustBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addCustBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addCustBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.addCustBut.Location = New System.Drawing.Point(164, 256)
        Me.addCustBut.Name = "addCustBut"
        Me.addCustBut.Size = New System.Drawing.Size(150, 50)
        Me.addCustBut.TabIndex = 11
        Me.addCustBut.Tag = "Click to add a new customer."
        Me.addCustBut.Text = "New Customer"
        Me.addCustBut.UseVisualStyleBackColor = False
        '
        'custdoneBut
        '
        Me.custdoneBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.custdoneBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.custdoneBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.custdoneBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.custdoneBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.custdoneBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.custdoneBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.custdoneBut.Location = New System.Drawing.Point(320, 256)
        Me.custdoneBut.Name = "custdoneBut"
        Me.custdoneBut.Size = New System.Drawing.Size(150, 50)
        Me.custdoneBut.TabIndex = 12
        Me.custdoneBut.Tag = "Click when the customer details are done to go back to scanning (Esc)."
        Me.custdoneBut.Text = "Done  Esc"
        Me.custdoneBut.UseVisualStyleBackColor = False
        '
        'AskcustCk
        '
        Me.AskcustCk.BackColor = System.Drawing.Color.Transparent
        Me.AskcustCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AskcustCk.Location = New System.Drawing.Point(8, 318)
        Me.AskcustCk.Name = "AskcustCk"
        Me.AskcustCk.Size = New System.Drawing.Size(400, 28)
        Me.AskcustCk.TabIndex = 13
        Me.AskcustCk.Tag = "Tick to go to the customer details at the start of every sale."
        Me.AskcustCk.Text = "Ask for the customer on every sale"
        Me.AskcustCk.UseVisualStyleBackColor = False
        '
        'ShowCustListCk
        '
        Me.ShowCustListCk.BackColor = System.Drawing.Color.Transparent
        Me.ShowCustListCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowCustListCk.Location = New System.Drawing.Point(8, 348)
        Me.ShowCustListCk.Name = "ShowCustListCk"
        Me.ShowCustListCk.Size = New System.Drawing.Size(400, 28)
        Me.ShowCustListCk.TabIndex = 14
        Me.ShowCustListCk.Tag = "Tick to show the customer list at the start of every sale."
        Me.ShowCustListCk.Text = "Show the customer list on every sale"
        Me.ShowCustListCk.UseVisualStyleBackColor = False
        '
        'staffPanel
        '
        Me.staffPanel.BackColor = System.Drawing.Color.Transparent
        Me.staffPanel.Controls.Add(Me.Label9)
        Me.staffPanel.Controls.Add(Me.salesCombo)
        Me.staffPanel.Controls.Add(Me.StaffupBut)
        Me.staffPanel.Controls.Add(Me.staffDnBut)
        Me.staffPanel.Controls.Add(Me.staffOKBut)
        Me.staffPanel.Controls.Add(Me.UserChangeBut)
        Me.staffPanel.Controls.Add(Me.saveUserBut)
        Me.staffPanel.Controls.Add(Me.staffCk)
        Me.staffPanel.Controls.Add(Me.LockStaffCk)
        Me.staffPanel.Location = New System.Drawing.Point(1, 50)
        Me.staffPanel.Name = "staffPanel"
        Me.staffPanel.Size = New System.Drawing.Size(875, 440)
        Me.staffPanel.TabIndex = 6
        Me.staffPanel.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 28)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Sales Person"
        '
        'salesCombo
        '
        Me.salesCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.salesCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesCombo.FormattingEnabled = True
        Me.salesCombo.Location = New System.Drawing.Point(8, 40)
        Me.salesCombo.MaxDropDownItems = 15
        Me.salesCombo.Name = "salesCombo"
        Me.salesCombo.Size = New System.Drawing.Size(300, 32)
        Me.salesCombo.TabIndex = 0
        Me.salesCombo.Tag = "Select the sales person. Type the first letters of a name to find it."
        '
        'StaffupBut
        '
        Me.StaffupBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.StaffupBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.StaffupBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.StaffupBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.StaffupBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StaffupBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StaffupBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StaffupBut.Location = New System.Drawing.Point(312, 38)
        Me.StaffupBut.Name = "StaffupBut"
        Me.StaffupBut.Size = New System.Drawing.Size(70, 36)
        Me.StaffupBut.TabIndex = 1
        Me.StaffupBut.Tag = "Click to move up the list of sales people."
        Me.StaffupBut.Text = "Up"
        Me.StaffupBut.UseVisualStyleBackColor = False
        '
        'staffDnBut
        '
        Me.staffDnBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.staffDnBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.staffDnBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.staffDnBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.staffDnBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.staffDnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staffDnBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.staffDnBut.Location = New System.Drawing.Point(386, 38)
        Me.staffDnBut.Name = "staffDnBut"
        Me.staffDnBut.Size = New System.Drawing.Size(70, 36)
        Me.staffDnBut.TabIndex = 2
        Me.staffDnBut.Tag = "Click to move down the list of sales people."
        Me.staffDnBut.Text = "Down"
        Me.staffDnBut.UseVisualStyleBackColor = False
        '
        'staffOKBut
        '
        Me.staffOKBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.staffOKBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.staffOKBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.staffOKBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.staffOKBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.staffOKBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staffOKBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.staffOKBut.Location = New System.Drawing.Point(8, 90)
        Me.staffOKBut.Name = "staffOKBut"
        Me.staffOKBut.Size = New System.Drawing.Size(140, 50)
        Me.staffOKBut.TabIndex = 3
        Me.staffOKBut.Tag = "Click when the sales person is selected to carry on (Esc)."
        Me.staffOKBut.Text = "OK  Esc"
        Me.staffOKBut.UseVisualStyleBackColor = False
        '
        'UserChangeBut
        '
        Me.UserChangeBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UserChangeBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.UserChangeBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.UserChangeBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.UserChangeBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserChangeBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserChangeBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UserChangeBut.Location = New System.Drawing.Point(152, 90)
        Me.UserChangeBut.Name = "UserChangeBut"
        Me.UserChangeBut.Size = New System.Drawing.Size(140, 50)
        Me.UserChangeBut.TabIndex = 4
        Me.UserChangeBut.Tag = "Click to change the name of the selected sales person."
        Me.UserChangeBut.Text = "Change Name"
        Me.UserChangeBut.UseVisualStyleBackColor = False
        '
        'saveUserBut
        '
        Me.saveUserBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.saveUserBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.saveUserBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.saveUserBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.saveUserBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveUserBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saveUserBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.saveUserBut.Location = New System.Drawing.Point(296, 90)
        Me.saveUserBut.Name = "saveUserBut"
        Me.saveUserBut.Size = New System.Drawing.Size(160, 50)
        Me.saveUserBut.TabIndex = 5
        Me.saveUserBut.Tag = "Click to make the selected sales person the default of this till."
        Me.saveUserBut.Text = "Save as Till Default"
        Me.saveUserBut.UseVisualStyleBackColor = False
        '
        'staffCk
        '
        Me.staffCk.BackColor = System.Drawing.Color.Transparent
        Me.staffCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staffCk.Location = New System.Drawing.Point(8, 152)
        Me.staffCk.Name = "staffCk"
        Me.staffCk.Size = New System.Drawing.Size(400, 28)
        Me.staffCk.TabIndex = 6
        Me.staffCk.Tag = "Tick to be asked for the sales person at the start of every sale."
        Me.staffCk.Text = "Ask for the sales person on every sale"
        Me.staffCk.UseVisualStyleBackColor = False
        '
        'LockStaffCk
        '
        Me.LockStaffCk.BackColor = System.Drawing.Color.Transparent
        Me.LockStaffCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockStaffCk.Location = New System.Drawing.Point(8, 184)
        Me.LockStaffCk.Name = "LockStaffCk"
        Me.LockStaffCk.Size = New System.Drawing.Size(400, 28)
        Me.LockStaffCk.TabIndex = 7
        Me.LockStaffCk.Tag = "Tick to lock the sales person: the PIN is then needed to change staff."
        Me.LockStaffCk.Text = "Lock the sales person (PIN needed)"
        Me.LockStaffCk.UseVisualStyleBackColor = False
        '
        'botpanel
        '
        Me.botpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.botpanel.Controls.Add(Me.Label83)
        Me.botpanel.Controls.Add(Me.nameBotPan)
        Me.botpanel.Controls.Add(Me.helpbox)
        Me.botpanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botpanel.Location = New System.Drawing.Point(0, 660)
        Me.botpanel.Name = "botpanel"
        Me.botpanel.Size = New System.Drawing.Size(1016, 36)
        Me.botpanel.TabIndex = 7
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label83.Location = New System.Drawing.Point(2, 8)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(76, 20)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Customer:"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nameBotPan
        '
        Me.nameBotPan.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.nameBotPan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nameBotPan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameBotPan.ForeColor = System.Drawing.Color.Black
        Me.nameBotPan.Location = New System.Drawing.Point(80, 6)
        Me.nameBotPan.Name = "nameBotPan"
        Me.nameBotPan.Size = New System.Drawing.Size(296, 24)
        Me.nameBotPan.TabIndex = 1
        Me.nameBotPan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.nameBotPan.UseMnemonic = False
        '
        'helpbox
        '
        Me.helpbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.ForeColor = System.Drawing.Color.Black
        Me.helpbox.Location = New System.Drawing.Point(384, 6)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(626, 24)
        Me.helpbox.TabIndex = 2
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.helpbox.UseMnemonic = False
        '
        'HotKeyPanel
        '
        Me.HotKeyPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HotKeyPanel.Controls.Add(Me.b1)
        Me.HotKeyPanel.Controls.Add(Me.b2)
        Me.HotKeyPanel.Controls.Add(Me.b3)
        Me.HotKeyPanel.Controls.Add(Me.b4)
        Me.HotKeyPanel.Controls.Add(Me.b5)
        Me.HotKeyPanel.Controls.Add(Me.b6)
        Me.HotKeyPanel.Controls.Add(Me.b7)
        Me.HotKeyPanel.Controls.Add(Me.b8)
        Me.HotKeyPanel.Controls.Add(Me.b9)
        Me.HotKeyPanel.Controls.Add(Me.b10)
        Me.HotKeyPanel.Controls.Add(Me.b11)
        Me.HotKeyPanel.Controls.Add(Me.b12)
        Me.HotKeyPanel.Controls.Add(Me.b13)
        Me.HotKeyPanel.Controls.Add(Me.b14)
        Me.HotKeyPanel.Controls.Add(Me.b15)
        Me.HotKeyPanel.Controls.Add(Me.b16)
        Me.HotKeyPanel.Controls.Add(Me.b17)
        Me.HotKeyPanel.Controls.Add(Me.b18)
        Me.HotKeyPanel.Controls.Add(Me.b19)
        Me.HotKeyPanel.Controls.Add(Me.b20)
        Me.HotKeyPanel.Controls.Add(Me.b21)
        Me.HotKeyPanel.Controls.Add(Me.b22)
        Me.HotKeyPanel.Controls.Add(Me.b23)
        Me.HotKeyPanel.Controls.Add(Me.b24)
        Me.HotKeyPanel.Controls.Add(Me.b25)
        Me.HotKeyPanel.Controls.Add(Me.b26)
        Me.HotKeyPanel.Controls.Add(Me.b27)
        Me.HotKeyPanel.Controls.Add(Me.b28)
        Me.HotKeyPanel.Controls.Add(Me.b29)
        Me.HotKeyPanel.Controls.Add(Me.b30)
        Me.HotKeyPanel.Controls.Add(Me.b31)
        Me.HotKeyPanel.Controls.Add(Me.b32)
        Me.HotKeyPanel.Controls.Add(Me.b33)
        Me.HotKeyPanel.Controls.Add(Me.b34)
        Me.HotKeyPanel.Controls.Add(Me.b35)
        Me.HotKeyPanel.Controls.Add(Me.b36)
        Me.HotKeyPanel.Controls.Add(Me.b37)
        Me.HotKeyPanel.Controls.Add(Me.b38)
        Me.HotKeyPanel.Controls.Add(Me.b39)
        Me.HotKeyPanel.Controls.Add(Me.b40)
        Me.HotKeyPanel.Controls.Add(Me.m1)
        Me.HotKeyPanel.Controls.Add(Me.m2)
        Me.HotKeyPanel.Controls.Add(Me.m3)
        Me.HotKeyPanel.Controls.Add(Me.m4)
        Me.HotKeyPanel.Controls.Add(Me.HotkeyExit)
        Me.HotKeyPanel.Location = New System.Drawing.Point(0, 492)
        Me.HotKeyPanel.Name = "HotKeyPanel"
        Me.HotKeyPanel.Size = New System.Drawing.Size(876, 176)
        Me.HotKeyPanel.TabIndex = 8
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.White
        Me.b1.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b1.FlatAppearance.BorderSize = 2
        Me.b1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b1.ForeColor = System.Drawing.Color.Black
        Me.b1.Location = New System.Drawing.Point(4, 4)
        Me.b1.Margin = New System.Windows.Forms.Padding(0)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(76, 40)
        Me.b1.TabIndex = 0
        Me.b1.Tag = "1"
        Me.b1.UseVisualStyleBackColor = False
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.White
        Me.b2.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b2.FlatAppearance.BorderSize = 2
        Me.b2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b2.ForeColor = System.Drawing.Color.Black
        Me.b2.Location = New System.Drawing.Point(82, 4)
        Me.b2.Margin = New System.Windows.Forms.Padding(0)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(76, 40)
        Me.b2.TabIndex = 1
        Me.b2.Tag = "2"
        Me.b2.UseVisualStyleBackColor = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.White
        Me.b3.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b3.FlatAppearance.BorderSize = 2
        Me.b3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b3.ForeColor = System.Drawing.Color.Black
        Me.b3.Location = New System.Drawing.Point(160, 4)
        Me.b3.Margin = New System.Windows.Forms.Padding(0)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(76, 40)
        Me.b3.TabIndex = 2
        Me.b3.Tag = "3"
        Me.b3.UseVisualStyleBackColor = False
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.White
        Me.b4.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b4.FlatAppearance.BorderSize = 2
        Me.b4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b4.ForeColor = System.Drawing.Color.Black
        Me.b4.Location = New System.Drawing.Point(238, 4)
        Me.b4.Margin = New System.Windows.Forms.Padding(0)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(76, 40)
        Me.b4.TabIndex = 3
        Me.b4.Tag = "4"
        Me.b4.UseVisualStyleBackColor = False
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.Color.White
        Me.b5.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b5.FlatAppearance.BorderSize = 2
        Me.b5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b5.ForeColor = System.Drawing.Color.Black
        Me.b5.Location = New System.Drawing.Point(316, 4)
        Me.b5.Margin = New System.Windows.Forms.Padding(0)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(76, 40)
        Me.b5.TabIndex = 4
        Me.b5.Tag = "5"
        Me.b5.UseVisualStyleBackColor = False
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.Color.White
        Me.b6.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b6.FlatAppearance.BorderSize = 2
        Me.b6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b6.ForeColor = System.Drawing.Color.Black
        Me.b6.Location = New System.Drawing.Point(394, 4)
        Me.b6.Margin = New System.Windows.Forms.Padding(0)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(76, 40)
        Me.b6.TabIndex = 5
        Me.b6.Tag = "6"
        Me.b6.UseVisualStyleBackColor = False
        '
        'b7
        '
        Me.b7.BackColor = System.Drawing.Color.White
        Me.b7.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b7.FlatAppearance.BorderSize = 2
        Me.b7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b7.ForeColor = System.Drawing.Color.Black
        Me.b7.Location = New System.Drawing.Point(472, 4)
        Me.b7.Margin = New System.Windows.Forms.Padding(0)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(76, 40)
        Me.b7.TabIndex = 6
        Me.b7.Tag = "7"
        Me.b7.UseVisualStyleBackColor = False
        '
        'b8
        '
        Me.b8.BackColor = System.Drawing.Color.White
        Me.b8.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b8.FlatAppearance.BorderSize = 2
        Me.b8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b8.ForeColor = System.Drawing.Color.Black
        Me.b8.Location = New System.Drawing.Point(550, 4)
        Me.b8.Margin = New System.Windows.Forms.Padding(0)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(76, 40)
        Me.b8.TabIndex = 7
        Me.b8.Tag = "8"
        Me.b8.UseVisualStyleBackColor = False
        '
        'b9
        '
        Me.b9.BackColor = System.Drawing.Color.White
        Me.b9.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b9.FlatAppearance.BorderSize = 2
        Me.b9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b9.ForeColor = System.Drawing.Color.Black
        Me.b9.Location = New System.Drawing.Point(628, 4)
        Me.b9.Margin = New System.Windows.Forms.Padding(0)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(76, 40)
        Me.b9.TabIndex = 8
        Me.b9.Tag = "9"
        Me.b9.UseVisualStyleBackColor = False
        '
        'b10
        '
        Me.b10.BackColor = System.Drawing.Color.White
        Me.b10.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b10.FlatAppearance.BorderSize = 2
        Me.b10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b10.ForeColor = System.Drawing.Color.Black
        Me.b10.Location = New System.Drawing.Point(706, 4)
        Me.b10.Margin = New System.Windows.Forms.Padding(0)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(76, 40)
        Me.b10.TabIndex = 9
        Me.b10.Tag = "10"
        Me.b10.UseVisualStyleBackColor = False
        '
        'b11
        '
        Me.b11.BackColor = System.Drawing.Color.White
        Me.b11.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b11.FlatAppearance.BorderSize = 2
        Me.b11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b11.ForeColor = System.Drawing.Color.Black
        Me.b11.Location = New System.Drawing.Point(4, 47)
        Me.b11.Margin = New System.Windows.Forms.Padding(0)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(76, 40)
        Me.b11.TabIndex = 10
        Me.b11.Tag = "11"
        Me.b11.UseVisualStyleBackColor = False
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.Color.White
        Me.b12.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b12.FlatAppearance.BorderSize = 2
        Me.b12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b12.ForeColor = System.Drawing.Color.Black
        Me.b12.Location = New System.Drawing.Point(82, 47)
        Me.b12.Margin = New System.Windows.Forms.Padding(0)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(76, 40)
        Me.b12.TabIndex = 11
        Me.b12.Tag = "12"
        Me.b12.UseVisualStyleBackColor = False
        '
        'b13
        '
        Me.b13.BackColor = System.Drawing.Color.White
        Me.b13.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b13.FlatAppearance.BorderSize = 2
        Me.b13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b13.ForeColor = System.Drawing.Color.Black
        Me.b13.Location = New System.Drawing.Point(160, 47)
        Me.b13.Margin = New System.Windows.Forms.Padding(0)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(76, 40)
        Me.b13.TabIndex = 12
        Me.b13.Tag = "13"
        Me.b13.UseVisualStyleBackColor = False
        '
        'b14
        '
        Me.b14.BackColor = System.Drawing.Color.White
        Me.b14.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b14.FlatAppearance.BorderSize = 2
        Me.b14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b14.ForeColor = System.Drawing.Color.Black
        Me.b14.Location = New System.Drawing.Point(238, 47)
        Me.b14.Margin = New System.Windows.Forms.Padding(0)
        Me.b14.Name = "b14"
        Me.b14.Size = New System.Drawing.Size(76, 40)
        Me.b14.TabIndex = 13
        Me.b14.Tag = "14"
        Me.b14.UseVisualStyleBackColor = False
        '
        'b15
        '
        Me.b15.BackColor = System.Drawing.Color.White
        Me.b15.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b15.FlatAppearance.BorderSize = 2
        Me.b15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b15.ForeColor = System.Drawing.Color.Black
        Me.b15.Location = New System.Drawing.Point(316, 47)
        Me.b15.Margin = New System.Windows.Forms.Padding(0)
        Me.b15.Name = "b15"
        Me.b15.Size = New System.Drawing.Size(76, 40)
        Me.b15.TabIndex = 14
        Me.b15.Tag = "15"
        Me.b15.UseVisualStyleBackColor = False
        '
        'b16
        '
        Me.b16.BackColor = System.Drawing.Color.White
        Me.b16.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b16.FlatAppearance.BorderSize = 2
        Me.b16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b16.ForeColor = System.Drawing.Color.Black
        Me.b16.Location = New System.Drawing.Point(394, 47)
        Me.b16.Margin = New System.Windows.Forms.Padding(0)
        Me.b16.Name = "b16"
        Me.b16.Size = New System.Drawing.Size(76, 40)
        Me.b16.TabIndex = 15
        Me.b16.Tag = "16"
        Me.b16.UseVisualStyleBackColor = False
        '
        'b17
        '
        Me.b17.BackColor = System.Drawing.Color.White
        Me.b17.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b17.FlatAppearance.BorderSize = 2
        Me.b17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b17.ForeColor = System.Drawing.Color.Black
        Me.b17.Location = New System.Drawing.Point(472, 47)
        Me.b17.Margin = New System.Windows.Forms.Padding(0)
        Me.b17.Name = "b17"
        Me.b17.Size = New System.Drawing.Size(76, 40)
        Me.b17.TabIndex = 16
        Me.b17.Tag = "17"
        Me.b17.UseVisualStyleBackColor = False
        '
        'b18
        '
        Me.b18.BackColor = System.Drawing.Color.White
        Me.b18.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b18.FlatAppearance.BorderSize = 2
        Me.b18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b18.ForeColor = System.Drawing.Color.Black
        Me.b18.Location = New System.Drawing.Point(550, 47)
        Me.b18.Margin = New System.Windows.Forms.Padding(0)
        Me.b18.Name = "b18"
        Me.b18.Size = New System.Drawing.Size(76, 40)
        Me.b18.TabIndex = 17
        Me.b18.Tag = "18"
        Me.b18.UseVisualStyleBackColor = False
        '
        'b19
        '
        Me.b19.BackColor = System.Drawing.Color.White
        Me.b19.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b19.FlatAppearance.BorderSize = 2
        Me.b19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b19.ForeColor = System.Drawing.Color.Black
        Me.b19.Location = New System.Drawing.Point(628, 47)
        Me.b19.Margin = New System.Windows.Forms.Padding(0)
        Me.b19.Name = "b19"
        Me.b19.Size = New System.Drawing.Size(76, 40)
        Me.b19.TabIndex = 18
        Me.b19.Tag = "19"
        Me.b19.UseVisualStyleBackColor = False
        '
        'b20
        '
        Me.b20.BackColor = System.Drawing.Color.White
        Me.b20.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b20.FlatAppearance.BorderSize = 2
        Me.b20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b20.ForeColor = System.Drawing.Color.Black
        Me.b20.Location = New System.Drawing.Point(706, 47)
        Me.b20.Margin = New System.Windows.Forms.Padding(0)
        Me.b20.Name = "b20"
        Me.b20.Size = New System.Drawing.Size(76, 40)
        Me.b20.TabIndex = 19
        Me.b20.Tag = "20"
        Me.b20.UseVisualStyleBackColor = False
        '
        'b21
        '
        Me.b21.BackColor = System.Drawing.Color.White
        Me.b21.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b21.FlatAppearance.BorderSize = 2
        Me.b21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b21.ForeColor = System.Drawing.Color.Black
        Me.b21.Location = New System.Drawing.Point(4, 90)
        Me.b21.Margin = New System.Windows.Forms.Padding(0)
        Me.b21.Name = "b21"
        Me.b21.Size = New System.Drawing.Size(76, 40)
        Me.b21.TabIndex = 20
        Me.b21.Tag = "21"
        Me.b21.UseVisualStyleBackColor = False
        '
        'b22
        '
        Me.b22.BackColor = System.Drawing.Color.White
        Me.b22.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b22.FlatAppearance.BorderSize = 2
        Me.b22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b22.ForeColor = System.Drawing.Color.Black
        Me.b22.Location = New System.Drawing.Point(82, 90)
        Me.b22.Margin = New System.Windows.Forms.Padding(0)
        Me.b22.Name = "b22"
        Me.b22.Size = New System.Drawing.Size(76, 40)
        Me.b22.TabIndex = 21
        Me.b22.Tag = "22"
        Me.b22.UseVisualStyleBackColor = False
        '
        'b23
        '
        Me.b23.BackColor = System.Drawing.Color.White
        Me.b23.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b23.FlatAppearance.BorderSize = 2
        Me.b23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b23.ForeColor = System.Drawing.Color.Black
        Me.b23.Location = New System.Drawing.Point(160, 90)
        Me.b23.Margin = New System.Windows.Forms.Padding(0)
        Me.b23.Name = "b23"
        Me.b23.Size = New System.Drawing.Size(76, 40)
        Me.b23.TabIndex = 22
        Me.b23.Tag = "23"
        Me.b23.UseVisualStyleBackColor = False
        '
        'b24
        '
        Me.b24.BackColor = System.Drawing.Color.White
        Me.b24.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b24.FlatAppearance.BorderSize = 2
        Me.b24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b24.ForeColor = System.Drawing.Color.Black
        Me.b24.Location = New System.Drawing.Point(238, 90)
        Me.b24.Margin = New System.Windows.Forms.Padding(0)
        Me.b24.Name = "b24"
        Me.b24.Size = New System.Drawing.Size(76, 40)
        Me.b24.TabIndex = 23
        Me.b24.Tag = "24"
        Me.b24.UseVisualStyleBackColor = False
        '
        'b25
        '
        Me.b25.BackColor = System.Drawing.Color.White
        Me.b25.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b25.FlatAppearance.BorderSize = 2
        Me.b25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b25.ForeColor = System.Drawing.Color.Black
        Me.b25.Location = New System.Drawing.Point(316, 90)
        Me.b25.Margin = New System.Windows.Forms.Padding(0)
        Me.b25.Name = "b25"
        Me.b25.Size = New System.Drawing.Size(76, 40)
        Me.b25.TabIndex = 24
        Me.b25.Tag = "25"
        Me.b25.UseVisualStyleBackColor = False
        '
        'b26
        '
        Me.b26.BackColor = System.Drawing.Color.White
        Me.b26.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b26.FlatAppearance.BorderSize = 2
        Me.b26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b26.ForeColor = System.Drawing.Color.Black
        Me.b26.Location = New System.Drawing.Point(394, 90)
        Me.b26.Margin = New System.Windows.Forms.Padding(0)
        Me.b26.Name = "b26"
        Me.b26.Size = New System.Drawing.Size(76, 40)
        Me.b26.TabIndex = 25
        Me.b26.Tag = "26"
        Me.b26.UseVisualStyleBackColor = False
        '
        'b27
        '
        Me.b27.BackColor = System.Drawing.Color.White
        Me.b27.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b27.FlatAppearance.BorderSize = 2
        Me.b27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b27.ForeColor = System.Drawing.Color.Black
        Me.b27.Location = New System.Drawing.Point(472, 90)
        Me.b27.Margin = New System.Windows.Forms.Padding(0)
        Me.b27.Name = "b27"
        Me.b27.Size = New System.Drawing.Size(76, 40)
        Me.b27.TabIndex = 26
        Me.b27.Tag = "27"
        Me.b27.UseVisualStyleBackColor = False
        '
        'b28
        '
        Me.b28.BackColor = System.Drawing.Color.White
        Me.b28.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b28.FlatAppearance.BorderSize = 2
        Me.b28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b28.ForeColor = System.Drawing.Color.Black
        Me.b28.Location = New System.Drawing.Point(550, 90)
        Me.b28.Margin = New System.Windows.Forms.Padding(0)
        Me.b28.Name = "b28"
        Me.b28.Size = New System.Drawing.Size(76, 40)
        Me.b28.TabIndex = 27
        Me.b28.Tag = "28"
        Me.b28.UseVisualStyleBackColor = False
        '
        'b29
        '
        Me.b29.BackColor = System.Drawing.Color.White
        Me.b29.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b29.FlatAppearance.BorderSize = 2
        Me.b29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b29.ForeColor = System.Drawing.Color.Black
        Me.b29.Location = New System.Drawing.Point(628, 90)
        Me.b29.Margin = New System.Windows.Forms.Padding(0)
        Me.b29.Name = "b29"
        Me.b29.Size = New System.Drawing.Size(76, 40)
        Me.b29.TabIndex = 28
        Me.b29.Tag = "29"
        Me.b29.UseVisualStyleBackColor = False
        '
        'b30
        '
        Me.b30.BackColor = System.Drawing.Color.White
        Me.b30.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b30.FlatAppearance.BorderSize = 2
        Me.b30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b30.ForeColor = System.Drawing.Color.Black
        Me.b30.Location = New System.Drawing.Point(706, 90)
        Me.b30.Margin = New System.Windows.Forms.Padding(0)
        Me.b30.Name = "b30"
        Me.b30.Size = New System.Drawing.Size(76, 40)
        Me.b30.TabIndex = 29
        Me.b30.Tag = "30"
        Me.b30.UseVisualStyleBackColor = False
        '
        'b31
        '
        Me.b31.BackColor = System.Drawing.Color.White
        Me.b31.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b31.FlatAppearance.BorderSize = 2
        Me.b31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b31.ForeColor = System.Drawing.Color.Black
        Me.b31.Location = New System.Drawing.Point(4, 133)
        Me.b31.Margin = New System.Windows.Forms.Padding(0)
        Me.b31.Name = "b31"
        Me.b31.Size = New System.Drawing.Size(76, 40)
        Me.b31.TabIndex = 30
        Me.b31.Tag = "31"
        Me.b31.UseVisualStyleBackColor = False
        '
        'b32
        '
        Me.b32.BackColor = System.Drawing.Color.White
        Me.b32.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b32.FlatAppearance.BorderSize = 2
        Me.b32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b32.ForeColor = System.Drawing.Color.Black
        Me.b32.Location = New System.Drawing.Point(82, 133)
        Me.b32.Margin = New System.Windows.Forms.Padding(0)
        Me.b32.Name = "b32"
        Me.b32.Size = New System.Drawing.Size(76, 40)
        Me.b32.TabIndex = 31
        Me.b32.Tag = "32"
        Me.b32.UseVisualStyleBackColor = False
        '
        'b33
        '
        Me.b33.BackColor = System.Drawing.Color.White
        Me.b33.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b33.FlatAppearance.BorderSize = 2
        Me.b33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b33.ForeColor = System.Drawing.Color.Black
        Me.b33.Location = New System.Drawing.Point(160, 133)
        Me.b33.Margin = New System.Windows.Forms.Padding(0)
        Me.b33.Name = "b33"
        Me.b33.Size = New System.Drawing.Size(76, 40)
        Me.b33.TabIndex = 32
        Me.b33.Tag = "33"
        Me.b33.UseVisualStyleBackColor = False
        '
        'b34
        '
        Me.b34.BackColor = System.Drawing.Color.White
        Me.b34.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b34.FlatAppearance.BorderSize = 2
        Me.b34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b34.ForeColor = System.Drawing.Color.Black
        Me.b34.Location = New System.Drawing.Point(238, 133)
        Me.b34.Margin = New System.Windows.Forms.Padding(0)
        Me.b34.Name = "b34"
        Me.b34.Size = New System.Drawing.Size(76, 40)
        Me.b34.TabIndex = 33
        Me.b34.Tag = "34"
        Me.b34.UseVisualStyleBackColor = False
        '
        'b35
        '
        Me.b35.BackColor = System.Drawing.Color.White
        Me.b35.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b35.FlatAppearance.BorderSize = 2
        Me.b35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b35.ForeColor = System.Drawing.Color.Black
        Me.b35.Location = New System.Drawing.Point(316, 133)
        Me.b35.Margin = New System.Windows.Forms.Padding(0)
        Me.b35.Name = "b35"
        Me.b35.Size = New System.Drawing.Size(76, 40)
        Me.b35.TabIndex = 34
        Me.b35.Tag = "35"
        Me.b35.UseVisualStyleBackColor = False
        '
        'b36
        '
        Me.b36.BackColor = System.Drawing.Color.White
        Me.b36.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b36.FlatAppearance.BorderSize = 2
        Me.b36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b36.ForeColor = System.Drawing.Color.Black
        Me.b36.Location = New System.Drawing.Point(394, 133)
        Me.b36.Margin = New System.Windows.Forms.Padding(0)
        Me.b36.Name = "b36"
        Me.b36.Size = New System.Drawing.Size(76, 40)
        Me.b36.TabIndex = 35
        Me.b36.Tag = "36"
        Me.b36.UseVisualStyleBackColor = False
        '
        'b37
        '
        Me.b37.BackColor = System.Drawing.Color.White
        Me.b37.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b37.FlatAppearance.BorderSize = 2
        Me.b37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b37.ForeColor = System.Drawing.Color.Black
        Me.b37.Location = New System.Drawing.Point(472, 133)
        Me.b37.Margin = New System.Windows.Forms.Padding(0)
        Me.b37.Name = "b37"
        Me.b37.Size = New System.Drawing.Size(76, 40)
        Me.b37.TabIndex = 36
        Me.b37.Tag = "37"
        Me.b37.UseVisualStyleBackColor = False
        '
        'b38
        '
        Me.b38.BackColor = System.Drawing.Color.White
        Me.b38.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b38.FlatAppearance.BorderSize = 2
        Me.b38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b38.ForeColor = System.Drawing.Color.Black
        Me.b38.Location = New System.Drawing.Point(550, 133)
        Me.b38.Margin = New System.Windows.Forms.Padding(0)
        Me.b38.Name = "b38"
        Me.b38.Size = New System.Drawing.Size(76, 40)
        Me.b38.TabIndex = 37
        Me.b38.Tag = "38"
        Me.b38.UseVisualStyleBackColor = False
        '
        'b39
        '
        Me.b39.BackColor = System.Drawing.Color.White
        Me.b39.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b39.FlatAppearance.BorderSize = 2
        Me.b39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b39.ForeColor = System.Drawing.Color.Black
        Me.b39.Location = New System.Drawing.Point(628, 133)
        Me.b39.Margin = New System.Windows.Forms.Padding(0)
        Me.b39.Name = "b39"
        Me.b39.Size = New System.Drawing.Size(76, 40)
        Me.b39.TabIndex = 38
        Me.b39.Tag = "39"
        Me.b39.UseVisualStyleBackColor = False
        '
        'b40
        '
        Me.b40.BackColor = System.Drawing.Color.White
        Me.b40.FlatAppearance.BorderColor = System.Drawing.Color.DeepPink
        Me.b40.FlatAppearance.BorderSize = 2
        Me.b40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.b40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.b40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b40.ForeColor = System.Drawing.Color.Black
        Me.b40.Location = New System.Drawing.Point(706, 133)
        Me.b40.Margin = New System.Windows.Forms.Padding(0)
        Me.b40.Name = "b40"
        Me.b40.Size = New System.Drawing.Size(76, 40)
        Me.b40.TabIndex = 39
        Me.b40.Tag = "40"
        Me.b40.UseVisualStyleBackColor = False
        '
        'm1
        '
        Me.m1.BackColor = System.Drawing.Color.Transparent
        Me.m1.BackgroundImage = My.Resources.Resources.butlong
        Me.m1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.m1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.m1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.m1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.m1.Location = New System.Drawing.Point(786, 4)
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(86, 32)
        Me.m1.TabIndex = 40
        Me.m1.Tag = "1"
        Me.m1.Text = "Menu 1"
        Me.m1.UseVisualStyleBackColor = False
        '
        'm2
        '
        Me.m2.BackColor = System.Drawing.Color.Transparent
        Me.m2.BackgroundImage = My.Resources.Resources.butlong
        Me.m2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.m2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.m2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.m2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.m2.Location = New System.Drawing.Point(786, 38)
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(86, 32)
        Me.m2.TabIndex = 41
        Me.m2.Tag = "2"
        Me.m2.Text = "Menu 2"
        Me.m2.UseVisualStyleBackColor = False
        '
        'm3
        '
        Me.m3.BackColor = System.Drawing.Color.Transparent
        Me.m3.BackgroundImage = My.Resources.Resources.butlong
        Me.m3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.m3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.m3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.m3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.m3.Location = New System.Drawing.Point(786, 72)
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(86, 32)
        Me.m3.TabIndex = 42
        Me.m3.Tag = "3"
        Me.m3.Text = "Menu 3"
        Me.m3.UseVisualStyleBackColor = False
        '
        'm4
        '
        Me.m4.BackColor = System.Drawing.Color.Transparent
        Me.m4.BackgroundImage = My.Resources.Resources.butlong
        Me.m4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.m4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.m4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.m4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.m4.Location = New System.Drawing.Point(786, 106)
        Me.m4.Name = "m4"
        Me.m4.Size = New System.Drawing.Size(86, 32)
        Me.m4.TabIndex = 43
        Me.m4.Tag = "4"
        Me.m4.Text = "Menu 4"
        Me.m4.UseVisualStyleBackColor = False
        '
        'HotkeyExit
        '
        Me.HotkeyExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HotkeyExit.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HotkeyExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.HotkeyExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.HotkeyExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HotkeyExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HotkeyExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HotkeyExit.Location = New System.Drawing.Point(786, 140)
        Me.HotkeyExit.Name = "HotkeyExit"
        Me.HotkeyExit.Size = New System.Drawing.Size(86, 32)
        Me.HotkeyExit.TabIndex = 44
        Me.HotkeyExit.Text = "Hide Keys"
        Me.HotkeyExit.UseVisualStyleBackColor = False
        '
        'keyPanel
        '
        Me.keyPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.keyPanel.Controls.Add(Me.Nkey1)
        Me.keyPanel.Controls.Add(Me.Nkey2)
        Me.keyPanel.Controls.Add(Me.Nkey3)
        Me.keyPanel.Controls.Add(Me.Nkey4)
        Me.keyPanel.Controls.Add(Me.Nkey5)
        Me.keyPanel.Controls.Add(Me.Nkey6)
        Me.keyPanel.Controls.Add(Me.Nkey7)
        Me.keyPanel.Controls.Add(Me.Nkey8)
        Me.keyPanel.Controls.Add(Me.Nkey9)
        Me.keyPanel.Controls.Add(Me.Nkey0)
        Me.keyPanel.Controls.Add(Me.Label54)
        Me.keyPanel.Controls.Add(Me.backkey)
        Me.keyPanel.Controls.Add(Me.hotkeyshow)
        Me.keyPanel.Controls.Add(Me.key17)
        Me.keyPanel.Controls.Add(Me.key23)
        Me.keyPanel.Controls.Add(Me.key5)
        Me.keyPanel.Controls.Add(Me.key18)
        Me.keyPanel.Controls.Add(Me.key20)
        Me.keyPanel.Controls.Add(Me.key25)
        Me.keyPanel.Controls.Add(Me.key21)
        Me.keyPanel.Controls.Add(Me.key9)
        Me.keyPanel.Controls.Add(Me.key15)
        Me.keyPanel.Controls.Add(Me.key16)
        Me.keyPanel.Controls.Add(Me.Label57)
        Me.keyPanel.Controls.Add(Me.DelKey)
        Me.keyPanel.Controls.Add(Me.capskey)
        Me.keyPanel.Controls.Add(Me.key1)
        Me.keyPanel.Controls.Add(Me.key19)
        Me.keyPanel.Controls.Add(Me.key4)
        Me.keyPanel.Controls.Add(Me.key6)
        Me.keyPanel.Controls.Add(Me.key7)
        Me.keyPanel.Controls.Add(Me.key8)
        Me.keyPanel.Controls.Add(Me.key10)
        Me.keyPanel.Controls.Add(Me.key11)
        Me.keyPanel.Controls.Add(Me.key12)
        Me.keyPanel.Controls.Add(Me.Label62)
        Me.keyPanel.Controls.Add(Me.enterKey)
        Me.keyPanel.Controls.Add(Me.Spacekey1)
        Me.keyPanel.Controls.Add(Me.key26)
        Me.keyPanel.Controls.Add(Me.key24)
        Me.keyPanel.Controls.Add(Me.key3)
        Me.keyPanel.Controls.Add(Me.key22)
        Me.keyPanel.Controls.Add(Me.key2)
        Me.keyPanel.Controls.Add(Me.key14)
        Me.keyPanel.Controls.Add(Me.key13)
        Me.keyPanel.Controls.Add(Me.Label56)
        Me.keyPanel.Controls.Add(Me.Label23)
        Me.keyPanel.Controls.Add(Me.Spacekey)
        Me.keyPanel.Controls.Add(Me.LeftKey)
        Me.keyPanel.Controls.Add(Me.RightKey)
        Me.keyPanel.Controls.Add(Me.ClearKey)
        Me.keyPanel.Location = New System.Drawing.Point(0, 492)
        Me.keyPanel.Name = "keyPanel"
        Me.keyPanel.Size = New System.Drawing.Size(876, 178)
        Me.keyPanel.TabIndex = 9
        '
        'Nkey1
        '
        Me.Nkey1.BackColor = System.Drawing.Color.Transparent
        Me.Nkey1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey1.Location = New System.Drawing.Point(4, 4)
        Me.Nkey1.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey1.Name = "Nkey1"
        Me.Nkey1.Size = New System.Drawing.Size(52, 40)
        Me.Nkey1.TabIndex = 1
        Me.Nkey1.Text = "1"
        Me.Nkey1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey1.UseMnemonic = False
        '
        'Nkey2
        '
        Me.Nkey2.BackColor = System.Drawing.Color.Transparent
        Me.Nkey2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey2.Location = New System.Drawing.Point(58, 4)
        Me.Nkey2.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey2.Name = "Nkey2"
        Me.Nkey2.Size = New System.Drawing.Size(52, 40)
        Me.Nkey2.TabIndex = 2
        Me.Nkey2.Text = "2"
        Me.Nkey2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey2.UseMnemonic = False
        '
        'Nkey3
        '
        Me.Nkey3.BackColor = System.Drawing.Color.Transparent
        Me.Nkey3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey3.Location = New System.Drawing.Point(112, 4)
        Me.Nkey3.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey3.Name = "Nkey3"
        Me.Nkey3.Size = New System.Drawing.Size(52, 40)
        Me.Nkey3.TabIndex = 3
        Me.Nkey3.Text = "3"
        Me.Nkey3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey3.UseMnemonic = False
        '
        'Nkey4
        '
        Me.Nkey4.BackColor = System.Drawing.Color.Transparent
        Me.Nkey4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey4.Location = New System.Drawing.Point(166, 4)
        Me.Nkey4.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey4.Name = "Nkey4"
        Me.Nkey4.Size = New System.Drawing.Size(52, 40)
        Me.Nkey4.TabIndex = 4
        Me.Nkey4.Text = "4"
        Me.Nkey4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey4.UseMnemonic = False
        '
        'Nkey5
        '
        Me.Nkey5.BackColor = System.Drawing.Color.Transparent
        Me.Nkey5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey5.Location = New System.Drawing.Point(220, 4)
        Me.Nkey5.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey5.Name = "Nkey5"
        Me.Nkey5.Size = New System.Drawing.Size(52, 40)
        Me.Nkey5.TabIndex = 5
        Me.Nkey5.Text = "5"
        Me.Nkey5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey5.UseMnemonic = False
        '
        'Nkey6
        '
        Me.Nkey6.BackColor = System.Drawing.Color.Transparent
        Me.Nkey6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey6.Location = New System.Drawing.Point(274, 4)
        Me.Nkey6.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey6.Name = "Nkey6"
        Me.Nkey6.Size = New System.Drawing.Size(52, 40)
        Me.Nkey6.TabIndex = 6
        Me.Nkey6.Text = "6"
        Me.Nkey6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey6.UseMnemonic = False
        '
        'Nkey7
        '
        Me.Nkey7.BackColor = System.Drawing.Color.Transparent
        Me.Nkey7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey7.Location = New System.Drawing.Point(328, 4)
        Me.Nkey7.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey7.Name = "Nkey7"
        Me.Nkey7.Size = New System.Drawing.Size(52, 40)
        Me.Nkey7.TabIndex = 7
        Me.Nkey7.Text = "7"
        Me.Nkey7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey7.UseMnemonic = False
        '
        'Nkey8
        '
        Me.Nkey8.BackColor = System.Drawing.Color.Transparent
        Me.Nkey8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey8.Location = New System.Drawing.Point(382, 4)
        Me.Nkey8.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey8.Name = "Nkey8"
        Me.Nkey8.Size = New System.Drawing.Size(52, 40)
        Me.Nkey8.TabIndex = 8
        Me.Nkey8.Text = "8"
        Me.Nkey8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey8.UseMnemonic = False
        '
        'Nkey9
        '
        Me.Nkey9.BackColor = System.Drawing.Color.Transparent
        Me.Nkey9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey9.Location = New System.Drawing.Point(436, 4)
        Me.Nkey9.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey9.Name = "Nkey9"
        Me.Nkey9.Size = New System.Drawing.Size(52, 40)
        Me.Nkey9.TabIndex = 9
        Me.Nkey9.Text = "9"
        Me.Nkey9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey9.UseMnemonic = False
        '
        'Nkey0
        '
        Me.Nkey0.BackColor = System.Drawing.Color.Transparent
        Me.Nkey0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nkey0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nkey0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey0.Location = New System.Drawing.Point(490, 4)
        Me.Nkey0.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey0.Name = "Nkey0"
        Me.Nkey0.Size = New System.Drawing.Size(52, 40)
        Me.Nkey0.TabIndex = 10
        Me.Nkey0.Text = "0"
        Me.Nkey0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Nkey0.UseMnemonic = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(544, 4)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(52, 40)
        Me.Label54.TabIndex = 11
        Me.Label54.Text = "-"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.UseMnemonic = False
        '
        'backkey
        '
        Me.backkey.BackColor = System.Drawing.Color.Transparent
        Me.backkey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.backkey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backkey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backkey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.backkey.Location = New System.Drawing.Point(598, 4)
        Me.backkey.Margin = New System.Windows.Forms.Padding(0)
        Me.backkey.Name = "backkey"
        Me.backkey.Size = New System.Drawing.Size(104, 40)
        Me.backkey.TabIndex = 12
        Me.backkey.Text = "<-"
        Me.backkey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.backkey.UseMnemonic = False
        '
        'hotkeyshow
        '
        Me.hotkeyshow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.hotkeyshow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hotkeyshow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hotkeyshow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hotkeyshow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.hotkeyshow.Location = New System.Drawing.Point(764, 4)
        Me.hotkeyshow.Margin = New System.Windows.Forms.Padding(0)
        Me.hotkeyshow.Name = "hotkeyshow"
        Me.hotkeyshow.Size = New System.Drawing.Size(108, 40)
        Me.hotkeyshow.TabIndex = 13
        Me.hotkeyshow.Tag = "Click to show the Hot Keys."
        Me.hotkeyshow.Text = "Hot Keys"
        Me.hotkeyshow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hotkeyshow.UseMnemonic = False
        '
        'key17
        '
        Me.key17.BackColor = System.Drawing.Color.Transparent
        Me.key17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key17.Location = New System.Drawing.Point(30, 48)
        Me.key17.Margin = New System.Windows.Forms.Padding(0)
        Me.key17.Name = "key17"
        Me.key17.Size = New System.Drawing.Size(52, 40)
        Me.key17.TabIndex = 14
        Me.key17.Text = "Q"
        Me.key17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key17.UseMnemonic = False
        '
        'key23
        '
        Me.key23.BackColor = System.Drawing.Color.Transparent
        Me.key23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key23.Location = New System.Drawing.Point(84, 48)
        Me.key23.Margin = New System.Windows.Forms.Padding(0)
        Me.key23.Name = "key23"
        Me.key23.Size = New System.Drawing.Size(52, 40)
        Me.key23.TabIndex = 15
        Me.key23.Text = "W"
        Me.key23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key23.UseMnemonic = False
        '
        'key5
        '
        Me.key5.BackColor = System.Drawing.Color.Transparent
        Me.key5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key5.Location = New System.Drawing.Point(138, 48)
        Me.key5.Margin = New System.Windows.Forms.Padding(0)
        Me.key5.Name = "key5"
        Me.key5.Size = New System.Drawing.Size(52, 40)
        Me.key5.TabIndex = 16
        Me.key5.Text = "E"
        Me.key5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key5.UseMnemonic = False
        '
        'key18
        '
        Me.key18.BackColor = System.Drawing.Color.Transparent
        Me.key18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key18.Location = New System.Drawing.Point(192, 48)
        Me.key18.Margin = New System.Windows.Forms.Padding(0)
        Me.key18.Name = "key18"
        Me.key18.Size = New System.Drawing.Size(52, 40)
        Me.key18.TabIndex = 17
        Me.key18.Text = "R"
        Me.key18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key18.UseMnemonic = False
        '
        'key20
        '
        Me.key20.BackColor = System.Drawing.Color.Transparent
        Me.key20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key20.Location = New System.Drawing.Point(246, 48)
        Me.key20.Margin = New System.Windows.Forms.Padding(0)
        Me.key20.Name = "key20"
        Me.key20.Size = New System.Drawing.Size(52, 40)
        Me.key20.TabIndex = 18
        Me.key20.Text = "T"
        Me.key20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key20.UseMnemonic = False
        '
        'key25
        '
        Me.key25.BackColor = System.Drawing.Color.Transparent
        Me.key25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key25.Location = New System.Drawing.Point(300, 48)
        Me.key25.Margin = New System.Windows.Forms.Padding(0)
        Me.key25.Name = "key25"
        Me.key25.Size = New System.Drawing.Size(52, 40)
        Me.key25.TabIndex = 19
        Me.key25.Text = "Y"
        Me.key25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key25.UseMnemonic = False
        '
        'key21
        '
        Me.key21.BackColor = System.Drawing.Color.Transparent
        Me.key21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key21.Location = New System.Drawing.Point(354, 48)
        Me.key21.Margin = New System.Windows.Forms.Padding(0)
        Me.key21.Name = "key21"
        Me.key21.Size = New System.Drawing.Size(52, 40)
        Me.key21.TabIndex = 20
        Me.key21.Text = "U"
        Me.key21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key21.UseMnemonic = False
        '
        'key9
        '
        Me.key9.BackColor = System.Drawing.Color.Transparent
        Me.key9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key9.Location = New System.Drawing.Point(408, 48)
        Me.key9.Margin = New System.Windows.Forms.Padding(0)
        Me.key9.Name = "key9"
        Me.key9.Size = New System.Drawing.Size(52, 40)
        Me.key9.TabIndex = 21
        Me.key9.Text = "I"
        Me.key9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key9.UseMnemonic = False
        '
        'key15
        '
        Me.key15.BackColor = System.Drawing.Color.Transparent
        Me.key15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key15.Location = New System.Drawing.Point(462, 48)
        Me.key15.Margin = New System.Windows.Forms.Padding(0)
        Me.key15.Name = "key15"
        Me.key15.Size = New System.Drawing.Size(52, 40)
        Me.key15.TabIndex = 22
        Me.key15.Text = "O"
        Me.key15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key15.UseMnemonic = False
        '
        'key16
        '
        Me.key16.BackColor = System.Drawing.Color.Transparent
        Me.key16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key16.Location = New System.Drawing.Point(516, 48)
        Me.key16.Margin = New System.Windows.Forms.Padding(0)
        Me.key16.Name = "key16"
        Me.key16.Size = New System.Drawing.Size(52, 40)
        Me.key16.TabIndex = 23
        Me.key16.Text = "P"
        Me.key16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key16.UseMnemonic = False
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(570, 48)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(52, 40)
        Me.Label57.TabIndex = 24
        Me.Label57.Text = "/"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.UseMnemonic = False
        '
        'DelKey
        '
        Me.DelKey.BackColor = System.Drawing.Color.Transparent
        Me.DelKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DelKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DelKey.Location = New System.Drawing.Point(624, 48)
        Me.DelKey.Margin = New System.Windows.Forms.Padding(0)
        Me.DelKey.Name = "DelKey"
        Me.DelKey.Size = New System.Drawing.Size(78, 40)
        Me.DelKey.TabIndex = 25
        Me.DelKey.Text = "Del"
        Me.DelKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DelKey.UseMnemonic = False
        '
        'capskey
        '
        Me.capskey.BackColor = System.Drawing.Color.Transparent
        Me.capskey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.capskey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.capskey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.capskey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.capskey.Location = New System.Drawing.Point(4, 92)
        Me.capskey.Margin = New System.Windows.Forms.Padding(0)
        Me.capskey.Name = "capskey"
        Me.capskey.Size = New System.Drawing.Size(78, 40)
        Me.capskey.TabIndex = 26
        Me.capskey.Text = "Caps"
        Me.capskey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.capskey.UseMnemonic = False
        '
        'key1
        '
        Me.key1.BackColor = System.Drawing.Color.Transparent
        Me.key1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key1.Location = New System.Drawing.Point(84, 92)
        Me.key1.Margin = New System.Windows.Forms.Padding(0)
        Me.key1.Name = "key1"
        Me.key1.Size = New System.Drawing.Size(52, 40)
        Me.key1.TabIndex = 27
        Me.key1.Text = "A"
        Me.key1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key1.UseMnemonic = False
        '
        'key19
        '
        Me.key19.BackColor = System.Drawing.Color.Transparent
        Me.key19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key19.Location = New System.Drawing.Point(138, 92)
        Me.key19.Margin = New System.Windows.Forms.Padding(0)
        Me.key19.Name = "key19"
        Me.key19.Size = New System.Drawing.Size(52, 40)
        Me.key19.TabIndex = 28
        Me.key19.Text = "S"
        Me.key19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key19.UseMnemonic = False
        '
        'key4
        '
        Me.key4.BackColor = System.Drawing.Color.Transparent
        Me.key4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key4.Location = New System.Drawing.Point(192, 92)
        Me.key4.Margin = New System.Windows.Forms.Padding(0)
        Me.key4.Name = "key4"
        Me.key4.Size = New System.Drawing.Size(52, 40)
        Me.key4.TabIndex = 29
        Me.key4.Text = "D"
        Me.key4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key4.UseMnemonic = False
        '
        'key6
        '
        Me.key6.BackColor = System.Drawing.Color.Transparent
        Me.key6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key6.Location = New System.Drawing.Point(246, 92)
        Me.key6.Margin = New System.Windows.Forms.Padding(0)
        Me.key6.Name = "key6"
        Me.key6.Size = New System.Drawing.Size(52, 40)
        Me.key6.TabIndex = 30
        Me.key6.Text = "F"
        Me.key6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key6.UseMnemonic = False
        '
        'key7
        '
        Me.key7.BackColor = System.Drawing.Color.Transparent
        Me.key7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key7.Location = New System.Drawing.Point(300, 92)
        Me.key7.Margin = New System.Windows.Forms.Padding(0)
        Me.key7.Name = "key7"
        Me.key7.Size = New System.Drawing.Size(52, 40)
        Me.key7.TabIndex = 31
        Me.key7.Text = "G"
        Me.key7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key7.UseMnemonic = False
        '
        'key8
        '
        Me.key8.BackColor = System.Drawing.Color.Transparent
        Me.key8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key8.Location = New System.Drawing.Point(354, 92)
        Me.key8.Margin = New System.Windows.Forms.Padding(0)
        Me.key8.Name = "key8"
        Me.key8.Size = New System.Drawing.Size(52, 40)
        Me.key8.TabIndex = 32
        Me.key8.Text = "H"
        Me.key8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key8.UseMnemonic = False
        '
        'key10
        '
        Me.key10.BackColor = System.Drawing.Color.Transparent
        Me.key10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key10.Location = New System.Drawing.Point(408, 92)
        Me.key10.Margin = New System.Windows.Forms.Padding(0)
        Me.key10.Name = "key10"
        Me.key10.Size = New System.Drawing.Size(52, 40)
        Me.key10.TabIndex = 33
        Me.key10.Text = "J"
        Me.key10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key10.UseMnemonic = False
        '
        'key11
        '
        Me.key11.BackColor = System.Drawing.Color.Transparent
        Me.key11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key11.Location = New System.Drawing.Point(462, 92)
        Me.key11.Margin = New System.Windows.Forms.Padding(0)
        Me.key11.Name = "key11"
        Me.key11.Size = New System.Drawing.Size(52, 40)
        Me.key11.TabIndex = 34
        Me.key11.Text = "K"
        Me.key11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key11.UseMnemonic = False
        '
        'key12
        '
        Me.key12.BackColor = System.Drawing.Color.Transparent
        Me.key12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key12.Location = New System.Drawing.Point(516, 92)
        Me.key12.Margin = New System.Windows.Forms.Padding(0)
        Me.key12.Name = "key12"
        Me.key12.Size = New System.Drawing.Size(52, 40)
        Me.key12.TabIndex = 35
        Me.key12.Text = "L"
        Me.key12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key12.UseMnemonic = False
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(570, 92)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(52, 40)
        Me.Label62.TabIndex = 36
        Me.Label62.Text = "'"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label62.UseMnemonic = False
        '
        'enterKey
        '
        Me.enterKey.BackColor = System.Drawing.Color.Transparent
        Me.enterKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.enterKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.enterKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enterKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.enterKey.Location = New System.Drawing.Point(624, 92)
        Me.enterKey.Margin = New System.Windows.Forms.Padding(0)
        Me.enterKey.Name = "enterKey"
        Me.enterKey.Size = New System.Drawing.Size(130, 40)
        Me.enterKey.TabIndex = 37
        Me.enterKey.Text = "Enter"
        Me.enterKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.enterKey.UseMnemonic = False
        '
        'Spacekey1
        '
        Me.Spacekey1.BackColor = System.Drawing.Color.Transparent
        Me.Spacekey1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Spacekey1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Spacekey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spacekey1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Spacekey1.Location = New System.Drawing.Point(4, 136)
        Me.Spacekey1.Margin = New System.Windows.Forms.Padding(0)
        Me.Spacekey1.Name = "Spacekey1"
        Me.Spacekey1.Size = New System.Drawing.Size(104, 40)
        Me.Spacekey1.TabIndex = 38
        Me.Spacekey1.Text = "Space"
        Me.Spacekey1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Spacekey1.UseMnemonic = False
        '
        'key26
        '
        Me.key26.BackColor = System.Drawing.Color.Transparent
        Me.key26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key26.Location = New System.Drawing.Point(110, 136)
        Me.key26.Margin = New System.Windows.Forms.Padding(0)
        Me.key26.Name = "key26"
        Me.key26.Size = New System.Drawing.Size(52, 40)
        Me.key26.TabIndex = 39
        Me.key26.Text = "Z"
        Me.key26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key26.UseMnemonic = False
        '
        'key24
        '
        Me.key24.BackColor = System.Drawing.Color.Transparent
        Me.key24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key24.Location = New System.Drawing.Point(164, 136)
        Me.key24.Margin = New System.Windows.Forms.Padding(0)
        Me.key24.Name = "key24"
        Me.key24.Size = New System.Drawing.Size(52, 40)
        Me.key24.TabIndex = 40
        Me.key24.Text = "X"
        Me.key24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key24.UseMnemonic = False
        '
        'key3
        '
        Me.key3.BackColor = System.Drawing.Color.Transparent
        Me.key3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key3.Location = New System.Drawing.Point(218, 136)
        Me.key3.Margin = New System.Windows.Forms.Padding(0)
        Me.key3.Name = "key3"
        Me.key3.Size = New System.Drawing.Size(52, 40)
        Me.key3.TabIndex = 41
        Me.key3.Text = "C"
        Me.key3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key3.UseMnemonic = False
        '
        'key22
        '
        Me.key22.BackColor = System.Drawing.Color.Transparent
        Me.key22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key22.Location = New System.Drawing.Point(272, 136)
        Me.key22.Margin = New System.Windows.Forms.Padding(0)
        Me.key22.Name = "key22"
        Me.key22.Size = New System.Drawing.Size(52, 40)
        Me.key22.TabIndex = 42
        Me.key22.Text = "V"
        Me.key22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key22.UseMnemonic = False
        '
        'key2
        '
        Me.key2.BackColor = System.Drawing.Color.Transparent
        Me.key2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key2.Location = New System.Drawing.Point(326, 136)
        Me.key2.Margin = New System.Windows.Forms.Padding(0)
        Me.key2.Name = "key2"
        Me.key2.Size = New System.Drawing.Size(52, 40)
        Me.key2.TabIndex = 43
        Me.key2.Text = "B"
        Me.key2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key2.UseMnemonic = False
        '
        'key14
        '
        Me.key14.BackColor = System.Drawing.Color.Transparent
        Me.key14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key14.Location = New System.Drawing.Point(380, 136)
        Me.key14.Margin = New System.Windows.Forms.Padding(0)
        Me.key14.Name = "key14"
        Me.key14.Size = New System.Drawing.Size(52, 40)
        Me.key14.TabIndex = 44
        Me.key14.Text = "N"
        Me.key14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key14.UseMnemonic = False
        '
        'key13
        '
        Me.key13.BackColor = System.Drawing.Color.Transparent
        Me.key13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.key13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key13.Location = New System.Drawing.Point(434, 136)
        Me.key13.Margin = New System.Windows.Forms.Padding(0)
        Me.key13.Name = "key13"
        Me.key13.Size = New System.Drawing.Size(52, 40)
        Me.key13.TabIndex = 45
        Me.key13.Text = "M"
        Me.key13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.key13.UseMnemonic = False
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(488, 136)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(52, 40)
        Me.Label56.TabIndex = 46
        Me.Label56.Text = ","
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.UseMnemonic = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(542, 136)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 40)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "."
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.UseMnemonic = False
        '
        'Spacekey
        '
        Me.Spacekey.BackColor = System.Drawing.Color.Transparent
        Me.Spacekey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Spacekey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Spacekey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spacekey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Spacekey.Location = New System.Drawing.Point(596, 136)
        Me.Spacekey.Margin = New System.Windows.Forms.Padding(0)
        Me.Spacekey.Name = "Spacekey"
        Me.Spacekey.Size = New System.Drawing.Size(104, 40)
        Me.Spacekey.TabIndex = 48
        Me.Spacekey.Text = "Space"
        Me.Spacekey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Spacekey.UseMnemonic = False
        '
        'LeftKey
        '
        Me.LeftKey.BackColor = System.Drawing.Color.Transparent
        Me.LeftKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LeftKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LeftKey.Location = New System.Drawing.Point(702, 136)
        Me.LeftKey.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftKey.Name = "LeftKey"
        Me.LeftKey.Size = New System.Drawing.Size(52, 40)
        Me.LeftKey.TabIndex = 49
        Me.LeftKey.Text = "<"
        Me.LeftKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LeftKey.UseMnemonic = False
        '
        'RightKey
        '
        Me.RightKey.BackColor = System.Drawing.Color.Transparent
        Me.RightKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RightKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RightKey.Location = New System.Drawing.Point(756, 136)
        Me.RightKey.Margin = New System.Windows.Forms.Padding(0)
        Me.RightKey.Name = "RightKey"
        Me.RightKey.Size = New System.Drawing.Size(52, 40)
        Me.RightKey.TabIndex = 50
        Me.RightKey.Text = ">"
        Me.RightKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RightKey.UseMnemonic = False
        '
        'ClearKey
        '
        Me.ClearKey.BackColor = System.Drawing.Color.Transparent
        Me.ClearKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClearKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClearKey.Location = New System.Drawing.Point(810, 136)
        Me.ClearKey.Margin = New System.Windows.Forms.Padding(0)
        Me.ClearKey.Name = "ClearKey"
        Me.ClearKey.Size = New System.Drawing.Size(64, 40)
        Me.ClearKey.TabIndex = 51
        Me.ClearKey.Text = "Clear"
        Me.ClearKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearKey.UseMnemonic = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.scanBut)
        Me.Panel2.Controls.Add(Me.staffBut)
        Me.Panel2.Controls.Add(Me.custBut)
        Me.Panel2.Controls.Add(Me.stockfilebut)
        Me.Panel2.Controls.Add(Me.setupBut)
        Me.Panel2.Controls.Add(Me.abkbut)
        Me.Panel2.Controls.Add(Me.pricebut)
        Me.Panel2.Controls.Add(Me.ordbut)
        Me.Panel2.Controls.Add(Me.menuBut)
        Me.Panel2.Controls.Add(Me.invbut)
        Me.Panel2.Controls.Add(Me.AbortBut)
        Me.Panel2.Location = New System.Drawing.Point(878, 176)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(136, 482)
        Me.Panel2.TabIndex = 10
        '
        'scanBut
        '
        Me.scanBut.BackColor = System.Drawing.Color.Transparent
        Me.scanBut.BackgroundImage = My.Resources.Resources.butbar1
        Me.scanBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.scanBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.scanBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.scanBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.scanBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scanBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.scanBut.Location = New System.Drawing.Point(3, 3)
        Me.scanBut.Name = "scanBut"
        Me.scanBut.Size = New System.Drawing.Size(130, 40)
        Me.scanBut.TabIndex = 0
        Me.scanBut.Tag = "Click to go to the scan screen (F6)."
        Me.scanBut.Text = "Scan  F6"
        Me.scanBut.UseVisualStyleBackColor = False
        '
        'staffBut
        '
        Me.staffBut.BackColor = System.Drawing.Color.Transparent
        Me.staffBut.BackgroundImage = My.Resources.Resources.butbar1
        Me.staffBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.staffBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.staffBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.staffBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.staffBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staffBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.staffBut.Location = New System.Drawing.Point(3, 46)
        Me.staffBut.Name = "staffBut"
        Me.staffBut.Size = New System.Drawing.Size(130, 40)
        Me.staffBut.TabIndex = 1
        Me.staffBut.Tag = "Click to select the sales person (F5)."
        Me.staffBut.Text = "Staff  F5"
        Me.staffBut.UseVisualStyleBackColor = False
        '
        'custBut
        '
        Me.custBut.BackColor = System.Drawing.Color.Transparent
        Me.custBut.BackgroundImage = My.Resources.Resources.butbar1
        Me.custBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.custBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.custBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.custBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.custBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.custBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.custBut.Location = New System.Drawing.Point(3, 89)
        Me.custBut.Name = "custBut"
        Me.custBut.Size = New System.Drawing.Size(130, 40)
        Me.custBut.TabIndex = 2
        Me.custBut.Tag = "Click to enter the customer of this sale (F7)."
        Me.custBut.Text = "Customer  F7"
        Me.custBut.UseVisualStyleBackColor = False
        '
        'stockfilebut
        '
        Me.stockfilebut.BackColor = System.Drawing.Color.Transparent
        Me.stockfilebut.BackgroundImage = My.Resources.Resources.butbar1
        Me.stockfilebut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.stockfilebut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.stockfilebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.stockfilebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stockfilebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stockfilebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.stockfilebut.Location = New System.Drawing.Point(3, 132)
        Me.stockfilebut.Name = "stockfilebut"
        Me.stockfilebut.Size = New System.Drawing.Size(130, 40)
        Me.stockfilebut.TabIndex = 3
        Me.stockfilebut.Tag = "Click to choose the stock file to sell from."
        Me.stockfilebut.Text = "Stock File"
        Me.stockfilebut.UseVisualStyleBackColor = False
        '
        'setupBut
        '
        Me.setupBut.BackColor = System.Drawing.Color.Transparent
        Me.setupBut.BackgroundImage = My.Resources.Resources.butbar1
        Me.setupBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.setupBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.setupBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.setupBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.setupBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setupBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.setupBut.Location = New System.Drawing.Point(3, 175)
        Me.setupBut.Name = "setupBut"
        Me.setupBut.Size = New System.Drawing.Size(130, 40)
        Me.setupBut.TabIndex = 4
        Me.setupBut.Tag = "Click to change the till setup (F8)."
        Me.setupBut.Text = "Setup  F8"
        Me.setupBut.UseVisualStyleBackColor = False
        '
        'abkbut
        '
        Me.abkbut.BackColor = System.Drawing.Color.Transparent
        Me.abkbut.BackgroundImage = My.Resources.Resources.butbar1
        Me.abkbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.abkbut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.abkbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.abkbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.abkbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abkbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.abkbut.Location = New System.Drawing.Point(3, 218)
        Me.abkbut.Name = "abkbut"
        Me.abkbut.Size = New System.Drawing.Size(130, 40)
        Me.abkbut.TabIndex = 5
        Me.abkbut.Text = "Address Book"
        Me.abkbut.UseVisualStyleBackColor = False
        '
        'pricebut
        '
        Me.pricebut.BackColor = System.Drawing.Color.Transparent
        Me.pricebut.BackgroundImage = My.Resources.Resources.butbar1
        Me.pricebut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pricebut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.pricebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.pricebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pricebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pricebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pricebut.Location = New System.Drawing.Point(3, 261)
        Me.pricebut.Name = "pricebut"
        Me.pricebut.Size = New System.Drawing.Size(130, 40)
        Me.pricebut.TabIndex = 6
        Me.pricebut.Text = "Price"
        Me.pricebut.UseVisualStyleBackColor = False
        '
        'ordbut
        '
        Me.ordbut.BackColor = System.Drawing.Color.Transparent
        Me.ordbut.BackgroundImage = My.Resources.Resources.butbar1
        Me.ordbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ordbut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.ordbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ordbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ordbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ordbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ordbut.Location = New System.Drawing.Point(3, 304)
        Me.ordbut.Name = "ordbut"
        Me.ordbut.Size = New System.Drawing.Size(130, 40)
        Me.ordbut.TabIndex = 7
        Me.ordbut.Text = "Orders"
        Me.ordbut.UseVisualStyleBackColor = False
        '
        'menuBut
        '
        Me.menuBut.BackColor = System.Drawing.Color.Transparent
        Me.menuBut.BackgroundImage = My.Resources.Resources.butbar1
        Me.menuBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.menuBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.menuBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.menuBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.menuBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.menuBut.Location = New System.Drawing.Point(3, 347)
        Me.menuBut.Name = "menuBut"
        Me.menuBut.Size = New System.Drawing.Size(130, 40)
        Me.menuBut.TabIndex = 8
        Me.menuBut.Text = "Menu"
        Me.menuBut.UseVisualStyleBackColor = False
        '
        'invbut
        '
        Me.invbut.BackColor = System.Drawing.Color.Transparent
        Me.invbut.BackgroundImage = My.Resources.Resources.butbar1
        Me.invbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.invbut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.invbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.invbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.invbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.invbut.Location = New System.Drawing.Point(3, 390)
        Me.invbut.Name = "invbut"
        Me.invbut.Size = New System.Drawing.Size(130, 40)
        Me.invbut.TabIndex = 9
        Me.invbut.Text = "Invoices"
        Me.invbut.UseVisualStyleBackColor = False
        '
        'AbortBut
        '
        Me.AbortBut.BackColor = System.Drawing.Color.Transparent
        Me.AbortBut.BackgroundImage = My.Resources.Resources.butbar1
        Me.AbortBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AbortBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.AbortBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.AbortBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AbortBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbortBut.ForeColor = System.Drawing.Color.DarkRed
        Me.AbortBut.Location = New System.Drawing.Point(3, 433)
        Me.AbortBut.Name = "AbortBut"
        Me.AbortBut.Size = New System.Drawing.Size(130, 40)
        Me.AbortBut.TabIndex = 10
        Me.AbortBut.Tag = "Click to abort this sale and start a new one."
        Me.AbortBut.Text = "Abort Sale"
        Me.AbortBut.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Location = New System.Drawing.Point(878, 50)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(136, 124)
        Me.Panel3.TabIndex = 11
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(134, 122)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = "Click the bottom edge of the logo to open the cash drawer (F2)."
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.toppanel.Controls.Add(Me.TillNumlabel)
        Me.toppanel.Controls.Add(Me.filebox)
        Me.toppanel.Controls.Add(Me.CustNameLabel)
        Me.toppanel.Controls.Add(Me.StaffLabel)
        Me.toppanel.Controls.Add(Me.topbutpanel)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1016, 48)
        Me.toppanel.TabIndex = 12
        '
        'TillNumlabel
        '
        Me.TillNumlabel.BackColor = System.Drawing.Color.Transparent
        Me.TillNumlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TillNumlabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TillNumlabel.Location = New System.Drawing.Point(8, 12)
        Me.TillNumlabel.Name = "TillNumlabel"
        Me.TillNumlabel.Size = New System.Drawing.Size(72, 24)
        Me.TillNumlabel.TabIndex = 0
        Me.TillNumlabel.Text = "Till 1"
        Me.TillNumlabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'filebox
        '
        Me.filebox.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.filebox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.filebox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.filebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.filebox.ForeColor = System.Drawing.Color.Black
        Me.filebox.Location = New System.Drawing.Point(84, 12)
        Me.filebox.Name = "filebox"
        Me.filebox.Size = New System.Drawing.Size(150, 24)
        Me.filebox.TabIndex = 1
        Me.filebox.Text = "NONE"
        Me.filebox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.filebox.UseMnemonic = False
        '
        'CustNameLabel
        '
        Me.CustNameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.CustNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CustNameLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustNameLabel.ForeColor = System.Drawing.Color.Black
        Me.CustNameLabel.Location = New System.Drawing.Point(244, 12)
        Me.CustNameLabel.Name = "CustNameLabel"
        Me.CustNameLabel.Size = New System.Drawing.Size(330, 24)
        Me.CustNameLabel.TabIndex = 2
        Me.CustNameLabel.Tag = "Customer of this sale. Click to change the customer details."
        Me.CustNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustNameLabel.UseMnemonic = False
        '
        'StaffLabel
        '
        Me.StaffLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.StaffLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StaffLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StaffLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StaffLabel.ForeColor = System.Drawing.Color.Black
        Me.StaffLabel.Location = New System.Drawing.Point(584, 12)
        Me.StaffLabel.Name = "StaffLabel"
        Me.StaffLabel.Size = New System.Drawing.Size(200, 24)
        Me.StaffLabel.TabIndex = 3
        Me.StaffLabel.Tag = "Sales person of this sale. Click to change the sales person (F5)."
        Me.StaffLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StaffLabel.UseMnemonic = False
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.Silver
        Me.topbutpanel.Controls.Add(Me.helpBut)
        Me.topbutpanel.Controls.Add(Me.Tminbut)
        Me.topbutpanel.Controls.Add(Me.tmaxbut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Location = New System.Drawing.Point(895, 10)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(113, 28)
        Me.topbutpanel.TabIndex = 4
        '
        'helpBut
        '
        Me.helpBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.helpBut.BackgroundImage = My.Resources.Resources.buthelp
        Me.helpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.helpBut.FlatAppearance.BorderSize = 0
        Me.helpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.helpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.helpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.helpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpBut.ForeColor = System.Drawing.Color.White
        Me.helpBut.Location = New System.Drawing.Point(1, 0)
        Me.helpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.helpBut.Name = "helpBut"
        Me.helpBut.Size = New System.Drawing.Size(28, 28)
        Me.helpBut.TabIndex = 3
        Me.helpBut.Tag = "Click to open the help pages (F1)."
        Me.helpBut.UseVisualStyleBackColor = False
        '
        'Tminbut
        '
        Me.Tminbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tminbut.BackColor = System.Drawing.Color.Blue
        Me.Tminbut.BackgroundImage = My.Resources.Resources.butmin1
        Me.Tminbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tminbut.FlatAppearance.BorderSize = 0
        Me.Tminbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Tminbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tminbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tminbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tminbut.ForeColor = System.Drawing.Color.White
        Me.Tminbut.Location = New System.Drawing.Point(29, 0)
        Me.Tminbut.Margin = New System.Windows.Forms.Padding(0)
        Me.Tminbut.Name = "Tminbut"
        Me.Tminbut.Size = New System.Drawing.Size(28, 28)
        Me.Tminbut.TabIndex = 2
        Me.Tminbut.Tag = "Click to minimise the till to the task bar."
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'tmaxbut
        '
        Me.tmaxbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tmaxbut.BackColor = System.Drawing.Color.Blue
        Me.tmaxbut.BackgroundImage = My.Resources.Resources.butmax1
        Me.tmaxbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tmaxbut.FlatAppearance.BorderSize = 0
        Me.tmaxbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.tmaxbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tmaxbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tmaxbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmaxbut.ForeColor = System.Drawing.Color.White
        Me.tmaxbut.Location = New System.Drawing.Point(57, 0)
        Me.tmaxbut.Margin = New System.Windows.Forms.Padding(0)
        Me.tmaxbut.Name = "tmaxbut"
        Me.tmaxbut.Size = New System.Drawing.Size(28, 28)
        Me.tmaxbut.TabIndex = 1
        Me.tmaxbut.Tag = "Click to set the till back to full size."
        Me.tmaxbut.UseVisualStyleBackColor = False
        '
        'texitbut
        '
        Me.texitbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.texitbut.BackColor = System.Drawing.Color.Red
        Me.texitbut.BackgroundImage = My.Resources.Resources.butexit
        Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.texitbut.FlatAppearance.BorderSize = 0
        Me.texitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.texitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.texitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texitbut.ForeColor = System.Drawing.Color.White
        Me.texitbut.Location = New System.Drawing.Point(85, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 0
        Me.texitbut.Tag = "Click to exit the till."
        Me.texitbut.Text = "X"
        Me.texitbut.UseVisualStyleBackColor = False
        '
        'Timerscroll
        '
        Me.Timerscroll.Interval = 700
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'TimerPole
        '
        Me.TimerPole.Interval = 2000
        '
        'pointForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.ControlBox = False
        Me.Controls.Add(Me.FileListBox)
        Me.Controls.Add(Me.scanPanel)
        Me.Controls.Add(Me.toolsPanel)
        Me.Controls.Add(Me.itemPanel)
        Me.Controls.Add(Me.stockpanel)
        Me.Controls.Add(Me.custPanel)
        Me.Controls.Add(Me.staffPanel)
        Me.Controls.Add(Me.botpanel)
        Me.Controls.Add(Me.HotKeyPanel)
        Me.Controls.Add(Me.keyPanel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.toppanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "pointForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POS"
        Me.scanPanel.ResumeLayout(False)
        Me.scanPanel.PerformLayout()
        Me.toolsPanel.ResumeLayout(False)
        Me.toolsPanel.PerformLayout()
        Me.itemPanel.ResumeLayout(False)
        Me.itemlistPanel.ResumeLayout(False)
        Me.itemlistPanel.PerformLayout()
        Me.stockpanel.ResumeLayout(False)
        Me.stockpanel.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.custPanel.ResumeLayout(False)
        Me.custPanel.PerformLayout()
        Me.staffPanel.ResumeLayout(False)
        Me.staffPanel.PerformLayout()
        Me.botpanel.ResumeLayout(False)
        Me.HotKeyPanel.ResumeLayout(False)
        Me.keyPanel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.toppanel.ResumeLayout(False)
        Me.topbutpanel.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
