Partial Class pointForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents priceBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TaxBox7 As System.Windows.Forms.TextBox
    Friend WithEvents QtyBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents priceBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TaxBox6 As System.Windows.Forms.TextBox
    Friend WithEvents QtyBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents priceBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TaxBox5 As System.Windows.Forms.TextBox
    Friend WithEvents QtyBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents priceBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TaxBox4 As System.Windows.Forms.TextBox
    Friend WithEvents QtyBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents priceBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TaxBox3 As System.Windows.Forms.TextBox
    Friend WithEvents QtyBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents partBox7 As System.Windows.Forms.TextBox
    Friend WithEvents partBox6 As System.Windows.Forms.TextBox
    Friend WithEvents partBox5 As System.Windows.Forms.TextBox
    Friend WithEvents partBox4 As System.Windows.Forms.TextBox
    Friend WithEvents partBox3 As System.Windows.Forms.TextBox
    Friend WithEvents partBox2 As System.Windows.Forms.TextBox
    Friend WithEvents partBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
