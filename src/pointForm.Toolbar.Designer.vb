Partial Class pointForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents RightKey As System.Windows.Forms.Label
    Friend WithEvents hotkeyshow As System.Windows.Forms.Label
    Friend WithEvents ClearKey As System.Windows.Forms.Label
    Friend WithEvents StaffupBut As System.Windows.Forms.Button
    Friend WithEvents staffDnBut As System.Windows.Forms.Button
    Friend WithEvents TillNumlabel As System.Windows.Forms.Label
    Friend WithEvents staffOKBut As System.Windows.Forms.Button
    Friend WithEvents FindRetCk As System.Windows.Forms.CheckBox
    Friend WithEvents editokBut As System.Windows.Forms.Button
    Friend WithEvents custWarnLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ppaylabel As System.Windows.Forms.Label
    Friend WithEvents AskcustCk As System.Windows.Forms.CheckBox
    Friend WithEvents ShowCustListCk As System.Windows.Forms.CheckBox
    Friend WithEvents TimerPole As System.Windows.Forms.Timer
    Friend WithEvents toolsPanel As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents AbortBut As System.Windows.Forms.Button
    Friend WithEvents onholdbut As System.Windows.Forms.Button
    Friend WithEvents nameBotPan As System.Windows.Forms.Label
    Friend WithEvents payEftBut As System.Windows.Forms.Button
    Friend WithEvents PayCashBut As System.Windows.Forms.Button
    Friend WithEvents menuBut As System.Windows.Forms.Button
    Friend WithEvents abkbut As System.Windows.Forms.Button
    Friend WithEvents ordbut As System.Windows.Forms.Button
    Friend WithEvents pricebut As System.Windows.Forms.Button
    Friend WithEvents invbut As System.Windows.Forms.Button

End Class
