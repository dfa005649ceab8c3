Partial Class pointForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents itemPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents topbutpanel As System.Windows.Forms.Panel
    Friend WithEvents helpBut As System.Windows.Forms.Button
    Friend WithEvents tmaxbut As System.Windows.Forms.Button
    Friend WithEvents texitbut As System.Windows.Forms.Button
    Friend WithEvents Tminbut As System.Windows.Forms.Button
    Friend WithEvents staffBut As System.Windows.Forms.Button
    Friend WithEvents custBut As System.Windows.Forms.Button
    Friend WithEvents scanBut As System.Windows.Forms.Button
    Friend WithEvents setupBut As System.Windows.Forms.Button
    Friend WithEvents stockfilebut As System.Windows.Forms.Button
    Friend WithEvents filebox As System.Windows.Forms.Label
    Friend WithEvents HotKeyPanel As System.Windows.Forms.Panel
    Friend WithEvents b40 As System.Windows.Forms.Button
    Friend WithEvents b39 As System.Windows.Forms.Button
    Friend WithEvents b38 As System.Windows.Forms.Button
    Friend WithEvents b37 As System.Windows.Forms.Button
    Friend WithEvents b36 As System.Windows.Forms.Button
    Friend WithEvents b35 As System.Windows.Forms.Button
    Friend WithEvents b34 As System.Windows.Forms.Button
    Friend WithEvents b32 As System.Windows.Forms.Button
    Friend WithEvents b31 As System.Windows.Forms.Button
    Friend WithEvents b30 As System.Windows.Forms.Button
    Friend WithEvents b29 As System.Windows.Forms.Button
    Friend WithEvents b28 As System.Windows.Forms.Button
    Friend WithEvents b27 As System.Windows.Forms.Button
    Friend WithEvents b26 As System.Windows.Forms.Button
    Friend WithEvents b24 As System.Windows.Forms.Button
    Friend WithEvents b23 As System.Windows.Forms.Button
    Friend WithEvents b22 As System.Windows.Forms.Button
    Friend WithEvents b21 As System.Windows.Forms.Button
    Friend WithEvents b20 As System.Windows.Forms.Button
    Friend WithEvents b19 As System.Windows.Forms.Button
    Friend WithEvents b18 As System.Windows.Forms.Button
    Friend WithEvents b16 As System.Windows.Forms.Button
    Friend WithEvents b15 As System.Windows.Forms.Button
    Friend WithEvents b14 As System.Windows.Forms.Button
    Friend WithEvents b13 As System.Windows.Forms.Button
End Class
