<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class listForm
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
        Me.recList = New System.Windows.Forms.ListView()
        Me.numHeader = New System.Windows.Forms.ColumnHeader()
        Me.dateHeader = New System.Windows.Forms.ColumnHeader()
        Me.nameHeader = New System.Windows.Forms.ColumnHeader()
        Me.totalHeader = New System.Windows.Forms.ColumnHeader()
        Me.statHeader = New System.Windows.Forms.ColumnHeader()
        Me.chooseBut = New System.Windows.Forms.Button()
        Me.exitBut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'titleLabel
        '
        Me.titleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.titleLabel.Location = New System.Drawing.Point(12, 9)
        Me.titleLabel.Name = "titleLabel"
        Me.titleLabel.Size = New System.Drawing.Size(600, 20)
        Me.titleLabel.TabIndex = 0
        Me.titleLabel.Text = "Invoices"
        '
        'recList
        '
        Me.recList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.recList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.numHeader, Me.dateHeader, Me.nameHeader, Me.totalHeader, Me.statHeader})
        Me.recList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recList.FullRowSelect = True
        Me.recList.GridLines = True
        Me.recList.HideSelection = False
        Me.recList.Location = New System.Drawing.Point(12, 34)
        Me.recList.MultiSelect = False
        Me.recList.Name = "recList"
        Me.recList.Size = New System.Drawing.Size(600, 360)
        Me.recList.TabIndex = 0
        Me.recList.UseCompatibleStateImageBehavior = False
        Me.recList.View = System.Windows.Forms.View.Details
        '
        'numHeader
        '
        Me.numHeader.Text = "Number"
        Me.numHeader.Width = 80
        '
        'dateHeader
        '
        Me.dateHeader.Text = "Date"
        Me.dateHeader.Width = 90
        '
        'nameHeader
        '
        Me.nameHeader.Text = "Customer"
        Me.nameHeader.Width = 230
        '
        'totalHeader
        '
        Me.totalHeader.Text = "Total"
        Me.totalHeader.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totalHeader.Width = 90
        '
        'statHeader
        '
        Me.statHeader.Text = "Status"
        Me.statHeader.Width = 80
        '
        'chooseBut
        '
        Me.chooseBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chooseBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chooseBut.Location = New System.Drawing.Point(436, 404)
        Me.chooseBut.Name = "chooseBut"
        Me.chooseBut.Size = New System.Drawing.Size(84, 30)
        Me.chooseBut.TabIndex = 1
        Me.chooseBut.Text = "Recall"
        Me.chooseBut.UseVisualStyleBackColor = True
        '
        'exitBut
        '
        Me.exitBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.exitBut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.exitBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitBut.Location = New System.Drawing.Point(528, 404)
        Me.exitBut.Name = "exitBut"
        Me.exitBut.Size = New System.Drawing.Size(84, 30)
        Me.exitBut.TabIndex = 2
        Me.exitBut.Text = "Exit"
        Me.exitBut.UseVisualStyleBackColor = True
        '
        'listForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CancelButton = Me.exitBut
        Me.ClientSize = New System.Drawing.Size(624, 446)
        Me.Controls.Add(Me.titleLabel)
        Me.Controls.Add(Me.recList)
        Me.Controls.Add(Me.chooseBut)
        Me.Controls.Add(Me.exitBut)
        Me.MinimizeBox = False
        Me.Name = "listForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "List"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents titleLabel As System.Windows.Forms.Label
    Friend WithEvents recList As System.Windows.Forms.ListView
    Friend WithEvents numHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents dateHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents nameHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents totalHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents statHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents chooseBut As System.Windows.Forms.Button
    Friend WithEvents exitBut As System.Windows.Forms.Button
End Class
