<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call, not during finalization,
        ' and components can be Nothing, so both checks guard the container's disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own cleanup happens whether or not the
        ' container was disposed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new object to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Nkey7 As System.Windows.Forms.Label
    Friend WithEvents backkey As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Nkey0 As System.Windows.Forms.Label
    Friend WithEvents butPanel As System.Windows.Forms.Panel
    Friend WithEvents hiddenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeyBdBut As System.Windows.Forms.Button
    Friend WithEvents Timerscroll As System.Windows.Forms.Timer

    ''' <summary>
    ''' Class-level Dim makes these fields Private; the String starts as Nothing and each Integer
    ''' starts at 0.
    ''' </summary>
    Dim pkey As String
    Dim lastselected As Integer
    Dim rf As Integer
    Dim repeat As Integer
    Dim starttag As Integer
    Dim pag As Integer
End Class
