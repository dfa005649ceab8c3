Imports System.Reflection
Imports System.Threading
Imports Point.PointModule

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the till as its users do, on a fresh copy of the sample shop in a folder of its own,
''' on a thread of its own (so every form is a new default instance), and answers its modal
''' dialogs from the queue the test fills.
''' </summary>
Public Class Till
    Private Shared answers As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private Shared waited As Integer
    Private Shared failure As Exception
    ''' <summary>Title and text of every message box the till showed, in order.</summary>
    Public Shared Messages As New List(Of String)
    Public Shared Folder As String

    Friend Shared ReadOnly Property Forms() As Global.Point.My.MyProject.MyForms
        Get
            Return Global.Point.My.MyProject.Forms
        End Get
    End Property

    Public Shared ReadOnly Property Main() As pointForm
        Get
            Return Forms.pointForm
        End Get
    End Property

    ''' <summary>
    ''' A fresh data folder holding the sample shop; setup lets the test change it first. Again
    ''' starts the till once more on the folder of the last run.
    ''' </summary>
    Public Shared Sub Run(ByVal body As Action, Optional ByVal setup As Action = Nothing, Optional ByVal again As Boolean = False)
        If Not again Then
            Folder = Path.Combine(Path.GetTempPath(), "till" & Guid.NewGuid().ToString("N"))
            CopyShop(Path.Combine(Path.GetDirectoryName(GetType(Till).Assembly.Location), "shop"), Folder)
        End If
        Environment.CurrentDirectory = Folder
        Messages.Clear()
        failure = Nothing
        restart = 0
        csort = 1
        CUSTfindList = 0
        subfind = 0
        hotmenu = 0
        Eboxtext = Nothing
        NetPath = ".\"
        IvTopRec0 = Point.rwmod.blankrec(IvTopRec0)
        If setup IsNot Nothing Then setup()
        Dim th As New Thread(Sub() RunOnThread(body))
        th.SetApartmentState(ApartmentState.STA)
        th.Start()
        If Not th.Join(180000) Then Throw New TimeoutException("the till did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Shared Sub RunOnThread(ByVal body As Action)
        Dim t As New Windows.Forms.Timer()
        t.Interval = 50
        AddHandler t.Tick, AddressOf Tick
        AddHandler Application.ThreadException, AddressOf ThreadFailed
        t.Start()
        Try
            Main.Show()
            Application.DoEvents()
            body()
            If answers.Count > 0 And failure Is Nothing Then failure = New Exception(answers.Count & " answer(s) not used")
        Catch ex As Exception
            If failure Is Nothing Then failure = ex
        Finally
            answers.Clear()
            t.Stop()
            RemoveHandler Application.ThreadException, AddressOf ThreadFailed
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
        End Try
    End Sub

    Private Shared Sub ThreadFailed(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        If failure Is Nothing Then failure = e.Exception
    End Sub

    Private Shared Sub CopyShop(ByVal from As String, ByVal dest As String)
        Directory.CreateDirectory(dest)
        For Each f As String In Directory.GetFiles(from)
            File.Copy(f, Path.Combine(dest, Path.GetFileName(f)))
        Next
        For Each d As String In Directory.GetDirectories(from)
            CopyShop(d, Path.Combine(dest, Path.GetFileName(d)))
        Next
    End Sub

    ''' <summary>
    ''' Answers the modal dialog that is showing with the first queued answer that takes it. A
    ''' dialog nobody answers within five seconds fails the test and is closed.
    ''' </summary>
    Private Shared Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal And f.Visible)
        If dialog Is Nothing Then
            waited = 0
            Exit Sub
        End If
        ' The answer is posted, not run here, so that a dialog it opens can be answered in turn.
        If answers.Count > 0 AndAlso answers(0).Key(dialog) Then
            Dim act As Action(Of Form) = answers(0).Value
            dialog.BeginInvoke(New Action(Sub()
                                              Try
                                                  act(dialog)
                                              Catch ex As Exception
                                                  If failure Is Nothing Then failure = ex
                                                  dialog.Hide()
                                              End Try
                                          End Sub))
            answers.RemoveAt(0)
            waited = 0
            Exit Sub
        End If
        waited += 1
        If waited Mod 20 = 0 Then Console.WriteLine("waiting on " & Describe(dialog) & " forms: " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.GetType().Name & If(x.Modal, "*", "") & If(x.Visible, "v", ""))))
        If waited > 100 Then
            waited = 0
            If failure Is Nothing Then failure = New Exception("unanswered dialog: " & Describe(dialog))
            If IsMessage(dialog) Then
                dialog.Controls.OfType(Of Button)().First().PerformClick()
            Else
                dialog.Hide()
            End If
        End If
    End Sub

    Private Shared Function IsMessage(ByVal f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    Public Shared Function MessageText(ByVal f As Form) As String
        Dim fld As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If fld Is Nothing Then Return ""
        Return CStr(fld.GetValue(f))
    End Function

    Private Shared Function Describe(ByVal f As Form) As String
        If IsMessage(f) Then Return f.Text & ": " & MessageText(f)
        Return f.Name & " " & f.Text
    End Function

    ''' <summary>Queues an answer: act runs on the next modal dialog that takes.</summary>
    Public Shared Sub Enqueue(ByVal takes As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        answers.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(takes, act))
    End Sub

    ''' <summary>Presses button (its text without the ampersand) on the next message box.</summary>
    Public Shared Sub Msg(ByVal button As String)
        Enqueue(AddressOf IsMessage,
                Sub(f)
                    Messages.Add(f.Text & ": " & MessageText(f))
                    f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
                End Sub)
    End Sub

    ''' <summary>Types text into the input panel of utilform and presses OK.</summary>
    Public Shared Sub Input(ByVal text As String)
        Enqueue(Function(f) f Is Forms.utilform AndAlso Forms.utilform.inputPanel.Visible,
                Sub(f)
                    Forms.utilform.TextBox.Text = text
                    Forms.utilform.okBut.PerformClick()
                End Sub)
    End Sub

    ''' <summary>Runs act on the next modal form of the given type.</summary>
    Public Shared Sub OnForm(Of T As Form)(ByVal act As Action(Of T))
        Enqueue(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T)))
    End Sub

    ''' <summary>Clicks a control as the mouse does: a check box toggles and raises Click.</summary>
    Public Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Raises a key on a control as if typed: KeyDown then KeyUp.</summary>
    Public Shared Sub Key(ByVal c As Control, ByVal k As Keys)
        Dim args As New KeyEventArgs(k)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {args})
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ''' <summary>Presses and lets go of an on-screen key.</summary>
    Public Shared Sub Press(ByVal key As Control)
        Dim m As New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(key, {m})
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(key, {m})
    End Sub

    ''' <summary>Answers an InputBox with text.</summary>
    Public Shared Sub InputBoxAnswer(ByVal title As String, ByVal text As String)
        Enqueue(Function(f) f.Text = title,
                Sub(f)
                    f.Controls.OfType(Of TextBox)().First().Text = text
                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                End Sub)
    End Sub

    ''' <summary>Focus comes to a box, as when it is clicked or tabbed to.</summary>
    Public Shared Sub Enter(ByVal c As Control)
        c.Select()
        Application.DoEvents()
    End Sub

    ''' <summary>Focus leaves a box.</summary>
    Public Shared Sub Leave(ByVal c As Control)
        c.FindForm().SelectNextControl(c, True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>Types text into a box as a scanner does: the text, then the key up that looks it up.</summary>
    Public Shared Sub Scan(ByVal box As TextBox, ByVal text As String, Optional ByVal last As Keys = Keys.Enter)
        box.Text = text
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.End)})
        Key(box, last)
    End Sub

    ''' <summary>Lets timers and queued messages run for ms milliseconds.</summary>
    Public Shared Sub Wait(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Path of a file in the data folder.</summary>
    Public Shared Function DataFile(ByVal name As String) As String
        Return Path.Combine(Folder, name)
    End Function
End Class
