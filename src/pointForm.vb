Imports System.io
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports RareFind.DigitalDocumentCreation
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This designer-generated container is the one the designer uses for non-control components
    ''' created on the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every control below is declared WithEvents, so methods in any part of this partial class can
    ''' handle its events through a Handles clause, and assigning a new instance to one of these
    ''' fields moves those handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents b12 As System.Windows.Forms.Button
    Friend WithEvents b11 As System.Windows.Forms.Button
    Friend WithEvents b10 As System.Windows.Forms.Button
    Friend WithEvents b8 As System.Windows.Forms.Button
    Friend WithEvents m4 As System.Windows.Forms.Button
    Friend WithEvents m3 As System.Windows.Forms.Button
    Friend WithEvents m2 As System.Windows.Forms.Button
    Friend WithEvents m1 As System.Windows.Forms.Button
    ''' <summary>
    ''' HotkeyExit, like every control field here, is Friend, so any code in the same assembly can
    ''' read or change it, not only this form.
    ''' </summary>
    Friend WithEvents HotkeyExit As System.Windows.Forms.Button
    Friend WithEvents b7 As System.Windows.Forms.Button
    Friend WithEvents b6 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents b33 As System.Windows.Forms.Button
    Friend WithEvents b25 As System.Windows.Forms.Button
    Friend WithEvents b17 As System.Windows.Forms.Button
    Friend WithEvents b9 As System.Windows.Forms.Button
    Friend WithEvents b1 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Panel owns the controls in its Controls collection, so hiding or moving botpanel at run
    ''' time hides or moves those child controls with it.
    ''' </summary>
    Friend WithEvents botpanel As System.Windows.Forms.Panel
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents helpbox As System.Windows.Forms.Label
    Friend WithEvents itemlistPanel As System.Windows.Forms.Panel
    Friend WithEvents editBut As System.Windows.Forms.Button
    ''' <summary>
    ''' Each of the seven invoice rows is a set of boxes sharing a digit, such as TextBox1,
    ''' priceBox1, TaxBox1, QtyBox1 and partBox1. Adding or removing a row means touching every set.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' priceBox1, TaxBox1 and QtyBox1 are plain TextBoxes whose Text is a String; numeric use needs
    ''' a conversion, and a blank or non-numeric Text makes conversions such as CInt or
    ''' Decimal.Parse throw.
    ''' </summary>
    Friend WithEvents priceBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TaxBox1 As System.Windows.Forms.TextBox
    Friend WithEvents QtyBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents priceBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TaxBox2 As System.Windows.Forms.TextBox
    Friend WithEvents QtyBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents partDesLabel As System.Windows.Forms.Label
    Friend WithEvents discountTotBut As System.Windows.Forms.Button
    Friend WithEvents adjTotBut As System.Windows.Forms.Button
    Friend WithEvents findBut As System.Windows.Forms.Button
    ''' <summary>
    ''' A CheckBox keeps its Checked state until code or the user changes it, so these boxes hold
    ''' their settings between events without any separate field.
    ''' </summary>
    Friend WithEvents AskDisCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskPriceCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskQutCk As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents stockpanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' PartsList is a ListView; the first column of each row shows the item Text and later columns
    ''' show SubItems, indexed in the order the headers sit in its Columns collection.
    ''' </summary>
    Friend WithEvents PartsList As System.Windows.Forms.ListView
    ''' <summary>
    ''' A ColumnHeader shows only once it is added to a ListView's Columns collection; its place
    ''' there, not the declaration order here, decides which SubItems index it heads.
    ''' </summary>
    Friend WithEvents recnum As System.Windows.Forms.ColumnHeader
    Friend WithEvents Part As System.Windows.Forms.ColumnHeader
    Friend WithEvents des As System.Windows.Forms.ColumnHeader
    Friend WithEvents catalogue As System.Windows.Forms.ColumnHeader
    Friend WithEvents Price As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents retailLabel As System.Windows.Forms.Label
    Friend WithEvents binLabel As System.Windows.Forms.Label
    Friend WithEvents GroupLabel As System.Windows.Forms.Label
    Friend WithEvents stocklabel As System.Windows.Forms.Label
    Friend WithEvents PointListLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents findbox As System.Windows.Forms.TextBox
    Friend WithEvents PartupBut As System.Windows.Forms.Button
    Friend WithEvents PartDnBut As System.Windows.Forms.Button
    Friend WithEvents selectBut As System.Windows.Forms.Button
    Friend WithEvents DCollateCk As System.Windows.Forms.CheckBox
    Friend WithEvents findCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PostBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread and only while Enabled is True, so Tick
    ''' handlers can touch these controls directly, but a slow handler stalls the whole form,
    ''' including repainting.
    ''' </summary>
    Friend WithEvents Timerscroll As System.Windows.Forms.Timer
    Friend WithEvents CustNameLabel As System.Windows.Forms.Label
    Friend WithEvents paywizBut As System.Windows.Forms.Button
    Friend WithEvents ArchiveBut As System.Windows.Forms.Button
    Friend WithEvents printlastBut As System.Windows.Forms.Button
    Friend WithEvents listInvBut As System.Windows.Forms.Button
    Friend WithEvents staffPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' When nothing is chosen in a ComboBox, SelectedIndex is -1 and SelectedItem is Nothing, so
    ''' code reading salesCombo has to allow for that case.
    ''' </summary>
    Friend WithEvents salesCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents UserChangeBut As System.Windows.Forms.Button
    Friend WithEvents saveUserBut As System.Windows.Forms.Button
    Friend WithEvents StaffLabel As System.Windows.Forms.Label
    Friend WithEvents staffCk As System.Windows.Forms.CheckBox
    Friend WithEvents LockStaffCk As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' This FileListBox type comes from the Microsoft.VisualBasic.Compatibility assembly; the
    ''' project builds it from the stand-in in stubs/.
    ''' </summary>
    Friend WithEvents FileListBox As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    ''' <summary>
    ''' The FileListBox lists the files in its Path that match its Pattern, and changing either
    ''' property refreshes the list.
    ''' </summary>
    Friend WithEvents ExitFindBut As System.Windows.Forms.Button
    Friend WithEvents PartPgDnBut As System.Windows.Forms.Button
    ''' <summary>
    ''' These CheckBoxes are independent, unlike RadioButtons, so any number of them, none or all,
    ''' can be checked at once, and code reading them has to handle every combination.
    ''' </summary>
    Friend WithEvents noteCk As System.Windows.Forms.CheckBox
    Friend WithEvents groupCk As System.Windows.Forms.CheckBox
    Friend WithEvents catalogCk As System.Windows.Forms.CheckBox
    Friend WithEvents descripCk As System.Windows.Forms.CheckBox
    Friend WithEvents partnumCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents refineCk As System.Windows.Forms.CheckBox
    Friend WithEvents PriceNCk As System.Windows.Forms.CheckBox
    Friend WithEvents QtyNCk As System.Windows.Forms.CheckBox
    Friend WithEvents DisNCk As System.Windows.Forms.CheckBox
    Friend WithEvents savefindsetBut As System.Windows.Forms.Button
    Friend WithEvents editmodeLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' key5, Nkey1, Spacekey1 and the other entries in keyPanel are Labels, not Buttons; a Label
    ''' cannot take focus, so clicking one leaves keyboard focus on whatever control already had it.
    ''' </summary>
    Friend WithEvents keyPanel As System.Windows.Forms.Panel
    Friend WithEvents capskey As System.Windows.Forms.Label
    Friend WithEvents key5 As System.Windows.Forms.Label
    Friend WithEvents key17 As System.Windows.Forms.Label
    Friend WithEvents key23 As System.Windows.Forms.Label
    Friend WithEvents Nkey1 As System.Windows.Forms.Label
    Friend WithEvents Spacekey1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents key1 As System.Windows.Forms.Label
    Friend WithEvents Nkey3 As System.Windows.Forms.Label
    Friend WithEvents key18 As System.Windows.Forms.Label
    Friend WithEvents Nkey2 As System.Windows.Forms.Label
    Friend WithEvents Nkey0 As System.Windows.Forms.Label
    Friend WithEvents Nkey9 As System.Windows.Forms.Label
    Friend WithEvents Nkey8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Fields declared with Dim at class level are Private to this form, while the Public ones
    ''' below can be read and written by any code holding a pointForm reference, with no checks on
    ''' the values assigned.
    ''' </summary>
    Dim hotkeyShowoff As Integer
    Public row As Integer
    Public rowstart As Integer
    Public botrecnum As Integer ' number of the record on the bottom of the screen
    Public lastRec As Integer 'number of records in the pricerecord file
    Public posmode As Integer
    Public keyenter As Integer 'keep track of weather user wants to add or subtract from current info values
    ''' <summary>
    ''' Integer fields such as plistnum, partrecnum and plistindex start at 0, and typedIn and
    ''' finddata start as Nothing until code assigns them, so a read before the first assignment
    ''' gets those defaults.
    ''' </summary>
    Dim plistnum As Integer
    Dim partrecnum As Integer
    Dim plistindex As Integer
    Dim repeat As Integer
    Dim typedIn As String
    Dim rf As Integer
    Dim finddata As String
    Dim newInv As Integer 'number of the record for the new entry in the invoice file
End Class
