''' <summary>
''' A real SMTP server from Debian's packages (python3-aiosmtpd) on 127.0.0.1:25, the SMTP client's
''' fixed port, keeping each message it takes in a maildir.
''' </summary>
Public Class SmtpServer
    Implements IDisposable

    Public ReadOnly Maildir As String = Path.Combine(Path.GetTempPath(), "interlude-mail-" & Guid.NewGuid.ToString("N"))
    Private ReadOnly proc As Process

    Public Sub New()
        ' The last line of the multi-line EHLO reply comes a moment after the others, and each
        ' reply to MAIL and RCPT a moment later again, as from a server whose replies arrive in pieces.
        Dim script As String = String.Join(vbLf,
            "import sys, asyncio",
            "from aiosmtpd.handlers import Mailbox",
            "from aiosmtpd.main import main",
            "class Pieces(Mailbox):",
            "    async def handle_EHLO(self, server, session, envelope, hostname, responses):",
            "        session.host_name = hostname",
            "        for r in responses[:-1]: await server.push(r)",
            "        await asyncio.sleep(0.3)",
            "        return responses[-1:]",
            "    async def handle_MAIL(self, server, session, envelope, address, mail_options):",
            "        await asyncio.sleep(0.3)",
            "        envelope.mail_from = address",
            "        envelope.mail_options.extend(mail_options)",
            "        return '250 OK'",
            "    async def handle_RCPT(self, server, session, envelope, address, rcpt_options):",
            "        await asyncio.sleep(0.3)",
            "        envelope.rcpt_tos.append(address)",
            "        envelope.rcpt_options.extend(rcpt_options)",
            "        return '250 OK'",
            "main(['-n', '-l', '127.0.0.1:25', '-c', '__main__.Pieces', sys.argv[1]])")
        Dim psi As New ProcessStartInfo("/usr/bin/python3", String.Format("-c ""{0}"" ""{1}""", script, Maildir))
        psi.UseShellExecute = False
        proc = Process.Start(psi)
        ServiceHost.WaitUntil(Function() Listening(), "the SMTP server to listen on 127.0.0.1:25", 20)
    End Sub

    Private Shared Function Listening() As Boolean
        Try
            Using c As New TcpClient("127.0.0.1", 25)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    ''' <summary>Every message taken so far, as raw text.</summary>
    Public Function Messages() As List(Of String)
        Dim list As New List(Of String)
        Dim folder As String = Path.Combine(Maildir, "new")
        If Directory.Exists(folder) Then
            For Each f As String In Directory.GetFiles(folder)
                list.Add(File.ReadAllText(f))
            Next
        End If
        Return list
    End Function

    ''' <summary>Waits for a message containing the text and returns it.</summary>
    Public Function WaitFor(text As String, Optional seconds As Integer = 60) As String
        Dim found As String = Nothing
        ServiceHost.WaitUntil(Function()
                                  found = Messages.FirstOrDefault(Function(m) m.Contains(text))
                                  Return found IsNot Nothing
                              End Function, "a mail containing '" & text & "'", seconds)
        Return found
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not proc.HasExited Then proc.Kill()
        proc.WaitForExit()
        Try
            Directory.Delete(Maildir, True)
        Catch ex As Exception
        End Try
    End Sub
End Class
