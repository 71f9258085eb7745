''' <summary>
''' What a user does to the program's windows, raised through the controls' own event
''' methods, and the page that the fetch downloads, served on this machine.
''' </summary>
Friend Module UserActions

    Friend Const Page As String = "proxy 10.0.0.1:80" & vbLf & "and 192.168.1.20 here" & vbLf
    Private address As String

    ''' <summary>Raises a control's protected On... method, as the mouse or the keyboard does.</summary>
    Friend Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Private Function Field(ByVal declaring As Type, ByVal owner As Object, ByVal name As String) As Object
        Return declaring.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(owner)
    End Function

    ''' <summary>
    ''' Runs action while the user presses OK on each message box it opens and, given a save
    ''' dialog, types fileName into it and presses Save. Returns the message boxes' texts.
    ''' </summary>
    Friend Function Answering(ByVal action As Action, Optional ByVal dialog As FileDialog = Nothing, Optional ByVal fileName As String = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 250}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        texts.Add(Field(box.GetType(), box, "msgbox_text"))
                        CType(Field(box.GetType(), box, "buttons"), Button())(0).PerformClick()
                    Next
                    If dialog IsNot Nothing AndAlso CType(Field(GetType(FileDialog), dialog, "openSaveButton"), Button).Visible Then
                        CType(Field(GetType(FileDialog), dialog, "fileNameComboBox"), ComboBox).Text = fileName
                        CType(Field(GetType(FileDialog), dialog, "openSaveButton"), Button).PerformClick()
                    End If
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>The address of Page, served on 127.0.0.1 from the first call on.</summary>
    Friend Function PageAddress() As String
        If address Is Nothing Then
            Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            address = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
            probe.Stop()
            Dim listener As New HttpListener
            listener.Prefixes.Add(address)
            listener.Start()
            Dim server As New Threading.Thread(
                Sub()
                    Dim body = Text.Encoding.UTF8.GetBytes(Page)
                    Do
                        Dim context = listener.GetContext()
                        context.Response.OutputStream.Write(body, 0, body.Length)
                        context.Response.Close()
                    Loop
                End Sub) With {.IsBackground = True}
            server.Start()
        End If
        Return address
    End Function
End Module
