<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class setupform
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
        Me.titleLabel = New System.Windows.Forms.Label()
        Me.qcashCk = New System.Windows.Forms.CheckBox()
        Me.cashoutCk = New System.Windows.Forms.CheckBox()
        Me.laybyCk = New System.Windows.Forms.CheckBox()
        Me.okBut = New System.Windows.Forms.Button()
        Me.canBut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'titleLabel
        '
        Me.titleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.titleLabel.Location = New System.Drawing.Point(12, 9)
        Me.titleLabel.Name = "titleLabel"
        Me.titleLabel.Size = New System.Drawing.Size(360, 24)
        Me.titleLabel.TabIndex = 0
        Me.titleLabel.Text = "Till Setup"
        '
        'qcashCk
        '
        Me.qcashCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qcashCk.Location = New System.Drawing.Point(24, 44)
        Me.qcashCk.Name = "qcashCk"
        Me.qcashCk.Size = New System.Drawing.Size(348, 24)
        Me.qcashCk.TabIndex = 1
        Me.qcashCk.Text = "No quick Cash and EFTPOS pay buttons"
        Me.qcashCk.UseVisualStyleBackColor = True
        '
        'cashoutCk
        '
        Me.cashoutCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cashoutCk.Location = New System.Drawing.Point(24, 74)
        Me.cashoutCk.Name = "cashoutCk"
        Me.cashoutCk.Size = New System.Drawing.Size(348, 24)
        Me.cashoutCk.TabIndex = 2
        Me.cashoutCk.Text = "Don't ask about cash-out when paying"
        Me.cashoutCk.UseVisualStyleBackColor = True
        '
        'laybyCk
        '
        Me.laybyCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.laybyCk.Location = New System.Drawing.Point(24, 104)
        Me.laybyCk.Name = "laybyCk"
        Me.laybyCk.Size = New System.Drawing.Size(348, 24)
        Me.laybyCk.TabIndex = 3
        Me.laybyCk.Text = "Hide the Lay-by button"
        Me.laybyCk.UseVisualStyleBackColor = True
        '
        'okBut
        '
        Me.okBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okBut.Location = New System.Drawing.Point(196, 144)
        Me.okBut.Name = "okBut"
        Me.okBut.Size = New System.Drawing.Size(84, 32)
        Me.okBut.TabIndex = 4
        Me.okBut.Text = "OK"
        Me.okBut.UseVisualStyleBackColor = True
        '
        'canBut
        '
        Me.canBut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.canBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.canBut.Location = New System.Drawing.Point(288, 144)
        Me.canBut.Name = "canBut"
        Me.canBut.Size = New System.Drawing.Size(84, 32)
        Me.canBut.TabIndex = 5
        Me.canBut.Text = "Cancel"
        Me.canBut.UseVisualStyleBackColor = True
        '
        'setupform
        '
        Me.AcceptButton = Me.okBut
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CancelButton = Me.canBut
        Me.ClientSize = New System.Drawing.Size(384, 188)
        Me.Controls.Add(Me.titleLabel)
        Me.Controls.Add(Me.qcashCk)
        Me.Controls.Add(Me.cashoutCk)
        Me.Controls.Add(Me.laybyCk)
        Me.Controls.Add(Me.okBut)
        Me.Controls.Add(Me.canBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "setupform"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents titleLabel As System.Windows.Forms.Label
    Friend WithEvents qcashCk As System.Windows.Forms.CheckBox
    Friend WithEvents cashoutCk As System.Windows.Forms.CheckBox
    Friend WithEvents laybyCk As System.Windows.Forms.CheckBox
    Friend WithEvents okBut As System.Windows.Forms.Button
    Friend WithEvents canBut As System.Windows.Forms.Button
End Class
