#Region " Namespaces "

Imports Microsoft.win32
Imports System
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Management
Imports System.Security.Cryptography
Imports RareFind.DigitalDocumentCreation
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports C1.Win.C1Spell
Imports Point.Utilities
Imports Point.Extensions
Imports System.Math
Imports C1.Win.C1FlexGrid

#End Region

Partial Public Class pointForm
    Inherits System.Windows.Forms.Form

#Region " Control Declarations "

#Region " Buttons "
#End Region

#Region " Inline Invoice Entry "
#End Region

#End Region

End Class
