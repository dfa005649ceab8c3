Partial Class custForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(custForm))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.findPanel = New System.Windows.Forms.Panel
        Me.SubFindBut = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.EmailCk = New System.Windows.Forms.CheckBox
        Me.findsavebut = New System.Windows.Forms.Button
        Me.FirstCk = New System.Windows.Forms.CheckBox
        Me.MobCk = New System.Windows.Forms.CheckBox
        Me.CodeCk = New System.Windows.Forms.CheckBox
        Me.SpareCk = New System.Windows.Forms.CheckBox
        Me.ContactCk = New System.Windows.Forms.CheckBox
        Me.PhCk = New System.Windows.Forms.CheckBox
        Me.PostCk = New System.Windows.Forms.CheckBox
        Me.cityCk = New System.Windows.Forms.CheckBox
        Me.AddCk = New System.Windows.Forms.CheckBox
        Me.NameCk = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.findLetBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.findTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.findOkBut = New System.Windows.Forms.Button
        Me.FindExitBut = New System.Windows.Forms.Button
        Me.notePanel = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.custlist = New System.Windows.Forms.ListView
        Me.custnumcol = New System.Windows.Forms.ColumnHeader
        Me.Namecol = New System.Windows.Forms.ColumnHeader
        Me.ContactCol = New System.Windows.Forms.ColumnHeader
        Me.Add1Col = New System.Windows.Forms.ColumnHeader
        Me.Add2Col = New System.Windows.Forms.ColumnHeader
        Me.Emailcol = New System.Windows.Forms.ColumnHeader
        Me.BalCol = New System.Windows.Forms.ColumnHeader
        Me.Ratecol = New System.Windows.Forms.ColumnHeader
        Me.termCol = New System.Windows.Forms.ColumnHeader
        Me.araynumCol = New System.Windows.Forms.ColumnHeader
        Me.totalPanel = New System.Windows.Forms.Panel
        Me.FaxBox = New System.Windows.Forms.Label
        Me.PhBox = New System.Windows.Forms.Label
        Me.sparebox = New System.Windows.Forms.Label
        Me.mobbox = New System.Windows.Forms.Label
        Me.codebox = New System.Windows.Forms.Label
        Me.FaxLabel = New System.Windows.Forms.Label
        Me.PhLabel = New System.Windows.Forms.Label
        Me.mobLabel = New System.Windows.Forms.Label
        Me.spareLabel = New System.Windows.Forms.Label
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.listPanel = New System.Windows.Forms.Panel
        Me.butPanel = New System.Windows.Forms.Panel
        Me.KeyBdBut = New System.Windows.Forms.Button
        Me.DnBut = New System.Windows.Forms.Button
        Me.findBut = New System.Windows.Forms.Button
        Me.upbut = New System.Windows.Forms.Button
        Me.printBut = New System.Windows.Forms.Button
        Me.deletebut = New System.Windows.Forms.Button
        Me.Selectbut = New System.Windows.Forms.Button
        Me.changebut = New System.Windows.Forms.Button
        Me.addbut = New System.Windows.Forms.Button
        Me.exitbut = New System.Windows.Forms.Button
        Me.backkey = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Nkey0 = New System.Windows.Forms.Label
        Me.Nkey9 = New System.Windows.Forms.Label
        Me.Nkey8 = New System.Windows.Forms.Label
        Me.Nkey7 = New System.Windows.Forms.Label
        Me.Nkey6 = New System.Windows.Forms.Label
        Me.Nkey5 = New System.Windows.Forms.Label
        Me.Nkey4 = New System.Windows.Forms.Label
        Me.Nkey3 = New System.Windows.Forms.Label
        Me.Nkey2 = New System.Windows.Forms.Label
        Me.Nkey1 = New System.Windows.Forms.Label
        Me.ClearKey = New System.Windows.Forms.Label
        Me.RightKey = New System.Windows.Forms.Label
        Me.LeftKey = New System.Windows.Forms.Label
        Me.DelKey = New System.Windows.Forms.Label
        Me.enterKey = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Spacekey = New System.Windows.Forms.Label
        Me.key11 = New System.Windows.Forms.Label
        Me.key12 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.key13 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.key16 = New System.Windows.Forms.Label
        Me.key15 = New System.Windows.Forms.Label
        Me.key14 = New System.Windows.Forms.Label
        Me.key10 = New System.Windows.Forms.Label
        Me.key9 = New System.Windows.Forms.Label
        Me.key2 = New System.Windows.Forms.Label
        Me.key22 = New System.Windows.Forms.Label
        Me.key3 = New System.Windows.Forms.Label
        Me.key24 = New System.Windows.Forms.Label
        Me.key26 = New System.Windows.Forms.Label
        Me.key21 = New System.Windows.Forms.Label
        Me.key8 = New System.Windows.Forms.Label
        Me.key25 = New System.Windows.Forms.Label
        Me.key7 = New System.Windows.Forms.Label
        Me.key20 = New System.Windows.Forms.Label
        Me.key6 = New System.Windows.Forms.Label
        Me.key4 = New System.Windows.Forms.Label
        Me.key19 = New System.Windows.Forms.Label
        Me.key18 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.key1 = New System.Windows.Forms.Label
        Me.Spacekey1 = New System.Windows.Forms.Label
        Me.key5 = New System.Windows.Forms.Label
        Me.key17 = New System.Windows.Forms.Label
        Me.key23 = New System.Windows.Forms.Label
        Me.capskey = New System.Windows.Forms.Label
        Me.botpanel = New System.Windows.Forms.Panel
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.helpbox = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.findLabel = New System.Windows.Forms.Label
        Me.CountLabel = New System.Windows.Forms.Label
        Me.topbutpanel = New System.Windows.Forms.Panel
        Me.helpBut = New System.Windows.Forms.Button
        Me.tmaxbut = New System.Windows.Forms.Button
        Me.texitbut = New System.Windows.Forms.Button
        Me.Tminbut = New System.Windows.Forms.Button
        Me.toplabel = New System.Windows.Forms.Label
        Me.hiddenTextBox = New System.Windows.Forms.TextBox
        Me.Timerscroll = New System.Windows.Forms.Timer(Me.components)
        Me.findPanel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.notePanel.SuspendLayout()
        Me.totalPanel.SuspendLayout()
        Me.listPanel.SuspendLayout()
        Me.butPanel.SuspendLayout()
        Me.botpanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'findPanel
        '
        Me.findPanel.BackColor = System.Drawing.Color.LightGray
        Me.findPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.findPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.findPanel.Controls.Add(Me.SubFindBut)
        Me.findPanel.Controls.Add(Me.GroupBox1)
        Me.findPanel.Controls.Add(Me.Label4)
        Me.findPanel.Controls.Add(Me.Label7)
        Me.findPanel.Controls.Add(Me.Label6)
        Me.findPanel.Controls.Add(Me.Label5)
        Me.findPanel.Controls.Add(Me.findLetBox)
        Me.findPanel.Controls.Add(Me.Label3)
        Me.findPanel.Controls.Add(Me.findTextBox)
        Me.findPanel.Controls.Add(Me.Label2)
        Me.findPanel.Controls.Add(Me.findOkBut)
        Me.findPanel.Controls.Add(Me.FindExitBut)
        Me.findPanel.Location = New System.Drawing.Point(269, 108)
        Me.findPanel.Name = "findPanel"
        Me.findPanel.Size = New System.Drawing.Size(434, 273)
        Me.findPanel.TabIndex = 19
        Me.findPanel.Visible = False
        '
        'SubFindBut
        '
        Me.SubFindBut.BackColor = System.Drawing.Color.LightGray
        Me.SubFindBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SubFindBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.SubFindBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.SubFindBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SubFindBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubFindBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubFindBut.ForeColor = System.Drawing.Color.Black
        Me.SubFindBut.Image = CType(resources.GetObject("SubFindBut.Image"), System.Drawing.Image)
        Me.SubFindBut.Location = New System.Drawing.Point(89, 191)
        Me.SubFindBut.Name = "SubFindBut"
        Me.SubFindBut.Size = New System.Drawing.Size(66, 63)
        Me.SubFindBut.TabIndex = 3
        Me.SubFindBut.Tag = "Click to find in the current list only."
        Me.SubFindBut.Text = "&List Find"
        Me.SubFindBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SubFindBut.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.EmailCk)
        Me.GroupBox1.Controls.Add(Me.findsavebut)
        Me.GroupBox1.Controls.Add(Me.FirstCk)
        Me.GroupBox1.Controls.Add(Me.MobCk)
        Me.GroupBox1.Controls.Add(Me.CodeCk)
        Me.GroupBox1.Controls.Add(Me.SpareCk)
        Me.GroupBox1.Controls.Add(Me.ContactCk)
        Me.GroupBox1.Controls.Add(Me.PhCk)
        Me.GroupBox1.Controls.Add(Me.PostCk)
        Me.GroupBox1.Controls.Add(Me.cityCk)
        Me.GroupBox1.Controls.Add(Me.AddCk)
        Me.GroupBox1.Controls.Add(Me.NameCk)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(242, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 238)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search only in fields selected."
        '
        'EmailCk
        '
        Me.EmailCk.AutoSize = True
        Me.EmailCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailCk.Location = New System.Drawing.Point(11, 216)
        Me.EmailCk.Name = "EmailCk"
        Me.EmailCk.Size = New System.Drawing.Size(58, 19)
        Me.EmailCk.TabIndex = 10
        Me.EmailCk.TabStop = False
        Me.EmailCk.Tag = "Select the field to search in."
        Me.EmailCk.Text = "&Email"
        Me.EmailCk.UseVisualStyleBackColor = True
        '
        'findsavebut
        '
        Me.findsavebut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.findsavebut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.findsavebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.findsavebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.findsavebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findsavebut.Location = New System.Drawing.Point(99, 34)
        Me.findsavebut.Name = "findsavebut"
        Me.findsavebut.Size = New System.Drawing.Size(57, 36)
        Me.findsavebut.TabIndex = 11
        Me.findsavebut.TabStop = False
        Me.findsavebut.Tag = "Click to save the setups on this panel."
        Me.findsavebut.Text = "&Save"
        Me.findsavebut.UseVisualStyleBackColor = True
        '
        'FirstCk
        '
        Me.FirstCk.AutoSize = True
        Me.FirstCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstCk.Location = New System.Drawing.Point(11, 16)
        Me.FirstCk.Name = "FirstCk"
        Me.FirstCk.Size = New System.Drawing.Size(96, 19)
        Me.FirstCk.TabIndex = 0
        Me.FirstCk.TabStop = False
        Me.FirstCk.Tag = "Select the field to search in."
        Me.FirstCk.Text = "&0 First Name"
        Me.FirstCk.UseVisualStyleBackColor = True
        '
        'MobCk
        '
        Me.MobCk.AutoSize = True
        Me.MobCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobCk.Location = New System.Drawing.Point(11, 196)
        Me.MobCk.Name = "MobCk"
        Me.MobCk.Size = New System.Drawing.Size(122, 19)
        Me.MobCk.TabIndex = 9
        Me.MobCk.TabStop = False
        Me.MobCk.Tag = "Select the field to search in."
        Me.MobCk.Text = "&9 Mobile Number"
        Me.MobCk.UseVisualStyleBackColor = True
        '
        'CodeCk
        '
        Me.CodeCk.AutoSize = True
        Me.CodeCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeCk.Location = New System.Drawing.Point(11, 176)
        Me.CodeCk.Name = "CodeCk"
        Me.CodeCk.Size = New System.Drawing.Size(65, 19)
        Me.CodeCk.TabIndex = 8
        Me.CodeCk.TabStop = False
        Me.CodeCk.Tag = "Select the field to search in."
        Me.CodeCk.Text = "&8 Code"
        Me.CodeCk.UseVisualStyleBackColor = True
        '
        'SpareCk
        '
        Me.SpareCk.AutoSize = True
        Me.SpareCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpareCk.Location = New System.Drawing.Point(11, 156)
        Me.SpareCk.Name = "SpareCk"
        Me.SpareCk.Size = New System.Drawing.Size(69, 19)
        Me.SpareCk.TabIndex = 7
        Me.SpareCk.TabStop = False
        Me.SpareCk.Tag = "Select the field to search in."
        Me.SpareCk.Text = "&7 Spare"
        Me.SpareCk.UseVisualStyleBackColor = True
        '
        'ContactCk
        '
        Me.ContactCk.AutoSize = True
        Me.ContactCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactCk.Location = New System.Drawing.Point(11, 136)
        Me.ContactCk.Name = "ContactCk"
        Me.ContactCk.Size = New System.Drawing.Size(114, 19)
        Me.ContactCk.TabIndex = 6
        Me.ContactCk.TabStop = False
        Me.ContactCk.Tag = "Select the field to search in."
        Me.ContactCk.Text = "&6 Contact Name"
        Me.ContactCk.UseVisualStyleBackColor = True
        '
        'PhCk
        '
        Me.PhCk.AutoSize = True
        Me.PhCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhCk.Location = New System.Drawing.Point(11, 116)
        Me.PhCk.Name = "PhCk"
        Me.PhCk.Size = New System.Drawing.Size(120, 19)
        Me.PhCk.TabIndex = 5
        Me.PhCk.TabStop = False
        Me.PhCk.Tag = "Select the field to search in."
        Me.PhCk.Text = "&5 Phone Number"
        Me.PhCk.UseVisualStyleBackColor = True
        '
        'PostCk
        '
        Me.PostCk.AutoSize = True
        Me.PostCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostCk.Location = New System.Drawing.Point(11, 96)
        Me.PostCk.Name = "PostCk"
        Me.PostCk.Size = New System.Drawing.Size(92, 19)
        Me.PostCk.TabIndex = 4
        Me.PostCk.TabStop = False
        Me.PostCk.Tag = "Select the field to search in."
        Me.PostCk.Text = "&4 Post Code"
        Me.PostCk.UseVisualStyleBackColor = True
        '
        'cityCk
        '
        Me.cityCk.AutoSize = True
        Me.cityCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cityCk.Location = New System.Drawing.Point(11, 76)
        Me.cityCk.Name = "cityCk"
        Me.cityCk.Size = New System.Drawing.Size(92, 19)
        Me.cityCk.TabIndex = 3
        Me.cityCk.TabStop = False
        Me.cityCk.Tag = "Select the field to search in."
        Me.cityCk.Text = "&3 City / State"
        Me.cityCk.UseVisualStyleBackColor = True
        '
        'AddCk
        '
        Me.AddCk.AutoSize = True
        Me.AddCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddCk.Location = New System.Drawing.Point(11, 56)
        Me.AddCk.Name = "AddCk"
        Me.AddCk.Size = New System.Drawing.Size(80, 19)
        Me.AddCk.TabIndex = 2
        Me.AddCk.TabStop = False
        Me.AddCk.Tag = "Select the field to search in."
        Me.AddCk.Text = "&2 Address"
        Me.AddCk.UseVisualStyleBackColor = True
        '
        'NameCk
        '
        Me.NameCk.AutoSize = True
        Me.NameCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameCk.Location = New System.Drawing.Point(11, 36)
        Me.NameCk.Name = "NameCk"
        Me.NameCk.Size = New System.Drawing.Size(70, 19)
        Me.NameCk.TabIndex = 1
        Me.NameCk.TabStop = False
        Me.NameCk.Tag = "Select the field to search in."
        Me.NameCk.Text = "&1 Name"
        Me.NameCk.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkGray
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label4.Location = New System.Drawing.Point(429, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(3, 265)
        Me.Label4.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Location = New System.Drawing.Point(0, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(3, 265)
        Me.Label7.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DarkGray
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label6.Location = New System.Drawing.Point(0, 268)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(432, 3)
        Me.Label6.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(432, 3)
        Me.Label5.TabIndex = 8
        '
        'findLetBox
        '
        Me.findLetBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.findLetBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findLetBox.Location = New System.Drawing.Point(28, 136)
        Me.findLetBox.Name = "findLetBox"
        Me.findLetBox.Size = New System.Drawing.Size(191, 26)
        Me.findLetBox.TabIndex = 1
        Me.findLetBox.Tag = "Enter letters [ABC] ect. to show names starting with the first letter only"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(211, 69)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Find names starting with the 1st. letter. [ABC] or [Blank] = all. "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'findTextBox
        '
        Me.findTextBox.BackColor = System.Drawing.Color.White
        Me.findTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findTextBox.Location = New System.Drawing.Point(28, 45)
        Me.findTextBox.Name = "findTextBox"
        Me.findTextBox.Size = New System.Drawing.Size(191, 26)
        Me.findTextBox.TabIndex = 0
        Me.findTextBox.Tag = "Enter the text you wish to find."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(211, 54)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Type text to find in list."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'findOkBut
        '
        Me.findOkBut.BackColor = System.Drawing.Color.LightGray
        Me.findOkBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.findOkBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.findOkBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.findOkBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.findOkBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.findOkBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findOkBut.ForeColor = System.Drawing.Color.Black
        Me.findOkBut.Image = CType(resources.GetObject("findOkBut.Image"), System.Drawing.Image)
        Me.findOkBut.Location = New System.Drawing.Point(162, 191)
        Me.findOkBut.Name = "findOkBut"
        Me.findOkBut.Size = New System.Drawing.Size(66, 63)
        Me.findOkBut.TabIndex = 2
        Me.findOkBut.Tag = "click to find in the full date base of names."
        Me.findOkBut.Text = "All &Find"
        Me.findOkBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.findOkBut.UseVisualStyleBackColor = False
        '
        'FindExitBut
        '
        Me.FindExitBut.BackColor = System.Drawing.Color.LightGray
        Me.FindExitBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FindExitBut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.FindExitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.FindExitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FindExitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FindExitBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindExitBut.ForeColor = System.Drawing.Color.Black
        Me.FindExitBut.Image = CType(resources.GetObject("FindExitBut.Image"), System.Drawing.Image)
        Me.FindExitBut.Location = New System.Drawing.Point(16, 191)
        Me.FindExitBut.Name = "FindExitBut"
        Me.FindExitBut.Size = New System.Drawing.Size(66, 63)
        Me.FindExitBut.TabIndex = 0
        Me.FindExitBut.Tag = "Click to exit screen"
        Me.FindExitBut.Text = " E&xit"
        Me.FindExitBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.FindExitBut.UseVisualStyleBackColor = False
        '
        'notePanel
        '
        Me.notePanel.BackColor = System.Drawing.Color.LawnGreen
        Me.notePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.notePanel.Controls.Add(Me.Label16)
        Me.notePanel.Location = New System.Drawing.Point(743, 108)
        Me.notePanel.Name = "notePanel"
        Me.notePanel.Size = New System.Drawing.Size(312, 100)
        Me.notePanel.TabIndex = 74
        Me.notePanel.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(58, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(219, 33)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Sending Email"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'custlist
        '
        Me.custlist.Alignment = System.Windows.Forms.ListViewAlignment.[Default]
        Me.custlist.AllowColumnReorder = True
        Me.custlist.AutoArrange = False
        Me.custlist.BackColor = System.Drawing.SystemColors.Control
        Me.custlist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.custnumcol, Me.Namecol, Me.ContactCol, Me.Add1Col, Me.Add2Col, Me.Emailcol, Me.BalCol, Me.Ratecol, Me.termCol, Me.araynumCol})
        Me.custlist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.custlist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.custlist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.custlist.FullRowSelect = True
        Me.custlist.GridLines = True
        Me.custlist.HideSelection = False
        Me.custlist.Location = New System.Drawing.Point(0, 42)
        Me.custlist.Margin = New System.Windows.Forms.Padding(0)
        Me.custlist.Name = "custlist"
        Me.custlist.Size = New System.Drawing.Size(1008, 387)
        Me.custlist.TabIndex = 0
        Me.custlist.Tag = "To highlight more than 1 Contact, hold down the [Ctrl] key and click.  Or use the " & _
            "Shift Key"
        Me.custlist.UseCompatibleStateImageBehavior = False
        Me.custlist.View = System.Windows.Forms.View.Details
        Me.custlist.VirtualMode = True
        '
        'custnumcol
        '
        Me.custnumcol.Text = " No."
        Me.custnumcol.Width = 52
        '
        'Namecol
        '
        Me.Namecol.Text = "*      Name / First      # = Account Linked"
        Me.Namecol.Width = 259
        '
        'ContactCol
        '
        Me.ContactCol.Text = "         Contact Name"
        Me.ContactCol.Width = 197
        '
        'Add1Col
        '
        Me.Add1Col.Text = "          Address 1"
        Me.Add1Col.Width = 461
        '
        'Add2Col
        '
        Me.Add2Col.Text = "          Address 2"
        Me.Add2Col.Width = 461
        '
        'Emailcol
        '
        Me.Emailcol.Text = "         Email Address"
        Me.Emailcol.Width = 359
        '
        'BalCol
        '
        Me.BalCol.Text = "Points"
        Me.BalCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BalCol.Width = 80
        '
        'Ratecol
        '
        Me.Ratecol.Text = "Rate"
        Me.Ratecol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ratecol.Width = 50
        '
        'termCol
        '
        Me.termCol.Text = "Term"
        Me.termCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.termCol.Width = 50
        '
        'araynumCol
        '
        Me.araynumCol.Text = "Item No"
        Me.araynumCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totalPanel
        '
        Me.totalPanel.BackColor = System.Drawing.Color.Silver
        Me.totalPanel.BackgroundImage = My.Resources.Resources.butbar1
        Me.totalPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.totalPanel.Controls.Add(Me.FaxBox)
        Me.totalPanel.Controls.Add(Me.PhBox)
        Me.totalPanel.Controls.Add(Me.sparebox)
        Me.totalPanel.Controls.Add(Me.mobbox)
        Me.totalPanel.Controls.Add(Me.codebox)
        Me.totalPanel.Controls.Add(Me.FaxLabel)
        Me.totalPanel.Controls.Add(Me.PhLabel)
        Me.totalPanel.Controls.Add(Me.mobLabel)
        Me.totalPanel.Controls.Add(Me.spareLabel)
        Me.totalPanel.Controls.Add(Me.CodeLabel)
        Me.totalPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.totalPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalPanel.Location = New System.Drawing.Point(0, 429)
        Me.totalPanel.Name = "totalPanel"
        Me.totalPanel.Size = New System.Drawing.Size(1008, 37)
        Me.totalPanel.TabIndex = 17
        '
        'FaxBox
        '
        Me.FaxBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.FaxBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FaxBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxBox.ForeColor = System.Drawing.Color.Black
        Me.FaxBox.Location = New System.Drawing.Point(183, 8)
        Me.FaxBox.Name = "FaxBox"
        Me.FaxBox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.FaxBox.Size = New System.Drawing.Size(110, 20)
        Me.FaxBox.TabIndex = 8
        Me.FaxBox.Tag = "Click to send Number to Clipboard."
        Me.FaxBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PhBox
        '
        Me.PhBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PhBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PhBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhBox.ForeColor = System.Drawing.Color.Black
        Me.PhBox.Location = New System.Drawing.Point(35, 8)
        Me.PhBox.Name = "PhBox"
        Me.PhBox.Size = New System.Drawing.Size(110, 20)
        Me.PhBox.TabIndex = 6
        Me.PhBox.Tag = "Click to send Number to Clipboard. / Double Click to Dial Number."
        Me.PhBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sparebox
        '
        Me.sparebox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.sparebox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sparebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sparebox.ForeColor = System.Drawing.Color.Black
        Me.sparebox.Location = New System.Drawing.Point(568, 8)
        Me.sparebox.Name = "sparebox"
        Me.sparebox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.sparebox.Size = New System.Drawing.Size(153, 20)
        Me.sparebox.TabIndex = 2
        Me.sparebox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mobbox
        '
        Me.mobbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.mobbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mobbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mobbox.ForeColor = System.Drawing.Color.Black
        Me.mobbox.Location = New System.Drawing.Point(336, 8)
        Me.mobbox.Name = "mobbox"
        Me.mobbox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.mobbox.Size = New System.Drawing.Size(110, 20)
        Me.mobbox.TabIndex = 1
        Me.mobbox.Tag = " Click to send Number to Clipboard. / Double Click to Dial Number."
        Me.mobbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'codebox
        '
        Me.codebox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.codebox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.codebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codebox.ForeColor = System.Drawing.Color.Black
        Me.codebox.Location = New System.Drawing.Point(847, 8)
        Me.codebox.Name = "codebox"
        Me.codebox.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.codebox.Size = New System.Drawing.Size(153, 20)
        Me.codebox.TabIndex = 0
        Me.codebox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.BackColor = System.Drawing.Color.Transparent
        Me.FaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxLabel.ForeColor = System.Drawing.Color.Black
        Me.FaxLabel.Location = New System.Drawing.Point(153, 11)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(27, 15)
        Me.FaxLabel.TabIndex = 9
        Me.FaxLabel.Tag = ""
        Me.FaxLabel.Text = "Fax"
        Me.FaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PhLabel
        '
        Me.PhLabel.AutoSize = True
        Me.PhLabel.BackColor = System.Drawing.Color.Transparent
        Me.PhLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhLabel.ForeColor = System.Drawing.Color.Black
        Me.PhLabel.Location = New System.Drawing.Point(4, 11)
        Me.PhLabel.Name = "PhLabel"
        Me.PhLabel.Size = New System.Drawing.Size(28, 15)
        Me.PhLabel.TabIndex = 7
        Me.PhLabel.Text = " Ph."
        Me.PhLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mobLabel
        '
        Me.mobLabel.AutoSize = True
        Me.mobLabel.BackColor = System.Drawing.Color.Transparent
        Me.mobLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mobLabel.ForeColor = System.Drawing.Color.Black
        Me.mobLabel.Location = New System.Drawing.Point(301, 11)
        Me.mobLabel.Name = "mobLabel"
        Me.mobLabel.Size = New System.Drawing.Size(32, 15)
        Me.mobLabel.TabIndex = 5
        Me.mobLabel.Tag = ""
        Me.mobLabel.Text = "Mob"
        Me.mobLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spareLabel
        '
        Me.spareLabel.BackColor = System.Drawing.Color.Transparent
        Me.spareLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spareLabel.ForeColor = System.Drawing.Color.Black
        Me.spareLabel.Location = New System.Drawing.Point(455, 11)
        Me.spareLabel.Name = "spareLabel"
        Me.spareLabel.Size = New System.Drawing.Size(106, 15)
        Me.spareLabel.TabIndex = 4
        Me.spareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.ForeColor = System.Drawing.Color.Black
        Me.CodeLabel.Location = New System.Drawing.Point(731, 11)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(110, 15)
        Me.CodeLabel.TabIndex = 3
        Me.CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'listPanel
        '
        Me.listPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.listPanel.BackgroundImage = CType(resources.GetObject("listPanel.BackgroundImage"), System.Drawing.Image)
        Me.listPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.listPanel.Controls.Add(Me.butPanel)
        Me.listPanel.Controls.Add(Me.backkey)
        Me.listPanel.Controls.Add(Me.Label56)
        Me.listPanel.Controls.Add(Me.Nkey0)
        Me.listPanel.Controls.Add(Me.Nkey9)
        Me.listPanel.Controls.Add(Me.Nkey8)
        Me.listPanel.Controls.Add(Me.Nkey7)
        Me.listPanel.Controls.Add(Me.Nkey6)
        Me.listPanel.Controls.Add(Me.Nkey5)
        Me.listPanel.Controls.Add(Me.Nkey4)
        Me.listPanel.Controls.Add(Me.Nkey3)
        Me.listPanel.Controls.Add(Me.Nkey2)
        Me.listPanel.Controls.Add(Me.Nkey1)
        Me.listPanel.Controls.Add(Me.ClearKey)
        Me.listPanel.Controls.Add(Me.RightKey)
        Me.listPanel.Controls.Add(Me.LeftKey)
        Me.listPanel.Controls.Add(Me.DelKey)
        Me.listPanel.Controls.Add(Me.enterKey)
        Me.listPanel.Controls.Add(Me.Label62)
        Me.listPanel.Controls.Add(Me.Spacekey)
        Me.listPanel.Controls.Add(Me.key11)
        Me.listPanel.Controls.Add(Me.key12)
        Me.listPanel.Controls.Add(Me.Label57)
        Me.listPanel.Controls.Add(Me.key13)
        Me.listPanel.Controls.Add(Me.Label54)
        Me.listPanel.Controls.Add(Me.key16)
        Me.listPanel.Controls.Add(Me.key15)
        Me.listPanel.Controls.Add(Me.key14)
        Me.listPanel.Controls.Add(Me.key10)
        Me.listPanel.Controls.Add(Me.key9)
        Me.listPanel.Controls.Add(Me.key2)
        Me.listPanel.Controls.Add(Me.key22)
        Me.listPanel.Controls.Add(Me.key3)
        Me.listPanel.Controls.Add(Me.key24)
        Me.listPanel.Controls.Add(Me.key26)
        Me.listPanel.Controls.Add(Me.key21)
        Me.listPanel.Controls.Add(Me.key8)
        Me.listPanel.Controls.Add(Me.key25)
        Me.listPanel.Controls.Add(Me.key7)
        Me.listPanel.Controls.Add(Me.key20)
        Me.listPanel.Controls.Add(Me.key6)
        Me.listPanel.Controls.Add(Me.key4)
        Me.listPanel.Controls.Add(Me.key19)
        Me.listPanel.Controls.Add(Me.key18)
        Me.listPanel.Controls.Add(Me.Label23)
        Me.listPanel.Controls.Add(Me.key1)
        Me.listPanel.Controls.Add(Me.Spacekey1)
        Me.listPanel.Controls.Add(Me.key5)
        Me.listPanel.Controls.Add(Me.key17)
        Me.listPanel.Controls.Add(Me.key23)
        Me.listPanel.Controls.Add(Me.capskey)
        Me.listPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.listPanel.Location = New System.Drawing.Point(0, 466)
        Me.listPanel.Name = "listPanel"
        Me.listPanel.Size = New System.Drawing.Size(1008, 180)
        Me.listPanel.TabIndex = 1
        Me.listPanel.Visible = False
        '
        'butPanel
        '
        Me.butPanel.BackColor = System.Drawing.Color.Transparent
        Me.butPanel.Controls.Add(Me.KeyBdBut)
        Me.butPanel.Controls.Add(Me.DnBut)
        Me.butPanel.Controls.Add(Me.findBut)
        Me.butPanel.Controls.Add(Me.upbut)
        Me.butPanel.Controls.Add(Me.printBut)
        Me.butPanel.Controls.Add(Me.deletebut)
        Me.butPanel.Controls.Add(Me.Selectbut)
        Me.butPanel.Controls.Add(Me.changebut)
        Me.butPanel.Controls.Add(Me.addbut)
        Me.butPanel.Controls.Add(Me.exitbut)
        Me.butPanel.Location = New System.Drawing.Point(3, 4)
        Me.butPanel.Name = "butPanel"
        Me.butPanel.Size = New System.Drawing.Size(1002, 50)
        Me.butPanel.TabIndex = 108
        '
        'KeyBdBut
        '
        Me.KeyBdBut.BackColor = System.Drawing.Color.Transparent
        Me.KeyBdBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.KeyBdBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.KeyBdBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.KeyBdBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.KeyBdBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyBdBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBdBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KeyBdBut.Image = CType(resources.GetObject("KeyBdBut.Image"), System.Drawing.Image)
        Me.KeyBdBut.Location = New System.Drawing.Point(904, 2)
        Me.KeyBdBut.Name = "KeyBdBut"
        Me.KeyBdBut.Size = New System.Drawing.Size(94, 42)
        Me.KeyBdBut.TabIndex = 12
        Me.KeyBdBut.Tag = "Click to Show or hide Keyboard. "
        Me.KeyBdBut.Text = " Show Hide"
        Me.KeyBdBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.KeyBdBut.UseCompatibleTextRendering = True
        Me.KeyBdBut.UseVisualStyleBackColor = False
        '
        'DnBut
        '
        Me.DnBut.BackColor = System.Drawing.Color.Transparent
        Me.DnBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DnBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.DnBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.DnBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.DnBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DnBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DnBut.Image = CType(resources.GetObject("DnBut.Image"), System.Drawing.Image)
        Me.DnBut.Location = New System.Drawing.Point(804, 2)
        Me.DnBut.Name = "DnBut"
        Me.DnBut.Size = New System.Drawing.Size(94, 42)
        Me.DnBut.TabIndex = 11
        Me.DnBut.Tag = "Click to Scroll Down the list. "
        Me.DnBut.Text = " Down"
        Me.DnBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.DnBut.UseCompatibleTextRendering = True
        Me.DnBut.UseVisualStyleBackColor = False
        '
        'findBut
        '
        Me.findBut.BackColor = System.Drawing.Color.Transparent
        Me.findBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.findBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.findBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.findBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.findBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.findBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.findBut.Image = CType(resources.GetObject("findBut.Image"), System.Drawing.Image)
        Me.findBut.Location = New System.Drawing.Point(504, 2)
        Me.findBut.Name = "findBut"
        Me.findBut.Size = New System.Drawing.Size(94, 42)
        Me.findBut.TabIndex = 6
        Me.findBut.Tag = "Click to find a Customer with the entered find text."
        Me.findBut.Text = "&Find"
        Me.findBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.findBut.UseVisualStyleBackColor = False
        '
        'upbut
        '
        Me.upbut.BackColor = System.Drawing.Color.Transparent
        Me.upbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.upbut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.upbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.upbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.upbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.upbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.upbut.Image = CType(resources.GetObject("upbut.Image"), System.Drawing.Image)
        Me.upbut.Location = New System.Drawing.Point(704, 2)
        Me.upbut.Name = "upbut"
        Me.upbut.Size = New System.Drawing.Size(94, 42)
        Me.upbut.TabIndex = 9
        Me.upbut.Tag = "Click to Scroll Down the list. "
        Me.upbut.Text = " Up"
        Me.upbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.upbut.UseVisualStyleBackColor = False
        '
        'printBut
        '
        Me.printBut.BackColor = System.Drawing.Color.Transparent
        Me.printBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.printBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.printBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.printBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.printBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.printBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.printBut.Image = CType(resources.GetObject("printBut.Image"), System.Drawing.Image)
        Me.printBut.Location = New System.Drawing.Point(404, 2)
        Me.printBut.Name = "printBut"
        Me.printBut.Size = New System.Drawing.Size(94, 42)
        Me.printBut.TabIndex = 4
        Me.printBut.Tag = "Click to print  selected Contacts  OR  a list of selected Names."
        Me.printBut.Text = "&Print "
        Me.printBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.printBut.UseVisualStyleBackColor = False
        '
        'deletebut
        '
        Me.deletebut.BackColor = System.Drawing.Color.Transparent
        Me.deletebut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.deletebut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.deletebut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.deletebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.deletebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deletebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deletebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.deletebut.Image = CType(resources.GetObject("deletebut.Image"), System.Drawing.Image)
        Me.deletebut.Location = New System.Drawing.Point(604, 2)
        Me.deletebut.Name = "deletebut"
        Me.deletebut.Size = New System.Drawing.Size(94, 42)
        Me.deletebut.TabIndex = 7
        Me.deletebut.Tag = "Click to delete the highlighted Customer."
        Me.deletebut.Text = "&Delete"
        Me.deletebut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.deletebut.UseVisualStyleBackColor = False
        '
        'Selectbut
        '
        Me.Selectbut.BackColor = System.Drawing.Color.Transparent
        Me.Selectbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Selectbut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.Selectbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.Selectbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Selectbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Selectbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Selectbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selectbut.Image = CType(resources.GetObject("Selectbut.Image"), System.Drawing.Image)
        Me.Selectbut.Location = New System.Drawing.Point(104, 2)
        Me.Selectbut.Name = "Selectbut"
        Me.Selectbut.Size = New System.Drawing.Size(94, 42)
        Me.Selectbut.TabIndex = 1
        Me.Selectbut.Tag = "Click to Select the Contact highlighted"
        Me.Selectbut.Text = "&Select"
        Me.Selectbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Selectbut.UseVisualStyleBackColor = False
        '
        'changebut
        '
        Me.changebut.BackColor = System.Drawing.Color.Transparent
        Me.changebut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.changebut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.changebut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.changebut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.changebut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.changebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.changebut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.changebut.Image = CType(resources.GetObject("changebut.Image"), System.Drawing.Image)
        Me.changebut.Location = New System.Drawing.Point(304, 2)
        Me.changebut.Name = "changebut"
        Me.changebut.Size = New System.Drawing.Size(94, 42)
        Me.changebut.TabIndex = 3
        Me.changebut.Tag = "Click to change a Contact account. "
        Me.changebut.Text = "&Change"
        Me.changebut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.changebut.UseVisualStyleBackColor = False
        '
        'addbut
        '
        Me.addbut.BackColor = System.Drawing.Color.Transparent
        Me.addbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.addbut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.addbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.addbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.addbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.addbut.Image = CType(resources.GetObject("addbut.Image"), System.Drawing.Image)
        Me.addbut.Location = New System.Drawing.Point(204, 2)
        Me.addbut.Name = "addbut"
        Me.addbut.Size = New System.Drawing.Size(94, 42)
        Me.addbut.TabIndex = 2
        Me.addbut.Tag = "Click to add a new Contact."
        Me.addbut.Text = "&Add Contact"
        Me.addbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.addbut.UseVisualStyleBackColor = False
        '
        'exitbut
        '
        Me.exitbut.BackColor = System.Drawing.Color.Transparent
        Me.exitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.exitbut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.exitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.exitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.exitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.exitbut.Image = CType(resources.GetObject("exitbut.Image"), System.Drawing.Image)
        Me.exitbut.Location = New System.Drawing.Point(4, 2)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(94, 42)
        Me.exitbut.TabIndex = 0
        Me.exitbut.Tag = "Click to exit Contact list."
        Me.exitbut.Text = "E&xit"
        Me.exitbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.exitbut.UseVisualStyleBackColor = False
        '
        'backkey
        '
        Me.backkey.BackColor = System.Drawing.Color.Transparent
        Me.backkey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backkey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.backkey.Image = My.Resources.Resources.butkey3
        Me.backkey.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.backkey.Location = New System.Drawing.Point(693, 54)
        Me.backkey.Margin = New System.Windows.Forms.Padding(0)
        Me.backkey.Name = "backkey"
        Me.backkey.Size = New System.Drawing.Size(78, 40)
        Me.backkey.TabIndex = 107
        Me.backkey.Text = "Back"
        Me.backkey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Image = CType(resources.GetObject("Label56.Image"), System.Drawing.Image)
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label56.Location = New System.Drawing.Point(798, 94)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(52, 40)
        Me.Label56.TabIndex = 106
        Me.Label56.Text = "."
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Nkey0
        '
        Me.Nkey0.BackColor = System.Drawing.Color.Transparent
        Me.Nkey0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey0.Image = CType(resources.GetObject("Nkey0.Image"), System.Drawing.Image)
        Me.Nkey0.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey0.Location = New System.Drawing.Point(798, 134)
        Me.Nkey0.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey0.Name = "Nkey0"
        Me.Nkey0.Size = New System.Drawing.Size(52, 40)
        Me.Nkey0.TabIndex = 105
        Me.Nkey0.Text = "0"
        Me.Nkey0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nkey9
        '
        Me.Nkey9.BackColor = System.Drawing.Color.Transparent
        Me.Nkey9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey9.Image = CType(resources.GetObject("Nkey9.Image"), System.Drawing.Image)
        Me.Nkey9.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey9.Location = New System.Drawing.Point(951, 54)
        Me.Nkey9.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey9.Name = "Nkey9"
        Me.Nkey9.Size = New System.Drawing.Size(52, 40)
        Me.Nkey9.TabIndex = 104
        Me.Nkey9.Text = "9"
        Me.Nkey9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nkey8
        '
        Me.Nkey8.BackColor = System.Drawing.Color.Transparent
        Me.Nkey8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey8.Image = CType(resources.GetObject("Nkey8.Image"), System.Drawing.Image)
        Me.Nkey8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey8.Location = New System.Drawing.Point(900, 54)
        Me.Nkey8.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey8.Name = "Nkey8"
        Me.Nkey8.Size = New System.Drawing.Size(52, 40)
        Me.Nkey8.TabIndex = 103
        Me.Nkey8.Text = "8"
        Me.Nkey8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nkey7
        '
        Me.Nkey7.BackColor = System.Drawing.Color.Transparent
        Me.Nkey7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey7.Image = CType(resources.GetObject("Nkey7.Image"), System.Drawing.Image)
        Me.Nkey7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey7.Location = New System.Drawing.Point(849, 54)
        Me.Nkey7.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey7.Name = "Nkey7"
        Me.Nkey7.Size = New System.Drawing.Size(52, 40)
        Me.Nkey7.TabIndex = 102
        Me.Nkey7.Text = "7"
        Me.Nkey7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nkey6
        '
        Me.Nkey6.BackColor = System.Drawing.Color.Transparent
        Me.Nkey6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey6.Image = CType(resources.GetObject("Nkey6.Image"), System.Drawing.Image)
        Me.Nkey6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey6.Location = New System.Drawing.Point(951, 94)
        Me.Nkey6.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey6.Name = "Nkey6"
        Me.Nkey6.Size = New System.Drawing.Size(52, 40)
        Me.Nkey6.TabIndex = 101
        Me.Nkey6.Text = "6"
        Me.Nkey6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nkey5
        '
        Me.Nkey5.BackColor = System.Drawing.Color.Transparent
        Me.Nkey5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey5.Image = CType(resources.GetObject("Nkey5.Image"), System.Drawing.Image)
        Me.Nkey5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey5.Location = New System.Drawing.Point(900, 94)
        Me.Nkey5.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey5.Name = "Nkey5"
        Me.Nkey5.Size = New System.Drawing.Size(52, 40)
        Me.Nkey5.TabIndex = 100
        Me.Nkey5.Text = "5"
        Me.Nkey5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nkey4
        '
        Me.Nkey4.BackColor = System.Drawing.Color.Transparent
        Me.Nkey4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey4.Image = CType(resources.GetObject("Nkey4.Image"), System.Drawing.Image)
        Me.Nkey4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey4.Location = New System.Drawing.Point(849, 94)
        Me.Nkey4.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey4.Name = "Nkey4"
        Me.Nkey4.Size = New System.Drawing.Size(52, 40)
        Me.Nkey4.TabIndex = 99
        Me.Nkey4.Text = "4"
        Me.Nkey4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nkey3
        '
        Me.Nkey3.BackColor = System.Drawing.Color.Transparent
        Me.Nkey3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey3.Image = CType(resources.GetObject("Nkey3.Image"), System.Drawing.Image)
        Me.Nkey3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey3.Location = New System.Drawing.Point(951, 134)
        Me.Nkey3.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey3.Name = "Nkey3"
        Me.Nkey3.Size = New System.Drawing.Size(52, 40)
        Me.Nkey3.TabIndex = 98
        Me.Nkey3.Text = "3"
        Me.Nkey3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nkey2
        '
        Me.Nkey2.BackColor = System.Drawing.Color.Transparent
        Me.Nkey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey2.Image = CType(resources.GetObject("Nkey2.Image"), System.Drawing.Image)
        Me.Nkey2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey2.Location = New System.Drawing.Point(900, 134)
        Me.Nkey2.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey2.Name = "Nkey2"
        Me.Nkey2.Size = New System.Drawing.Size(52, 40)
        Me.Nkey2.TabIndex = 97
        Me.Nkey2.Text = "2"
        Me.Nkey2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nkey1
        '
        Me.Nkey1.BackColor = System.Drawing.Color.Transparent
        Me.Nkey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nkey1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nkey1.Image = CType(resources.GetObject("Nkey1.Image"), System.Drawing.Image)
        Me.Nkey1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Nkey1.Location = New System.Drawing.Point(849, 134)
        Me.Nkey1.Margin = New System.Windows.Forms.Padding(0)
        Me.Nkey1.Name = "Nkey1"
        Me.Nkey1.Size = New System.Drawing.Size(52, 40)
        Me.Nkey1.TabIndex = 96
        Me.Nkey1.Text = "1"
        Me.Nkey1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClearKey
        '
        Me.ClearKey.BackColor = System.Drawing.Color.Transparent
        Me.ClearKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClearKey.Image = My.Resources.Resources.butkey3
        Me.ClearKey.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ClearKey.Location = New System.Drawing.Point(771, 54)
        Me.ClearKey.Margin = New System.Windows.Forms.Padding(0)
        Me.ClearKey.Name = "ClearKey"
        Me.ClearKey.Size = New System.Drawing.Size(78, 40)
        Me.ClearKey.TabIndex = 95
        Me.ClearKey.Text = "Clear"
        Me.ClearKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RightKey
        '
        Me.RightKey.BackColor = System.Drawing.Color.Transparent
        Me.RightKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RightKey.Image = My.Resources.Resources.butkey3
        Me.RightKey.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RightKey.Location = New System.Drawing.Point(720, 94)
        Me.RightKey.Margin = New System.Windows.Forms.Padding(0)
        Me.RightKey.Name = "RightKey"
        Me.RightKey.Size = New System.Drawing.Size(78, 40)
        Me.RightKey.TabIndex = 94
        Me.RightKey.Text = "Right"
        Me.RightKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LeftKey
        '
        Me.LeftKey.BackColor = System.Drawing.Color.Transparent
        Me.LeftKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LeftKey.Image = My.Resources.Resources.butkey3
        Me.LeftKey.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LeftKey.Location = New System.Drawing.Point(693, 134)
        Me.LeftKey.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftKey.Name = "LeftKey"
        Me.LeftKey.Size = New System.Drawing.Size(78, 40)
        Me.LeftKey.TabIndex = 93
        Me.LeftKey.Text = "Left"
        Me.LeftKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DelKey
        '
        Me.DelKey.BackColor = System.Drawing.Color.Transparent
        Me.DelKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DelKey.Image = My.Resources.Resources.butkey3
        Me.DelKey.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.DelKey.Location = New System.Drawing.Point(615, 54)
        Me.DelKey.Margin = New System.Windows.Forms.Padding(0)
        Me.DelKey.Name = "DelKey"
        Me.DelKey.Size = New System.Drawing.Size(78, 40)
        Me.DelKey.TabIndex = 92
        Me.DelKey.Text = "Del"
        Me.DelKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'enterKey
        '
        Me.enterKey.BackColor = System.Drawing.Color.Transparent
        Me.enterKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enterKey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.enterKey.Image = My.Resources.Resources.butkey4
        Me.enterKey.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.enterKey.Location = New System.Drawing.Point(592, 94)
        Me.enterKey.Margin = New System.Windows.Forms.Padding(0)
        Me.enterKey.Name = "enterKey"
        Me.enterKey.Size = New System.Drawing.Size(102, 40)
        Me.enterKey.TabIndex = 91
        Me.enterKey.Text = "Enter"
        Me.enterKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Image = CType(resources.GetObject("Label62.Image"), System.Drawing.Image)
        Me.Label62.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label62.Location = New System.Drawing.Point(541, 94)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(52, 40)
        Me.Label62.TabIndex = 90
        Me.Label62.Text = """"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Spacekey
        '
        Me.Spacekey.BackColor = System.Drawing.Color.Transparent
        Me.Spacekey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spacekey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Spacekey.Image = My.Resources.Resources.butkey4
        Me.Spacekey.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Spacekey.Location = New System.Drawing.Point(592, 134)
        Me.Spacekey.Margin = New System.Windows.Forms.Padding(0)
        Me.Spacekey.Name = "Spacekey"
        Me.Spacekey.Size = New System.Drawing.Size(102, 40)
        Me.Spacekey.TabIndex = 89
        Me.Spacekey.Text = "Space"
        Me.Spacekey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key11
        '
        Me.key11.BackColor = System.Drawing.Color.Transparent
        Me.key11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key11.Image = CType(resources.GetObject("key11.Image"), System.Drawing.Image)
        Me.key11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key11.Location = New System.Drawing.Point(439, 94)
        Me.key11.Margin = New System.Windows.Forms.Padding(0)
        Me.key11.Name = "key11"
        Me.key11.Size = New System.Drawing.Size(52, 40)
        Me.key11.TabIndex = 88
        Me.key11.Text = "K"
        Me.key11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key12
        '
        Me.key12.BackColor = System.Drawing.Color.Transparent
        Me.key12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key12.Image = CType(resources.GetObject("key12.Image"), System.Drawing.Image)
        Me.key12.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key12.Location = New System.Drawing.Point(490, 94)
        Me.key12.Margin = New System.Windows.Forms.Padding(0)
        Me.key12.Name = "key12"
        Me.key12.Size = New System.Drawing.Size(52, 40)
        Me.key12.TabIndex = 87
        Me.key12.Text = "L"
        Me.key12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Image = CType(resources.GetObject("Label57.Image"), System.Drawing.Image)
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label57.Location = New System.Drawing.Point(541, 134)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(52, 40)
        Me.Label57.TabIndex = 86
        Me.Label57.Text = "/"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key13
        '
        Me.key13.BackColor = System.Drawing.Color.Transparent
        Me.key13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key13.Image = CType(resources.GetObject("key13.Image"), System.Drawing.Image)
        Me.key13.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key13.Location = New System.Drawing.Point(412, 134)
        Me.key13.Margin = New System.Windows.Forms.Padding(0)
        Me.key13.Name = "key13"
        Me.key13.Size = New System.Drawing.Size(52, 40)
        Me.key13.TabIndex = 85
        Me.key13.Text = "M"
        Me.key13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Image = CType(resources.GetObject("Label54.Image"), System.Drawing.Image)
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label54.Location = New System.Drawing.Point(564, 54)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(52, 40)
        Me.Label54.TabIndex = 84
        Me.Label54.Text = "-"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key16
        '
        Me.key16.BackColor = System.Drawing.Color.Transparent
        Me.key16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key16.Image = CType(resources.GetObject("key16.Image"), System.Drawing.Image)
        Me.key16.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key16.Location = New System.Drawing.Point(513, 54)
        Me.key16.Margin = New System.Windows.Forms.Padding(0)
        Me.key16.Name = "key16"
        Me.key16.Size = New System.Drawing.Size(52, 40)
        Me.key16.TabIndex = 83
        Me.key16.Text = "P"
        Me.key16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key15
        '
        Me.key15.BackColor = System.Drawing.Color.Transparent
        Me.key15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key15.Image = CType(resources.GetObject("key15.Image"), System.Drawing.Image)
        Me.key15.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key15.Location = New System.Drawing.Point(462, 54)
        Me.key15.Margin = New System.Windows.Forms.Padding(0)
        Me.key15.Name = "key15"
        Me.key15.Size = New System.Drawing.Size(52, 40)
        Me.key15.TabIndex = 82
        Me.key15.Text = "O"
        Me.key15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key14
        '
        Me.key14.BackColor = System.Drawing.Color.Transparent
        Me.key14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key14.Image = CType(resources.GetObject("key14.Image"), System.Drawing.Image)
        Me.key14.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key14.Location = New System.Drawing.Point(361, 134)
        Me.key14.Margin = New System.Windows.Forms.Padding(0)
        Me.key14.Name = "key14"
        Me.key14.Size = New System.Drawing.Size(52, 40)
        Me.key14.TabIndex = 81
        Me.key14.Text = "N"
        Me.key14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key10
        '
        Me.key10.BackColor = System.Drawing.Color.Transparent
        Me.key10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key10.Image = CType(resources.GetObject("key10.Image"), System.Drawing.Image)
        Me.key10.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key10.Location = New System.Drawing.Point(388, 94)
        Me.key10.Margin = New System.Windows.Forms.Padding(0)
        Me.key10.Name = "key10"
        Me.key10.Size = New System.Drawing.Size(52, 40)
        Me.key10.TabIndex = 80
        Me.key10.Text = "J"
        Me.key10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key9
        '
        Me.key9.BackColor = System.Drawing.Color.Transparent
        Me.key9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key9.Image = CType(resources.GetObject("key9.Image"), System.Drawing.Image)
        Me.key9.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key9.Location = New System.Drawing.Point(411, 54)
        Me.key9.Margin = New System.Windows.Forms.Padding(0)
        Me.key9.Name = "key9"
        Me.key9.Size = New System.Drawing.Size(52, 40)
        Me.key9.TabIndex = 79
        Me.key9.Text = "I"
        Me.key9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key2
        '
        Me.key2.BackColor = System.Drawing.Color.Transparent
        Me.key2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key2.Image = CType(resources.GetObject("key2.Image"), System.Drawing.Image)
        Me.key2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key2.Location = New System.Drawing.Point(310, 134)
        Me.key2.Margin = New System.Windows.Forms.Padding(0)
        Me.key2.Name = "key2"
        Me.key2.Size = New System.Drawing.Size(52, 40)
        Me.key2.TabIndex = 78
        Me.key2.Text = "B"
        Me.key2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key22
        '
        Me.key22.BackColor = System.Drawing.Color.Transparent
        Me.key22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key22.Image = CType(resources.GetObject("key22.Image"), System.Drawing.Image)
        Me.key22.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key22.Location = New System.Drawing.Point(259, 134)
        Me.key22.Margin = New System.Windows.Forms.Padding(0)
        Me.key22.Name = "key22"
        Me.key22.Size = New System.Drawing.Size(52, 40)
        Me.key22.TabIndex = 77
        Me.key22.Text = "V"
        Me.key22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key3
        '
        Me.key3.BackColor = System.Drawing.Color.Transparent
        Me.key3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key3.Image = CType(resources.GetObject("key3.Image"), System.Drawing.Image)
        Me.key3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key3.Location = New System.Drawing.Point(208, 134)
        Me.key3.Margin = New System.Windows.Forms.Padding(0)
        Me.key3.Name = "key3"
        Me.key3.Size = New System.Drawing.Size(52, 40)
        Me.key3.TabIndex = 76
        Me.key3.Text = "C"
        Me.key3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key24
        '
        Me.key24.BackColor = System.Drawing.Color.Transparent
        Me.key24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key24.Image = CType(resources.GetObject("key24.Image"), System.Drawing.Image)
        Me.key24.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key24.Location = New System.Drawing.Point(157, 134)
        Me.key24.Margin = New System.Windows.Forms.Padding(0)
        Me.key24.Name = "key24"
        Me.key24.Size = New System.Drawing.Size(52, 40)
        Me.key24.TabIndex = 75
        Me.key24.Text = "X"
        Me.key24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key26
        '
        Me.key26.BackColor = System.Drawing.Color.Transparent
        Me.key26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key26.Image = CType(resources.GetObject("key26.Image"), System.Drawing.Image)
        Me.key26.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key26.Location = New System.Drawing.Point(106, 134)
        Me.key26.Margin = New System.Windows.Forms.Padding(0)
        Me.key26.Name = "key26"
        Me.key26.Size = New System.Drawing.Size(52, 40)
        Me.key26.TabIndex = 74
        Me.key26.Text = "Z"
        Me.key26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key21
        '
        Me.key21.BackColor = System.Drawing.Color.Transparent
        Me.key21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key21.Image = CType(resources.GetObject("key21.Image"), System.Drawing.Image)
        Me.key21.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key21.Location = New System.Drawing.Point(360, 54)
        Me.key21.Margin = New System.Windows.Forms.Padding(0)
        Me.key21.Name = "key21"
        Me.key21.Size = New System.Drawing.Size(52, 40)
        Me.key21.TabIndex = 73
        Me.key21.Text = "U"
        Me.key21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key8
        '
        Me.key8.BackColor = System.Drawing.Color.Transparent
        Me.key8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key8.Image = CType(resources.GetObject("key8.Image"), System.Drawing.Image)
        Me.key8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key8.Location = New System.Drawing.Point(337, 94)
        Me.key8.Margin = New System.Windows.Forms.Padding(0)
        Me.key8.Name = "key8"
        Me.key8.Size = New System.Drawing.Size(52, 40)
        Me.key8.TabIndex = 72
        Me.key8.Text = "H"
        Me.key8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key25
        '
        Me.key25.BackColor = System.Drawing.Color.Transparent
        Me.key25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key25.Image = CType(resources.GetObject("key25.Image"), System.Drawing.Image)
        Me.key25.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key25.Location = New System.Drawing.Point(309, 54)
        Me.key25.Margin = New System.Windows.Forms.Padding(0)
        Me.key25.Name = "key25"
        Me.key25.Size = New System.Drawing.Size(52, 40)
        Me.key25.TabIndex = 71
        Me.key25.Text = "Y"
        Me.key25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key7
        '
        Me.key7.BackColor = System.Drawing.Color.Transparent
        Me.key7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key7.Image = CType(resources.GetObject("key7.Image"), System.Drawing.Image)
        Me.key7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key7.Location = New System.Drawing.Point(286, 94)
        Me.key7.Margin = New System.Windows.Forms.Padding(0)
        Me.key7.Name = "key7"
        Me.key7.Size = New System.Drawing.Size(52, 40)
        Me.key7.TabIndex = 70
        Me.key7.Text = "G"
        Me.key7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key20
        '
        Me.key20.BackColor = System.Drawing.Color.Transparent
        Me.key20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key20.Image = CType(resources.GetObject("key20.Image"), System.Drawing.Image)
        Me.key20.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key20.Location = New System.Drawing.Point(258, 54)
        Me.key20.Margin = New System.Windows.Forms.Padding(0)
        Me.key20.Name = "key20"
        Me.key20.Size = New System.Drawing.Size(52, 40)
        Me.key20.TabIndex = 69
        Me.key20.Text = "T"
        Me.key20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key6
        '
        Me.key6.BackColor = System.Drawing.Color.Transparent
        Me.key6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key6.Image = CType(resources.GetObject("key6.Image"), System.Drawing.Image)
        Me.key6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key6.Location = New System.Drawing.Point(235, 94)
        Me.key6.Margin = New System.Windows.Forms.Padding(0)
        Me.key6.Name = "key6"
        Me.key6.Size = New System.Drawing.Size(52, 40)
        Me.key6.TabIndex = 68
        Me.key6.Text = "F"
        Me.key6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key4
        '
        Me.key4.BackColor = System.Drawing.Color.Transparent
        Me.key4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key4.Image = CType(resources.GetObject("key4.Image"), System.Drawing.Image)
        Me.key4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key4.Location = New System.Drawing.Point(184, 94)
        Me.key4.Margin = New System.Windows.Forms.Padding(0)
        Me.key4.Name = "key4"
        Me.key4.Size = New System.Drawing.Size(52, 40)
        Me.key4.TabIndex = 67
        Me.key4.Text = "D"
        Me.key4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key19
        '
        Me.key19.BackColor = System.Drawing.Color.Transparent
        Me.key19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key19.Image = CType(resources.GetObject("key19.Image"), System.Drawing.Image)
        Me.key19.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key19.Location = New System.Drawing.Point(133, 94)
        Me.key19.Margin = New System.Windows.Forms.Padding(0)
        Me.key19.Name = "key19"
        Me.key19.Size = New System.Drawing.Size(52, 40)
        Me.key19.TabIndex = 66
        Me.key19.Text = "S"
        Me.key19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key18
        '
        Me.key18.BackColor = System.Drawing.Color.Transparent
        Me.key18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key18.Image = CType(resources.GetObject("key18.Image"), System.Drawing.Image)
        Me.key18.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key18.Location = New System.Drawing.Point(207, 54)
        Me.key18.Margin = New System.Windows.Forms.Padding(0)
        Me.key18.Name = "key18"
        Me.key18.Size = New System.Drawing.Size(52, 40)
        Me.key18.TabIndex = 65
        Me.key18.Text = "R"
        Me.key18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Image = My.Resources.Resources.butkey3
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label23.Location = New System.Drawing.Point(463, 134)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 40)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "."
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'key1
        '
        Me.key1.BackColor = System.Drawing.Color.Transparent
        Me.key1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key1.Image = CType(resources.GetObject("key1.Image"), System.Drawing.Image)
        Me.key1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key1.Location = New System.Drawing.Point(82, 94)
        Me.key1.Margin = New System.Windows.Forms.Padding(0)
        Me.key1.Name = "key1"
        Me.key1.Size = New System.Drawing.Size(52, 40)
        Me.key1.TabIndex = 63
        Me.key1.Text = "A"
        Me.key1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Spacekey1
        '
        Me.Spacekey1.BackColor = System.Drawing.Color.Transparent
        Me.Spacekey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spacekey1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Spacekey1.Image = My.Resources.Resources.butkey4
        Me.Spacekey1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Spacekey1.Location = New System.Drawing.Point(4, 134)
        Me.Spacekey1.Margin = New System.Windows.Forms.Padding(0)
        Me.Spacekey1.Name = "Spacekey1"
        Me.Spacekey1.Size = New System.Drawing.Size(102, 40)
        Me.Spacekey1.TabIndex = 62
        Me.Spacekey1.Text = "Space"
        Me.Spacekey1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key5
        '
        Me.key5.BackColor = System.Drawing.Color.Transparent
        Me.key5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key5.Image = CType(resources.GetObject("key5.Image"), System.Drawing.Image)
        Me.key5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key5.Location = New System.Drawing.Point(156, 54)
        Me.key5.Margin = New System.Windows.Forms.Padding(0)
        Me.key5.Name = "key5"
        Me.key5.Size = New System.Drawing.Size(52, 40)
        Me.key5.TabIndex = 61
        Me.key5.Text = "E"
        Me.key5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key17
        '
        Me.key17.BackColor = System.Drawing.Color.Transparent
        Me.key17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key17.Image = CType(resources.GetObject("key17.Image"), System.Drawing.Image)
        Me.key17.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key17.Location = New System.Drawing.Point(54, 54)
        Me.key17.Margin = New System.Windows.Forms.Padding(0)
        Me.key17.Name = "key17"
        Me.key17.Size = New System.Drawing.Size(52, 40)
        Me.key17.TabIndex = 60
        Me.key17.Text = "Q"
        Me.key17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'key23
        '
        Me.key23.BackColor = System.Drawing.Color.Transparent
        Me.key23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.key23.Image = CType(resources.GetObject("key23.Image"), System.Drawing.Image)
        Me.key23.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.key23.Location = New System.Drawing.Point(105, 54)
        Me.key23.Margin = New System.Windows.Forms.Padding(0)
        Me.key23.Name = "key23"
        Me.key23.Size = New System.Drawing.Size(52, 40)
        Me.key23.TabIndex = 59
        Me.key23.Text = "W"
        Me.key23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'capskey
        '
        Me.capskey.BackColor = System.Drawing.Color.Transparent
        Me.capskey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.capskey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.capskey.Image = My.Resources.Resources.butkey3
        Me.capskey.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.capskey.Location = New System.Drawing.Point(4, 94)
        Me.capskey.Margin = New System.Windows.Forms.Padding(0)
        Me.capskey.Name = "capskey"
        Me.capskey.Size = New System.Drawing.Size(78, 40)
        Me.capskey.TabIndex = 58
        Me.capskey.Text = "Caps"
        Me.capskey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'botpanel
        '
        Me.botpanel.BackColor = System.Drawing.Color.Silver
        Me.botpanel.BackgroundImage = CType(resources.GetObject("botpanel.BackgroundImage"), System.Drawing.Image)
        Me.botpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.botpanel.Controls.Add(Me.MemoLabel)
        Me.botpanel.Controls.Add(Me.helpbox)
        Me.botpanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botpanel.Location = New System.Drawing.Point(0, 646)
        Me.botpanel.Name = "botpanel"
        Me.botpanel.Size = New System.Drawing.Size(1008, 38)
        Me.botpanel.TabIndex = 21
        '
        'MemoLabel
        '
        Me.MemoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.MemoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MemoLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MemoLabel.Location = New System.Drawing.Point(13, 10)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(554, 18)
        Me.MemoLabel.TabIndex = 3
        Me.MemoLabel.Tag = ""
        Me.MemoLabel.Text = "Memo:"
        Me.MemoLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.ForeColor = System.Drawing.Color.Black
        Me.helpbox.Location = New System.Drawing.Point(573, 10)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(428, 18)
        Me.helpbox.TabIndex = 0
        Me.helpbox.Tag = "Contoso Tools  00 55550100          info@contoso.example"
        Me.helpbox.Text = "Contoso Tools  00 55550100 "
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.findLabel)
        Me.Panel1.Controls.Add(Me.CountLabel)
        Me.Panel1.Controls.Add(Me.topbutpanel)
        Me.Panel1.Controls.Add(Me.toplabel)
        Me.Panel1.Controls.Add(Me.hiddenTextBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 42)
        Me.Panel1.TabIndex = 75
        '
        'findLabel
        '
        Me.findLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.findLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.findLabel.ForeColor = System.Drawing.Color.Black
        Me.findLabel.Location = New System.Drawing.Point(61, 12)
        Me.findLabel.Name = "findLabel"
        Me.findLabel.Size = New System.Drawing.Size(100, 18)
        Me.findLabel.TabIndex = 61
        Me.findLabel.Tag = "Text to find in list."
        Me.findLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.findLabel.UseMnemonic = False
        '
        'CountLabel
        '
        Me.CountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.CountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CountLabel.ForeColor = System.Drawing.Color.Black
        Me.CountLabel.Location = New System.Drawing.Point(10, 12)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Size = New System.Drawing.Size(45, 18)
        Me.CountLabel.TabIndex = 60
        Me.CountLabel.Tag = "Number of Suppliers listed."
        Me.CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.Silver
        Me.topbutpanel.Controls.Add(Me.helpBut)
        Me.topbutpanel.Controls.Add(Me.tmaxbut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Controls.Add(Me.Tminbut)
        Me.topbutpanel.Location = New System.Drawing.Point(883, 7)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(113, 28)
        Me.topbutpanel.TabIndex = 59
        '
        'helpBut
        '
        Me.helpBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.helpBut.BackgroundImage = My.Resources.Resources.buthelp
        Me.helpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.helpBut.FlatAppearance.BorderColor = System.Drawing.Color.White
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
        Me.helpBut.Tag = "Click to bring up help files"
        Me.helpBut.UseVisualStyleBackColor = False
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
        Me.tmaxbut.Tag = "Click to re size screen"
        Me.tmaxbut.UseVisualStyleBackColor = False
        '
        'texitbut
        '
        Me.texitbut.BackColor = System.Drawing.Color.Red
        Me.texitbut.BackgroundImage = My.Resources.Resources.butexit
        Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.texitbut.Dock = System.Windows.Forms.DockStyle.Right
        Me.texitbut.FlatAppearance.BorderSize = 0
        Me.texitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.texitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.texitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texitbut.ForeColor = System.Drawing.Color.White
        Me.texitbut.Location = New System.Drawing.Point(85, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 0
        Me.texitbut.Tag = "Click to exit screen"
        Me.texitbut.Text = "    X"
        Me.texitbut.UseVisualStyleBackColor = False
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
        Me.Tminbut.Tag = "Click to minimze to windows toolbar"
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'toplabel
        '
        Me.toplabel.BackColor = System.Drawing.Color.Transparent
        Me.toplabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.toplabel.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.toplabel.ForeColor = System.Drawing.Color.Black
        Me.toplabel.Location = New System.Drawing.Point(0, 0)
        Me.toplabel.Name = "toplabel"
        Me.toplabel.Size = New System.Drawing.Size(997, 42)
        Me.toplabel.TabIndex = 2
        Me.toplabel.Text = "Customer List"
        Me.toplabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hiddenTextBox
        '
        Me.hiddenTextBox.Location = New System.Drawing.Point(67, 11)
        Me.hiddenTextBox.Name = "hiddenTextBox"
        Me.hiddenTextBox.Size = New System.Drawing.Size(94, 20)
        Me.hiddenTextBox.TabIndex = 62
        '
        'Timerscroll
        '
        Me.Timerscroll.Interval = 700
        '
        'custForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 684)
        Me.ControlBox = False
        Me.Controls.Add(Me.notePanel)
        Me.Controls.Add(Me.findPanel)
        Me.Controls.Add(Me.custlist)
        Me.Controls.Add(Me.totalPanel)
        Me.Controls.Add(Me.listPanel)
        Me.Controls.Add(Me.botpanel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "custForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.findPanel.ResumeLayout(False)
        Me.findPanel.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.notePanel.ResumeLayout(False)
        Me.totalPanel.ResumeLayout(False)
        Me.totalPanel.PerformLayout()
        Me.listPanel.ResumeLayout(False)
        Me.butPanel.ResumeLayout(False)
        Me.botpanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.topbutpanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
