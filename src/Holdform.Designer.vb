<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Holdform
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FileListBox1 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.okBut = New System.Windows.Forms.Button()
        Me.canBut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sales on hold"
        '
        'FileListBox1
        '
        Me.FileListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileListBox1.FormattingEnabled = True
        Me.FileListBox1.IntegralHeight = False
        Me.FileListBox1.Location = New System.Drawing.Point(12, 34)
        Me.FileListBox1.Name = "FileListBox1"
        Me.FileListBox1.Size = New System.Drawing.Size(300, 220)
        Me.FileListBox1.TabIndex = 0
        '
        'okBut
        '
        Me.okBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okBut.Location = New System.Drawing.Point(136, 264)
        Me.okBut.Name = "okBut"
        Me.okBut.Size = New System.Drawing.Size(84, 30)
        Me.okBut.TabIndex = 1
        Me.okBut.Text = "Take Back"
        Me.okBut.UseVisualStyleBackColor = True
        '
        'canBut
        '
        Me.canBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.canBut.Location = New System.Drawing.Point(228, 264)
        Me.canBut.Name = "canBut"
        Me.canBut.Size = New System.Drawing.Size(84, 30)
        Me.canBut.TabIndex = 2
        Me.canBut.Text = "Cancel"
        Me.canBut.UseVisualStyleBackColor = True
        '
        'Holdform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CancelButton = Me.canBut
        Me.ClientSize = New System.Drawing.Size(324, 306)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FileListBox1)
        Me.Controls.Add(Me.okBut)
        Me.Controls.Add(Me.canBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Holdform"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Held Sales"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileListBox1 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents okBut As System.Windows.Forms.Button
    Friend WithEvents canBut As System.Windows.Forms.Button
End Class
