Imports System.Reflection
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user does: raises their events and answers the modal dialogs they open.
''' Every form left open is disposed after each test.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Friend Shared ReadOnly Property App As browserselrozo.My.MyProject.MyForms
        Get
            Return browserselrozo.My.MyProject.Forms
        End Get
    End Property

    Friend Shared ReadOnly Property Setup As SetupBrowserSelrozo.My.MyProject.MyForms
        Get
            Return SetupBrowserSelrozo.My.MyProject.Forms
        End Get
    End Property

    Protected Sub New()
        ' Asynchronous events (the download's) come back to this thread, as they do in the program.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
    End Sub

    ''' <summary>The form's control or component of that name, as its designer declares it.</summary>
    Protected Shared Function Member(form As Form, name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
    End Function

    ''' <summary>Raises target's own On(eventName) method, as the user's action does.</summary>
    Protected Shared Sub Raise(target As Object, eventName As String, Optional args As EventArgs = Nothing)
        If args Is Nothing Then args = EventArgs.Empty
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic,
                                   Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>
    ''' Runs action and hands each modal dialog it opens to the next of answers; dialogs past the
    ''' answers are closed. Returns each dialog's caption and message, as "caption|message".
    ''' </summary>
    Protected Shared Function Answer(action As Action, ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim seen As New List(Of Form)(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible))
        Dim said As New List(Of String)
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f))
                If dialog Is Nothing Then Exit Sub
                seen.Add(dialog)
                Dim message = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                said.Add(dialog.Text & "|" & If(message Is Nothing, "", CStr(message.GetValue(dialog))))
                If said.Count <= answers.Length Then answers(said.Count - 1)(dialog) Else dialog.Close()
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function

    ''' <summary>Types text into the dialog's first box that takes typing and presses its accept button.</summary>
    Protected Shared Sub Type(dialog As Form, text As String)
        dialog.Controls.Cast(Of Control).First(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)).Text = text
        CType(dialog.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>Lets the forms handle their messages until condition holds, for 20 seconds at most.</summary>
    Protected Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(20)
        While Not condition() AndAlso Date.Now < deadline
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Shows start, raises eventName on item, and checks that opened is shown and start closed.</summary>
    Protected Shared Sub AssertOpens(start As Form, item As Object, opened As Func(Of Form), Optional eventName As String = "Click")
        start.Show()
        Raise(item, eventName)
        Assert.True(start.IsDisposed)
        Assert.True(opened().Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open In Application.OpenForms.Cast(Of Form).ToList()
            open.Dispose()
        Next
    End Sub
End Class

''' <summary>
''' An HTTP server on 127.0.0.1 that answers every request with the same body. Given a certificate,
''' it is an HTTPS proxy instead: it answers CONNECT, then the request that comes over TLS.
''' </summary>
Public Class LocalServer
    Implements IDisposable

    Private ReadOnly listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
    Public ReadOnly Address As String

    Public Sub New(body As Byte(), Optional certificate As X509Certificate2 = Nothing)
        listener.Start()
        Address = "http://127.0.0.1:" & CType(listener.LocalEndpoint, Net.IPEndPoint).Port & "/"
        Call New Thread(Sub() Serve(body, certificate)) With {.IsBackground = True}.Start()
    End Sub

    ''' <summary>A new self-signed certificate with its key, made by openssl.</summary>
    Public Shared Function SelfSigned() As X509Certificate2
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        For Each arguments In {"req -x509 -newkey rsa:2048 -nodes -subj /CN=localhost -days 1 -keyout key.pem -out cert.pem",
                               "pkcs12 -export -inkey key.pem -in cert.pem -out cert.pfx -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1"}
            Process.Start(New ProcessStartInfo("openssl", arguments) With {.WorkingDirectory = folder, .UseShellExecute = False}).WaitForExit()
        Next
        Return New X509Certificate2(IO.Path.Combine(folder, "cert.pfx"), "")
    End Function

    Private Sub Serve(body As Byte(), certificate As X509Certificate2)
        Try
            Do
                Using client = listener.AcceptTcpClient()
                    Dim stream As IO.Stream = client.GetStream()
                    ReadHead(stream)
                    If certificate IsNot Nothing Then
                        Send(stream, "HTTP/1.1 200 Connection established" & vbCrLf & "Content-Length: 0" & vbCrLf & vbCrLf, {})
                        Dim tls As New Net.Security.SslStream(stream)
                        tls.AuthenticateAsServer(certificate)
                        stream = tls
                        ReadHead(stream)
                    End If
                    Send(stream, "HTTP/1.1 200 OK" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf, body)
                    stream.Dispose()
                End Using
            Loop
        Catch ex As Exception
            ' The listener was stopped.
        End Try
    End Sub

    Private Shared Sub ReadHead(stream As IO.Stream)
        Dim reader As New IO.StreamReader(stream)
        While reader.ReadLine() <> ""
        End While
    End Sub

    Private Shared Sub Send(stream As IO.Stream, head As String, body As Byte())
        Dim bytes = Text.Encoding.ASCII.GetBytes(head)
        stream.Write(bytes, 0, bytes.Length)
        stream.Write(body, 0, body.Length)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub
End Class
