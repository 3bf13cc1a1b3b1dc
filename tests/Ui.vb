' Drives the real Form1 as a user does: controls found by name, clicks, keys and a message pump.
Public MustInherit Class Ui
    Implements IDisposable

    Protected ReadOnly Form As New Form1()
    ' Texts of the message boxes the program showed; each box is read and closed as it appears.
    Protected ReadOnly Messages As New List(Of String)
    Private ReadOnly Closer As New Timer With {.Interval = 50}

    Protected Sub New()
        AddHandler Closer.Tick, AddressOf CloseMessageBoxes
        Closer.Start()
        Form.Show()
        Pump()
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box).ToString())
            box.Close()
        Next
    End Sub

    Protected Function Ctl(name As String) As Control
        Return Form.Controls.Find(name, True)(0)
    End Function

    Protected Function Text(name As String) As String
        Return Ctl(name).Text
    End Function

    Protected Sub Type(name As String, value As String)
        ShowTab(name)
        Ctl(name).Text = value
    End Sub

    ' Brings the tab that holds the control to the front, as the user must before touching it.
    Private Sub ShowTab(name As String)
        Dim c As Control = Ctl(name)
        While Not TypeOf c Is TabPage
            c = c.Parent
        End While
        CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
        Pump()
    End Sub

    Protected Sub Click(name As String)
        ShowTab(name)
        If TypeOf Ctl(name) Is Button Then
            CType(Ctl(name), Button).PerformClick()
        Else
            Raise(name, "OnClick", EventArgs.Empty)
        End If
        Pump()
    End Sub

    Protected Sub Enter(name As String)
        ShowTab(name)
        Raise(name, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Pump()
    End Sub

    Private Sub Raise(name As String, handler As String, args As EventArgs)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ctl(name), {args})
    End Sub

    ' Runs the message loop until the condition holds (five seconds at most), or briefly when there is none.
    Protected Function Pump(Optional until As Func(Of Boolean) = Nothing) As Boolean
        Dim stopAt As Date = Now.AddMilliseconds(If(until Is Nothing, 20, 5000))
        Do
            Application.DoEvents()
            If until IsNot Nothing AndAlso until() Then Return True
            Threading.Thread.Sleep(10)
        Loop While Now < stopAt
        Return False
    End Function

    Protected Function Listening() As Boolean
        Try
            Using c As New Net.Sockets.TcpClient("127.0.0.1", 1024)
            End Using
            Return True
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
        If Not Form.IsDisposed Then Form.Close()
        Pump()
    End Sub
End Class
