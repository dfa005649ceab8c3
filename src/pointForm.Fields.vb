Imports System.Drawing.Printing
Imports C1.Win.C1Spell
Imports RareFind.DigitalDocumentCreation
Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hotkey border colours are looked up here by each record's color0 value, which must be
    ''' between 0 and 9.
    ''' </summary>
    Public colorbut(9) As Color
    Dim tpaid(8) As Decimal
    Dim partbox(7) As TextBox, desbox(7) As TextBox, taxbox(7) As TextBox, sellbox(7) As TextBox, Qtybox(7) As TextBox
    ''' <summary>
    ''' The page buttons only use indexes 1 to 40, one for each button tag.
    ''' </summary>
    Dim hotbut(44) As Button
    Dim sort As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes sure the base form is disposed even if freeing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
