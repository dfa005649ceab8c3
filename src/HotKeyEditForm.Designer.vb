<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotKeyEditForm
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
        Me.keyLabel = New System.Windows.Forms.Label()
        Me.captionLabel = New System.Windows.Forms.Label()
        Me.captionBox = New System.Windows.Forms.TextBox()
        Me.colorLabel = New System.Windows.Forms.Label()
        Me.colorCombo = New System.Windows.Forms.ComboBox()
        Me.colorPanel = New System.Windows.Forms.Panel()
        Me.modeGroup = New System.Windows.Forms.GroupBox()
        Me.scanRb = New System.Windows.Forms.RadioButton()
        Me.findRb = New System.Windows.Forms.RadioButton()
        Me.refineRb = New System.Windows.Forms.RadioButton()
        Me.findDataLabel = New System.Windows.Forms.Label()
        Me.findDataBox = New System.Windows.Forms.TextBox()
        Me.exstendCk = New System.Windows.Forms.CheckBox()
        Me.precodeCk = New System.Windows.Forms.CheckBox()
        Me.askGroup = New System.Windows.Forms.GroupBox()
        Me.askQutCk = New System.Windows.Forms.CheckBox()
        Me.askPriceCk = New System.Windows.Forms.CheckBox()
        Me.askDisCk = New System.Windows.Forms.CheckBox()
        Me.findGroup = New System.Windows.Forms.GroupBox()
        Me.partnumCk = New System.Windows.Forms.CheckBox()
        Me.descripCk = New System.Windows.Forms.CheckBox()
        Me.catalogCk = New System.Windows.Forms.CheckBox()
        Me.groupCk = New System.Windows.Forms.CheckBox()
        Me.noteCk = New System.Windows.Forms.CheckBox()
        Me.okBut = New System.Windows.Forms.Button()
        Me.canBut = New System.Windows.Forms.Button()
        Me.modeGroup.SuspendLayout()
        Me.askGroup.SuspendLayout()
        Me.findGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'keyLabel
        '
        Me.keyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.keyLabel.Location = New System.Drawing.Point(12, 9)
        Me.keyLabel.Name = "keyLabel"
        Me.keyLabel.Size = New System.Drawing.Size(400, 20)
        Me.keyLabel.TabIndex = 0
        Me.keyLabel.Text = "Hot Key"
        '
        'captionLabel
        '
        Me.captionLabel.Location = New System.Drawing.Point(12, 40)
        Me.captionLabel.Name = "captionLabel"
        Me.captionLabel.Size = New System.Drawing.Size(90, 20)
        Me.captionLabel.TabIndex = 1
        Me.captionLabel.Text = "Caption"
        Me.captionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'captionBox
        '
        Me.captionBox.Location = New System.Drawing.Point(108, 40)
        Me.captionBox.MaxLength = 20
        Me.captionBox.Name = "captionBox"
        Me.captionBox.Size = New System.Drawing.Size(180, 20)
        Me.captionBox.TabIndex = 0
        '
        'colorLabel
        '
        Me.colorLabel.Location = New System.Drawing.Point(12, 68)
        Me.colorLabel.Name = "colorLabel"
        Me.colorLabel.Size = New System.Drawing.Size(90, 20)
        Me.colorLabel.TabIndex = 2
        Me.colorLabel.Text = "Colour"
        Me.colorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'colorCombo
        '
        Me.colorCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.colorCombo.Location = New System.Drawing.Point(108, 68)
        Me.colorCombo.Name = "colorCombo"
        Me.colorCombo.Size = New System.Drawing.Size(150, 21)
        Me.colorCombo.TabIndex = 1
        '
        'colorPanel
        '
        Me.colorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.colorPanel.Location = New System.Drawing.Point(264, 68)
        Me.colorPanel.Name = "colorPanel"
        Me.colorPanel.Size = New System.Drawing.Size(24, 21)
        Me.colorPanel.TabIndex = 3
        '
        'modeGroup
        '
        Me.modeGroup.Controls.Add(Me.scanRb)
        Me.modeGroup.Controls.Add(Me.findRb)
        Me.modeGroup.Controls.Add(Me.refineRb)
        Me.modeGroup.Location = New System.Drawing.Point(12, 98)
        Me.modeGroup.Name = "modeGroup"
        Me.modeGroup.Size = New System.Drawing.Size(276, 46)
        Me.modeGroup.TabIndex = 2
        Me.modeGroup.TabStop = False
        Me.modeGroup.Text = "The key will"
        '
        'scanRb
        '
        Me.scanRb.Location = New System.Drawing.Point(10, 18)
        Me.scanRb.Name = "scanRb"
        Me.scanRb.Size = New System.Drawing.Size(80, 22)
        Me.scanRb.TabIndex = 0
        Me.scanRb.Text = "Scan"
        Me.scanRb.UseVisualStyleBackColor = True
        '
        'findRb
        '
        Me.findRb.Location = New System.Drawing.Point(96, 18)
        Me.findRb.Name = "findRb"
        Me.findRb.Size = New System.Drawing.Size(80, 22)
        Me.findRb.TabIndex = 1
        Me.findRb.Text = "Find"
        Me.findRb.UseVisualStyleBackColor = True
        '
        'refineRb
        '
        Me.refineRb.Location = New System.Drawing.Point(182, 18)
        Me.refineRb.Name = "refineRb"
        Me.refineRb.Size = New System.Drawing.Size(80, 22)
        Me.refineRb.TabIndex = 2
        Me.refineRb.Text = "Refine"
        Me.refineRb.UseVisualStyleBackColor = True
        '
        'findDataLabel
        '
        Me.findDataLabel.Location = New System.Drawing.Point(12, 154)
        Me.findDataLabel.Name = "findDataLabel"
        Me.findDataLabel.Size = New System.Drawing.Size(90, 20)
        Me.findDataLabel.TabIndex = 4
        Me.findDataLabel.Text = "Scan / find text"
        Me.findDataLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'findDataBox
        '
        Me.findDataBox.Location = New System.Drawing.Point(108, 154)
        Me.findDataBox.MaxLength = 20
        Me.findDataBox.Name = "findDataBox"
        Me.findDataBox.Size = New System.Drawing.Size(180, 20)
        Me.findDataBox.TabIndex = 3
        '
        'exstendCk
        '
        Me.exstendCk.Location = New System.Drawing.Point(20, 182)
        Me.exstendCk.Name = "exstendCk"
        Me.exstendCk.Size = New System.Drawing.Size(268, 22)
        Me.exstendCk.TabIndex = 4
        Me.exstendCk.Text = "Add the text to what is in the scan box"
        Me.exstendCk.UseVisualStyleBackColor = True
        '
        'precodeCk
        '
        Me.precodeCk.Location = New System.Drawing.Point(20, 206)
        Me.precodeCk.Name = "precodeCk"
        Me.precodeCk.Size = New System.Drawing.Size(268, 22)
        Me.precodeCk.TabIndex = 5
        Me.precodeCk.Text = "Wait for more keys (don't scan at once)"
        Me.precodeCk.UseVisualStyleBackColor = True
        '
        'askGroup
        '
        Me.askGroup.Controls.Add(Me.askQutCk)
        Me.askGroup.Controls.Add(Me.askPriceCk)
        Me.askGroup.Controls.Add(Me.askDisCk)
        Me.askGroup.Location = New System.Drawing.Point(300, 40)
        Me.askGroup.Name = "askGroup"
        Me.askGroup.Size = New System.Drawing.Size(150, 90)
        Me.askGroup.TabIndex = 6
        Me.askGroup.TabStop = False
        Me.askGroup.Text = "Ask for"
        '
        'askQutCk
        '
        Me.askQutCk.Location = New System.Drawing.Point(10, 18)
        Me.askQutCk.Name = "askQutCk"
        Me.askQutCk.Size = New System.Drawing.Size(130, 22)
        Me.askQutCk.TabIndex = 0
        Me.askQutCk.Text = "Quantity"
        Me.askQutCk.UseVisualStyleBackColor = True
        '
        'askPriceCk
        '
        Me.askPriceCk.Location = New System.Drawing.Point(10, 40)
        Me.askPriceCk.Name = "askPriceCk"
        Me.askPriceCk.Size = New System.Drawing.Size(130, 22)
        Me.askPriceCk.TabIndex = 1
        Me.askPriceCk.Text = "Price"
        Me.askPriceCk.UseVisualStyleBackColor = True
        '
        'askDisCk
        '
        Me.askDisCk.Location = New System.Drawing.Point(10, 62)
        Me.askDisCk.Name = "askDisCk"
        Me.askDisCk.Size = New System.Drawing.Size(130, 22)
        Me.askDisCk.TabIndex = 2
        Me.askDisCk.Text = "Discount"
        Me.askDisCk.UseVisualStyleBackColor = True
        '
        'findGroup
        '
        Me.findGroup.Controls.Add(Me.partnumCk)
        Me.findGroup.Controls.Add(Me.descripCk)
        Me.findGroup.Controls.Add(Me.catalogCk)
        Me.findGroup.Controls.Add(Me.groupCk)
        Me.findGroup.Controls.Add(Me.noteCk)
        Me.findGroup.Location = New System.Drawing.Point(300, 134)
        Me.findGroup.Name = "findGroup"
        Me.findGroup.Size = New System.Drawing.Size(150, 134)
        Me.findGroup.TabIndex = 7
        Me.findGroup.TabStop = False
        Me.findGroup.Text = "Find in"
        '
        'partnumCk
        '
        Me.partnumCk.Location = New System.Drawing.Point(10, 18)
        Me.partnumCk.Name = "partnumCk"
        Me.partnumCk.Size = New System.Drawing.Size(130, 22)
        Me.partnumCk.TabIndex = 0
        Me.partnumCk.Text = "Part number"
        Me.partnumCk.UseVisualStyleBackColor = True
        '
        'descripCk
        '
        Me.descripCk.Location = New System.Drawing.Point(10, 40)
        Me.descripCk.Name = "descripCk"
        Me.descripCk.Size = New System.Drawing.Size(130, 22)
        Me.descripCk.TabIndex = 1
        Me.descripCk.Text = "Description"
        Me.descripCk.UseVisualStyleBackColor = True
        '
        'catalogCk
        '
        Me.catalogCk.Location = New System.Drawing.Point(10, 62)
        Me.catalogCk.Name = "catalogCk"
        Me.catalogCk.Size = New System.Drawing.Size(130, 22)
        Me.catalogCk.TabIndex = 2
        Me.catalogCk.Text = "Catalogue"
        Me.catalogCk.UseVisualStyleBackColor = True
        '
        'groupCk
        '
        Me.groupCk.Location = New System.Drawing.Point(10, 84)
        Me.groupCk.Name = "groupCk"
        Me.groupCk.Size = New System.Drawing.Size(130, 22)
        Me.groupCk.TabIndex = 3
        Me.groupCk.Text = "Group"
        Me.groupCk.UseVisualStyleBackColor = True
        '
        'noteCk
        '
        Me.noteCk.Location = New System.Drawing.Point(10, 106)
        Me.noteCk.Name = "noteCk"
        Me.noteCk.Size = New System.Drawing.Size(130, 22)
        Me.noteCk.TabIndex = 4
        Me.noteCk.Text = "Note"
        Me.noteCk.UseVisualStyleBackColor = True
        '
        'okBut
        '
        Me.okBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okBut.Location = New System.Drawing.Point(274, 280)
        Me.okBut.Name = "okBut"
        Me.okBut.Size = New System.Drawing.Size(84, 30)
        Me.okBut.TabIndex = 8
        Me.okBut.Text = "OK"
        Me.okBut.UseVisualStyleBackColor = True
        '
        'canBut
        '
        Me.canBut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.canBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.canBut.Location = New System.Drawing.Point(366, 280)
        Me.canBut.Name = "canBut"
        Me.canBut.Size = New System.Drawing.Size(84, 30)
        Me.canBut.TabIndex = 9
        Me.canBut.Text = "Cancel"
        Me.canBut.UseVisualStyleBackColor = True
        '
        'HotKeyEditForm
        '
        Me.AcceptButton = Me.okBut
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CancelButton = Me.canBut
        Me.ClientSize = New System.Drawing.Size(462, 322)
        Me.Controls.Add(Me.keyLabel)
        Me.Controls.Add(Me.captionLabel)
        Me.Controls.Add(Me.captionBox)
        Me.Controls.Add(Me.colorLabel)
        Me.Controls.Add(Me.colorCombo)
        Me.Controls.Add(Me.colorPanel)
        Me.Controls.Add(Me.modeGroup)
        Me.Controls.Add(Me.findDataLabel)
        Me.Controls.Add(Me.findDataBox)
        Me.Controls.Add(Me.exstendCk)
        Me.Controls.Add(Me.precodeCk)
        Me.Controls.Add(Me.askGroup)
        Me.Controls.Add(Me.findGroup)
        Me.Controls.Add(Me.okBut)
        Me.Controls.Add(Me.canBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HotKeyEditForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Program Hot Key"
        Me.modeGroup.ResumeLayout(False)
        Me.askGroup.ResumeLayout(False)
        Me.findGroup.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents keyLabel As System.Windows.Forms.Label
    Friend WithEvents captionLabel As System.Windows.Forms.Label
    Friend WithEvents captionBox As System.Windows.Forms.TextBox
    Friend WithEvents colorLabel As System.Windows.Forms.Label
    Friend WithEvents colorCombo As System.Windows.Forms.ComboBox
    Friend WithEvents colorPanel As System.Windows.Forms.Panel
    Friend WithEvents modeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents scanRb As System.Windows.Forms.RadioButton
    Friend WithEvents findRb As System.Windows.Forms.RadioButton
    Friend WithEvents refineRb As System.Windows.Forms.RadioButton
    Friend WithEvents findDataLabel As System.Windows.Forms.Label
    Friend WithEvents findDataBox As System.Windows.Forms.TextBox
    Friend WithEvents exstendCk As System.Windows.Forms.CheckBox
    Friend WithEvents precodeCk As System.Windows.Forms.CheckBox
    Friend WithEvents askGroup As System.Windows.Forms.GroupBox
    Friend WithEvents askQutCk As System.Windows.Forms.CheckBox
    Friend WithEvents askPriceCk As System.Windows.Forms.CheckBox
    Friend WithEvents askDisCk As System.Windows.Forms.CheckBox
    Friend WithEvents findGroup As System.Windows.Forms.GroupBox
    Friend WithEvents partnumCk As System.Windows.Forms.CheckBox
    Friend WithEvents descripCk As System.Windows.Forms.CheckBox
    Friend WithEvents catalogCk As System.Windows.Forms.CheckBox
    Friend WithEvents groupCk As System.Windows.Forms.CheckBox
    Friend WithEvents noteCk As System.Windows.Forms.CheckBox
    Friend WithEvents okBut As System.Windows.Forms.Button
    Friend WithEvents canBut As System.Windows.Forms.Button
End Class
