Imports calculate
Imports System.Drawing.Printing

Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

End Class
