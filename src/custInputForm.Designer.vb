<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class custInputForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.numLabel = New System.Windows.Forms.Label()
        Me.nameLabel = New System.Windows.Forms.Label()
        Me.nameBox = New System.Windows.Forms.TextBox()
        Me.firstLabel = New System.Windows.Forms.Label()
        Me.firstBox = New System.Windows.Forms.TextBox()
        Me.contactLabel = New System.Windows.Forms.Label()
        Me.contactBox = New System.Windows.Forms.TextBox()
        Me.addLabel = New System.Windows.Forms.Label()
        Me.addBox = New System.Windows.Forms.TextBox()
        Me.cityLabel = New System.Windows.Forms.Label()
        Me.cityBox = New System.Windows.Forms.TextBox()
        Me.postLabel = New System.Windows.Forms.Label()
        Me.postBox = New System.Windows.Forms.TextBox()
        Me.add2Ck = New System.Windows.Forms.CheckBox()
        Me.DaddLabel = New System.Windows.Forms.Label()
        Me.DaddBox = New System.Windows.Forms.TextBox()
        Me.DcityLabel = New System.Windows.Forms.Label()
        Me.DcityBox = New System.Windows.Forms.TextBox()
        Me.DpostLabel = New System.Windows.Forms.Label()
        Me.DpostBox = New System.Windows.Forms.TextBox()
        Me.phLabel = New System.Windows.Forms.Label()
        Me.phBox = New System.Windows.Forms.TextBox()
        Me.faxLabel = New System.Windows.Forms.Label()
        Me.faxBox = New System.Windows.Forms.TextBox()
        Me.mobLabel = New System.Windows.Forms.Label()
        Me.mobBox = New System.Windows.Forms.TextBox()
        Me.emailLabel = New System.Windows.Forms.Label()
        Me.emailBox = New System.Windows.Forms.TextBox()
        Me.codeLabel = New System.Windows.Forms.Label()
        Me.codeBox = New System.Windows.Forms.TextBox()
        Me.spareLabel = New System.Windows.Forms.Label()
        Me.spareBox = New System.Windows.Forms.TextBox()
        Me.taxnumLabel = New System.Windows.Forms.Label()
        Me.taxnumBox = New System.Windows.Forms.TextBox()
        Me.rateLabel = New System.Windows.Forms.Label()
        Me.rateCombo = New System.Windows.Forms.ComboBox()
        Me.termLabel = New System.Windows.Forms.Label()
        Me.termBox = New System.Windows.Forms.TextBox()
        Me.mdCombo = New System.Windows.Forms.ComboBox()
        Me.pointsCk = New System.Windows.Forms.CheckBox()
        Me.pointsLabel = New System.Windows.Forms.Label()
        Me.pointsBox = New System.Windows.Forms.TextBox()
        Me.memoLabel = New System.Windows.Forms.Label()
        Me.memoBox = New System.Windows.Forms.TextBox()
        Me.notesLabel = New System.Windows.Forms.Label()
        Me.notesBox = New System.Windows.Forms.TextBox()
        Me.dueLabel = New System.Windows.Forms.Label()
        Me.overDueLabel = New System.Windows.Forms.Label()
        Me.okBut = New System.Windows.Forms.Button()
        Me.canBut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'numLabel
        '
        Me.numLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.numLabel.Location = New System.Drawing.Point(12, 9)
        Me.numLabel.Name = "numLabel"
        Me.numLabel.Size = New System.Drawing.Size(400, 20)
        Me.numLabel.TabIndex = 0
        Me.numLabel.Text = "Account No."
        '
        'nameLabel
        '
        Me.nameLabel.Location = New System.Drawing.Point(12, 36)
        Me.nameLabel.Name = "nameLabel"
        Me.nameLabel.Size = New System.Drawing.Size(100, 20)
        Me.nameLabel.TabIndex = 0
        Me.nameLabel.Text = "Name / Company"
        Me.nameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nameBox
        '
        Me.nameBox.Location = New System.Drawing.Point(116, 36)
        Me.nameBox.MaxLength = 40
        Me.nameBox.Name = "nameBox"
        Me.nameBox.Size = New System.Drawing.Size(260, 20)
        Me.nameBox.TabIndex = 1
        '
        'firstLabel
        '
        Me.firstLabel.Location = New System.Drawing.Point(12, 62)
        Me.firstLabel.Name = "firstLabel"
        Me.firstLabel.Size = New System.Drawing.Size(100, 20)
        Me.firstLabel.TabIndex = 0
        Me.firstLabel.Text = "First name"
        Me.firstLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'firstBox
        '
        Me.firstBox.Location = New System.Drawing.Point(116, 62)
        Me.firstBox.MaxLength = 20
        Me.firstBox.Name = "firstBox"
        Me.firstBox.Size = New System.Drawing.Size(160, 20)
        Me.firstBox.TabIndex = 2
        '
        'contactLabel
        '
        Me.contactLabel.Location = New System.Drawing.Point(12, 88)
        Me.contactLabel.Name = "contactLabel"
        Me.contactLabel.Size = New System.Drawing.Size(100, 20)
        Me.contactLabel.TabIndex = 0
        Me.contactLabel.Text = "Contact"
        Me.contactLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'contactBox
        '
        Me.contactBox.Location = New System.Drawing.Point(116, 88)
        Me.contactBox.MaxLength = 30
        Me.contactBox.Name = "contactBox"
        Me.contactBox.Size = New System.Drawing.Size(220, 20)
        Me.contactBox.TabIndex = 3
        '
        'addLabel
        '
        Me.addLabel.Location = New System.Drawing.Point(12, 114)
        Me.addLabel.Name = "addLabel"
        Me.addLabel.Size = New System.Drawing.Size(100, 20)
        Me.addLabel.TabIndex = 0
        Me.addLabel.Text = "Address"
        Me.addLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'addBox
        '
        Me.addBox.Location = New System.Drawing.Point(116, 114)
        Me.addBox.MaxLength = 40
        Me.addBox.Name = "addBox"
        Me.addBox.Size = New System.Drawing.Size(260, 20)
        Me.addBox.TabIndex = 4
        '
        'cityLabel
        '
        Me.cityLabel.Location = New System.Drawing.Point(12, 140)
        Me.cityLabel.Name = "cityLabel"
        Me.cityLabel.Size = New System.Drawing.Size(100, 20)
        Me.cityLabel.TabIndex = 0
        Me.cityLabel.Text = "City"
        Me.cityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cityBox
        '
        Me.cityBox.Location = New System.Drawing.Point(116, 140)
        Me.cityBox.MaxLength = 30
        Me.cityBox.Name = "cityBox"
        Me.cityBox.Size = New System.Drawing.Size(220, 20)
        Me.cityBox.TabIndex = 5
        '
        'postLabel
        '
        Me.postLabel.Location = New System.Drawing.Point(12, 166)
        Me.postLabel.Name = "postLabel"
        Me.postLabel.Size = New System.Drawing.Size(100, 20)
        Me.postLabel.TabIndex = 0
        Me.postLabel.Text = "Post code"
        Me.postLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'postBox
        '
        Me.postBox.Location = New System.Drawing.Point(116, 166)
        Me.postBox.MaxLength = 8
        Me.postBox.Name = "postBox"
        Me.postBox.Size = New System.Drawing.Size(80, 20)
        Me.postBox.TabIndex = 6
        '
        'add2Ck
        '
        Me.add2Ck.Location = New System.Drawing.Point(116, 192)
        Me.add2Ck.Name = "add2Ck"
        Me.add2Ck.Size = New System.Drawing.Size(240, 22)
        Me.add2Ck.TabIndex = 7
        Me.add2Ck.Text = "Deliver to the 2nd address"
        Me.add2Ck.UseVisualStyleBackColor = True
        '
        'DaddLabel
        '
        Me.DaddLabel.Location = New System.Drawing.Point(12, 218)
        Me.DaddLabel.Name = "DaddLabel"
        Me.DaddLabel.Size = New System.Drawing.Size(100, 20)
        Me.DaddLabel.TabIndex = 0
        Me.DaddLabel.Text = "2nd address"
        Me.DaddLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DaddBox
        '
        Me.DaddBox.Location = New System.Drawing.Point(116, 218)
        Me.DaddBox.MaxLength = 40
        Me.DaddBox.Name = "DaddBox"
        Me.DaddBox.Size = New System.Drawing.Size(260, 20)
        Me.DaddBox.TabIndex = 8
        '
        'DcityLabel
        '
        Me.DcityLabel.Location = New System.Drawing.Point(12, 244)
        Me.DcityLabel.Name = "DcityLabel"
        Me.DcityLabel.Size = New System.Drawing.Size(100, 20)
        Me.DcityLabel.TabIndex = 0
        Me.DcityLabel.Text = "2nd city"
        Me.DcityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DcityBox
        '
        Me.DcityBox.Location = New System.Drawing.Point(116, 244)
        Me.DcityBox.MaxLength = 30
        Me.DcityBox.Name = "DcityBox"
        Me.DcityBox.Size = New System.Drawing.Size(220, 20)
        Me.DcityBox.TabIndex = 9
        '
        'DpostLabel
        '
        Me.DpostLabel.Location = New System.Drawing.Point(12, 270)
        Me.DpostLabel.Name = "DpostLabel"
        Me.DpostLabel.Size = New System.Drawing.Size(100, 20)
        Me.DpostLabel.TabIndex = 0
        Me.DpostLabel.Text = "2nd post code"
        Me.DpostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DpostBox
        '
        Me.DpostBox.Location = New System.Drawing.Point(116, 270)
        Me.DpostBox.MaxLength = 8
        Me.DpostBox.Name = "DpostBox"
        Me.DpostBox.Size = New System.Drawing.Size(80, 20)
        Me.DpostBox.TabIndex = 10
        '
        'phLabel
        '
        Me.phLabel.Location = New System.Drawing.Point(380, 36)
        Me.phLabel.Name = "phLabel"
        Me.phLabel.Size = New System.Drawing.Size(100, 20)
        Me.phLabel.TabIndex = 0
        Me.phLabel.Text = "Phone"
        Me.phLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'phBox
        '
        Me.phBox.Location = New System.Drawing.Point(484, 36)
        Me.phBox.MaxLength = 14
        Me.phBox.Name = "phBox"
        Me.phBox.Size = New System.Drawing.Size(130, 20)
        Me.phBox.TabIndex = 11
        '
        'faxLabel
        '
        Me.faxLabel.Location = New System.Drawing.Point(380, 62)
        Me.faxLabel.Name = "faxLabel"
        Me.faxLabel.Size = New System.Drawing.Size(100, 20)
        Me.faxLabel.TabIndex = 0
        Me.faxLabel.Text = "Fax"
        Me.faxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'faxBox
        '
        Me.faxBox.Location = New System.Drawing.Point(484, 62)
        Me.faxBox.MaxLength = 14
        Me.faxBox.Name = "faxBox"
        Me.faxBox.Size = New System.Drawing.Size(130, 20)
        Me.faxBox.TabIndex = 12
        '
        'mobLabel
        '
        Me.mobLabel.Location = New System.Drawing.Point(380, 88)
        Me.mobLabel.Name = "mobLabel"
        Me.mobLabel.Size = New System.Drawing.Size(100, 20)
        Me.mobLabel.TabIndex = 0
        Me.mobLabel.Text = "Mobile"
        Me.mobLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mobBox
        '
        Me.mobBox.Location = New System.Drawing.Point(484, 88)
        Me.mobBox.MaxLength = 14
        Me.mobBox.Name = "mobBox"
        Me.mobBox.Size = New System.Drawing.Size(130, 20)
        Me.mobBox.TabIndex = 13
        '
        'emailLabel
        '
        Me.emailLabel.Location = New System.Drawing.Point(380, 114)
        Me.emailLabel.Name = "emailLabel"
        Me.emailLabel.Size = New System.Drawing.Size(100, 20)
        Me.emailLabel.TabIndex = 0
        Me.emailLabel.Text = "Email"
        Me.emailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'emailBox
        '
        Me.emailBox.Location = New System.Drawing.Point(484, 114)
        Me.emailBox.MaxLength = 40
        Me.emailBox.Name = "emailBox"
        Me.emailBox.Size = New System.Drawing.Size(200, 20)
        Me.emailBox.TabIndex = 14
        '
        'codeLabel
        '
        Me.codeLabel.Location = New System.Drawing.Point(380, 140)
        Me.codeLabel.Name = "codeLabel"
        Me.codeLabel.Size = New System.Drawing.Size(100, 20)
        Me.codeLabel.TabIndex = 0
        Me.codeLabel.Text = "Code"
        Me.codeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'codeBox
        '
        Me.codeBox.Location = New System.Drawing.Point(484, 140)
        Me.codeBox.MaxLength = 15
        Me.codeBox.Name = "codeBox"
        Me.codeBox.Size = New System.Drawing.Size(130, 20)
        Me.codeBox.TabIndex = 15
        '
        'spareLabel
        '
        Me.spareLabel.Location = New System.Drawing.Point(380, 166)
        Me.spareLabel.Name = "spareLabel"
        Me.spareLabel.Size = New System.Drawing.Size(100, 20)
        Me.spareLabel.TabIndex = 0
        Me.spareLabel.Text = "Spare"
        Me.spareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'spareBox
        '
        Me.spareBox.Location = New System.Drawing.Point(484, 166)
        Me.spareBox.MaxLength = 15
        Me.spareBox.Name = "spareBox"
        Me.spareBox.Size = New System.Drawing.Size(130, 20)
        Me.spareBox.TabIndex = 16
        '
        'taxnumLabel
        '
        Me.taxnumLabel.Location = New System.Drawing.Point(380, 192)
        Me.taxnumLabel.Name = "taxnumLabel"
        Me.taxnumLabel.Size = New System.Drawing.Size(100, 20)
        Me.taxnumLabel.TabIndex = 0
        Me.taxnumLabel.Text = "Tax number (ABN)"
        Me.taxnumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'taxnumBox
        '
        Me.taxnumBox.Location = New System.Drawing.Point(484, 192)
        Me.taxnumBox.MaxLength = 14
        Me.taxnumBox.Name = "taxnumBox"
        Me.taxnumBox.Size = New System.Drawing.Size(130, 20)
        Me.taxnumBox.TabIndex = 17
        '
        'rateLabel
        '
        Me.rateLabel.Location = New System.Drawing.Point(380, 218)
        Me.rateLabel.Name = "rateLabel"
        Me.rateLabel.Size = New System.Drawing.Size(100, 20)
        Me.rateLabel.TabIndex = 0
        Me.rateLabel.Text = "Price rate"
        Me.rateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rateCombo
        '
        Me.rateCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.rateCombo.Items.AddRange(New Object() {"R  Retail", "W  Wholesale", "B  Bulk", "T  Trade"})
        Me.rateCombo.Location = New System.Drawing.Point(484, 218)
        Me.rateCombo.Name = "rateCombo"
        Me.rateCombo.Size = New System.Drawing.Size(130, 21)
        Me.rateCombo.TabIndex = 18
        '
        'termLabel
        '
        Me.termLabel.Location = New System.Drawing.Point(380, 244)
        Me.termLabel.Name = "termLabel"
        Me.termLabel.Size = New System.Drawing.Size(100, 20)
        Me.termLabel.TabIndex = 0
        Me.termLabel.Text = "Terms"
        Me.termLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'termBox
        '
        Me.termBox.Location = New System.Drawing.Point(484, 244)
        Me.termBox.MaxLength = 3
        Me.termBox.Name = "termBox"
        Me.termBox.Size = New System.Drawing.Size(40, 20)
        Me.termBox.TabIndex = 19
        '
        'mdCombo
        '
        Me.mdCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mdCombo.Items.AddRange(New Object() {"D  days from invoice", "M  days from month end"})
        Me.mdCombo.Location = New System.Drawing.Point(530, 244)
        Me.mdCombo.Name = "mdCombo"
        Me.mdCombo.Size = New System.Drawing.Size(150, 21)
        Me.mdCombo.TabIndex = 20
        '
        'pointsCk
        '
        Me.pointsCk.Location = New System.Drawing.Point(484, 270)
        Me.pointsCk.Name = "pointsCk"
        Me.pointsCk.Size = New System.Drawing.Size(160, 22)
        Me.pointsCk.TabIndex = 21
        Me.pointsCk.Text = "Earns points"
        Me.pointsCk.UseVisualStyleBackColor = True
        '
        'pointsLabel
        '
        Me.pointsLabel.Location = New System.Drawing.Point(380, 296)
        Me.pointsLabel.Name = "pointsLabel"
        Me.pointsLabel.Size = New System.Drawing.Size(100, 20)
        Me.pointsLabel.TabIndex = 0
        Me.pointsLabel.Text = "Points balance"
        Me.pointsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pointsBox
        '
        Me.pointsBox.Location = New System.Drawing.Point(484, 296)
        Me.pointsBox.MaxLength = 10
        Me.pointsBox.Name = "pointsBox"
        Me.pointsBox.Size = New System.Drawing.Size(90, 20)
        Me.pointsBox.TabIndex = 22
        '
        'memoLabel
        '
        Me.memoLabel.Location = New System.Drawing.Point(12, 326)
        Me.memoLabel.Name = "memoLabel"
        Me.memoLabel.Size = New System.Drawing.Size(300, 20)
        Me.memoLabel.TabIndex = 0
        Me.memoLabel.Text = "Memo (* first shows it on the till)"
        Me.memoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'memoBox
        '
        Me.memoBox.Location = New System.Drawing.Point(12, 346)
        Me.memoBox.MaxLength = 256
        Me.memoBox.Name = "memoBox"
        Me.memoBox.Size = New System.Drawing.Size(684, 44)
        Me.memoBox.TabIndex = 23
        Me.memoBox.Multiline = True
        Me.memoBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'notesLabel
        '
        Me.notesLabel.Location = New System.Drawing.Point(12, 396)
        Me.notesLabel.Name = "notesLabel"
        Me.notesLabel.Size = New System.Drawing.Size(100, 20)
        Me.notesLabel.TabIndex = 0
        Me.notesLabel.Text = "Notes"
        Me.notesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'notesBox
        '
        Me.notesBox.Location = New System.Drawing.Point(12, 416)
        Me.notesBox.MaxLength = 2000
        Me.notesBox.Name = "notesBox"
        Me.notesBox.Size = New System.Drawing.Size(684, 110)
        Me.notesBox.TabIndex = 24
        Me.notesBox.AcceptsReturn = True
        Me.notesBox.Multiline = True
        Me.notesBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'dueLabel
        '
        Me.dueLabel.Location = New System.Drawing.Point(12, 540)
        Me.dueLabel.Name = "dueLabel"
        Me.dueLabel.Size = New System.Drawing.Size(200, 20)
        Me.dueLabel.TabIndex = 0
        Me.dueLabel.Text = "Amount due 0.00"
        Me.dueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'overDueLabel
        '
        Me.overDueLabel.Location = New System.Drawing.Point(220, 540)
        Me.overDueLabel.Name = "overDueLabel"
        Me.overDueLabel.Size = New System.Drawing.Size(200, 20)
        Me.overDueLabel.TabIndex = 0
        Me.overDueLabel.Text = "Overdue 0.00"
        Me.overDueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'okBut
        '
        Me.okBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okBut.Location = New System.Drawing.Point(520, 536)
        Me.okBut.Name = "okBut"
        Me.okBut.Size = New System.Drawing.Size(84, 30)
        Me.okBut.TabIndex = 25
        Me.okBut.Text = "OK"
        Me.okBut.UseVisualStyleBackColor = True
        '
        'canBut
        '
        Me.canBut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.canBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.canBut.Location = New System.Drawing.Point(612, 536)
        Me.canBut.Name = "canBut"
        Me.canBut.Size = New System.Drawing.Size(84, 30)
        Me.canBut.TabIndex = 26
        Me.canBut.Text = "Cancel"
        Me.canBut.UseVisualStyleBackColor = True
        '
        'custInputForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CancelButton = Me.canBut
        Me.ClientSize = New System.Drawing.Size(708, 578)
        Me.Controls.Add(Me.numLabel)
        Me.Controls.Add(Me.nameLabel)
        Me.Controls.Add(Me.nameBox)
        Me.Controls.Add(Me.firstLabel)
        Me.Controls.Add(Me.firstBox)
        Me.Controls.Add(Me.contactLabel)
        Me.Controls.Add(Me.contactBox)
        Me.Controls.Add(Me.addLabel)
        Me.Controls.Add(Me.addBox)
        Me.Controls.Add(Me.cityLabel)
        Me.Controls.Add(Me.cityBox)
        Me.Controls.Add(Me.postLabel)
        Me.Controls.Add(Me.postBox)
        Me.Controls.Add(Me.add2Ck)
        Me.Controls.Add(Me.DaddLabel)
        Me.Controls.Add(Me.DaddBox)
        Me.Controls.Add(Me.DcityLabel)
        Me.Controls.Add(Me.DcityBox)
        Me.Controls.Add(Me.DpostLabel)
        Me.Controls.Add(Me.DpostBox)
        Me.Controls.Add(Me.phLabel)
        Me.Controls.Add(Me.phBox)
        Me.Controls.Add(Me.faxLabel)
        Me.Controls.Add(Me.faxBox)
        Me.Controls.Add(Me.mobLabel)
        Me.Controls.Add(Me.mobBox)
        Me.Controls.Add(Me.emailLabel)
        Me.Controls.Add(Me.emailBox)
        Me.Controls.Add(Me.codeLabel)
        Me.Controls.Add(Me.codeBox)
        Me.Controls.Add(Me.spareLabel)
        Me.Controls.Add(Me.spareBox)
        Me.Controls.Add(Me.taxnumLabel)
        Me.Controls.Add(Me.taxnumBox)
        Me.Controls.Add(Me.rateLabel)
        Me.Controls.Add(Me.rateCombo)
        Me.Controls.Add(Me.termLabel)
        Me.Controls.Add(Me.termBox)
        Me.Controls.Add(Me.mdCombo)
        Me.Controls.Add(Me.pointsCk)
        Me.Controls.Add(Me.pointsLabel)
        Me.Controls.Add(Me.pointsBox)
        Me.Controls.Add(Me.memoLabel)
        Me.Controls.Add(Me.memoBox)
        Me.Controls.Add(Me.notesLabel)
        Me.Controls.Add(Me.notesBox)
        Me.Controls.Add(Me.dueLabel)
        Me.Controls.Add(Me.overDueLabel)
        Me.Controls.Add(Me.okBut)
        Me.Controls.Add(Me.canBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "custInputForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numLabel As System.Windows.Forms.Label
    Friend WithEvents nameLabel As System.Windows.Forms.Label
    Friend WithEvents nameBox As System.Windows.Forms.TextBox
    Friend WithEvents firstLabel As System.Windows.Forms.Label
    Friend WithEvents firstBox As System.Windows.Forms.TextBox
    Friend WithEvents contactLabel As System.Windows.Forms.Label
    Friend WithEvents contactBox As System.Windows.Forms.TextBox
    Friend WithEvents addLabel As System.Windows.Forms.Label
    Friend WithEvents addBox As System.Windows.Forms.TextBox
    Friend WithEvents cityLabel As System.Windows.Forms.Label
    Friend WithEvents cityBox As System.Windows.Forms.TextBox
    Friend WithEvents postLabel As System.Windows.Forms.Label
    Friend WithEvents postBox As System.Windows.Forms.TextBox
    Friend WithEvents add2Ck As System.Windows.Forms.CheckBox
    Friend WithEvents DaddLabel As System.Windows.Forms.Label
    Friend WithEvents DaddBox As System.Windows.Forms.TextBox
    Friend WithEvents DcityLabel As System.Windows.Forms.Label
    Friend WithEvents DcityBox As System.Windows.Forms.TextBox
    Friend WithEvents DpostLabel As System.Windows.Forms.Label
    Friend WithEvents DpostBox As System.Windows.Forms.TextBox
    Friend WithEvents phLabel As System.Windows.Forms.Label
    Friend WithEvents phBox As System.Windows.Forms.TextBox
    Friend WithEvents faxLabel As System.Windows.Forms.Label
    Friend WithEvents faxBox As System.Windows.Forms.TextBox
    Friend WithEvents mobLabel As System.Windows.Forms.Label
    Friend WithEvents mobBox As System.Windows.Forms.TextBox
    Friend WithEvents emailLabel As System.Windows.Forms.Label
    Friend WithEvents emailBox As System.Windows.Forms.TextBox
    Friend WithEvents codeLabel As System.Windows.Forms.Label
    Friend WithEvents codeBox As System.Windows.Forms.TextBox
    Friend WithEvents spareLabel As System.Windows.Forms.Label
    Friend WithEvents spareBox As System.Windows.Forms.TextBox
    Friend WithEvents taxnumLabel As System.Windows.Forms.Label
    Friend WithEvents taxnumBox As System.Windows.Forms.TextBox
    Friend WithEvents rateLabel As System.Windows.Forms.Label
    Friend WithEvents rateCombo As System.Windows.Forms.ComboBox
    Friend WithEvents termLabel As System.Windows.Forms.Label
    Friend WithEvents termBox As System.Windows.Forms.TextBox
    Friend WithEvents mdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents pointsCk As System.Windows.Forms.CheckBox
    Friend WithEvents pointsLabel As System.Windows.Forms.Label
    Friend WithEvents pointsBox As System.Windows.Forms.TextBox
    Friend WithEvents memoLabel As System.Windows.Forms.Label
    Friend WithEvents memoBox As System.Windows.Forms.TextBox
    Friend WithEvents notesLabel As System.Windows.Forms.Label
    Friend WithEvents notesBox As System.Windows.Forms.TextBox
    Friend WithEvents dueLabel As System.Windows.Forms.Label
    Friend WithEvents overDueLabel As System.Windows.Forms.Label
    Friend WithEvents okBut As System.Windows.Forms.Button
    Friend WithEvents canBut As System.Windows.Forms.Button
End Class
