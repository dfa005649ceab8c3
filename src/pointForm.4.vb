Imports System.Drawing.Printing
Imports C1.Win.C1Spell
Imports System.Data.Odbc
Imports VB = Microsoft.VisualBasic
Imports RareFind.DigitalDocumentCreation
Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
