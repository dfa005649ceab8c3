' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.FileListBox, the VB6 compatibility
' library's file list, which is not to be had here. A ListBox that lists the files of Path
' whose names match Pattern, sorted, each time Path, Pattern or Refresh asks for it.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Class FileListBox
        Inherits System.Windows.Forms.ListBox

        Private filePath As String = ""
        Private filePattern As String = "*.*"

        Public Property Path() As String
            Get
                Return filePath
            End Get
            Set(ByVal value As String)
                filePath = value
                Refresh()
            End Set
        End Property

        Public Property Pattern() As String
            Get
                Return filePattern
            End Get
            Set(ByVal value As String)
                filePattern = value
                Refresh()
            End Set
        End Property

        Public Overrides Sub Refresh()
            Dim folder As String = filePath
            If Trim(folder) = "" Then folder = "."
            Items.Clear()
            If System.IO.Directory.Exists(folder) Then
                Dim names As New List(Of String)
                For Each f As String In System.IO.Directory.GetFiles(folder)
                    Dim name As String = System.IO.Path.GetFileName(f)
                    If LCase(name) Like LCase(filePattern) Then names.Add(name)
                Next
                names.Sort(StringComparer.OrdinalIgnoreCase)
                Items.AddRange(names.ToArray())
            End If
            MyBase.Refresh()
        End Sub
    End Class

End Namespace
