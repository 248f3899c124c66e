#Region "備註 (x) "

'   功能         SMTP 郵件傳送工具
'   建立日期     2010/08/20
'   撰寫語言：   VB.Net
'   備註：       SMTP 郵件傳送工具

#End Region

Option Explicit On 
Option Strict On

#Region " Imports 匯入/Using 使用命名空間 (x) "

Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Windows.Forms
Imports Symphony.Interlude.Service.Communications.SMTPClient
Imports Zalrano.Lea.Controls.UIClasses
Imports Zalrano.Lea.Controls.UIClasses.DnsLookupTools


#End Region

Namespace Communications.SMTPClient

    ''' <summary>
    ''' 郵件傳送物件 (Class SMTP 的摘要描述)。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class SMTP
        Implements IDisposable

#Region " Usage "
        ' Parameters:
        '  host: the name (or IP) of your SMTP host
        '  to: mailto address(es), multiple address can be seperated by comma (,)
        '  from: mailfrom address, could be just email address or address:alias
        '  subject: the mail subject
        '  body: the mail content
#End Region

#Region " Structures "
        ' The Commands all 'files' can raise
        ' Did not use hungarian notation for 'type' here...
        ' just to break out of the pack (and make the method it's used in 
        ' easier to read?)
        ' prefix the command with mc
        Enum MailCommands
            ''' <summary>
            ''' mcCONN must stay first, because value 0 is the state a new instance starts in.
            ''' </summary>
            mcCONN
            mcEHLO
            mcHELO
            mcMAIL
            mcRCPT
            mcDATA
            mcSDAT
            mcRSET
            mcSEND
            mcSOML
            mcSAML
            mcVRFY
            mcEXPN
            mcHELP
            mcNOOP
            mcQUIT
            mcTURN
        End Enum

        ' The Reply Codes the protocol can raise
        ' After the line that raises these you will get a reply code if 0 then no reply is expected
        ' Reply codes are numeric (3 digits as x.y.z below) but also symbolic.  
        ' This is nice, so only declare them for the ones that we would expect to see.

        ' A reply code has three digits, x.y.z
        '  x defines the 'success' of the command
        '    1yz Positive Preliminary reply - shouldn't see this as an answer for following our commands, you could, I think
        '    2yz Positive Completion reply - the normal 'ok, next command' result
        '    3yz Positive Intermediate reply - command partially executed, we need to send some more data.
        '    4yz Transient Negative Completion Reply - error, but try again
        '    5yz Permanent Negative Completion Reply - look at the username/password as this'll never work.
        '  y defines the functional grouping of the reply code
        '    0yz Syntax - should not see these as REPLY codes, but might see as COMMANDS in this module
        '    1yz Information - if we send something like 'help' we'll see one of these replies (214?)
        '    2yz Connections - A server would use these as commands on the connection, and we provide the reply, but usually not seen on a command line reply.
        '    3yz Unspecified - can't think of one right now.
        '    4yz Unspecified - not used right now
        '    5yz Mail System - connect, authenticate, mail from, rcpt to ....
        '  z defines the 'specific condition' for the x.y combination, but there is no semantic difference between response on the same value of z!!
        '     We can (and will) repeat the same set of Z values amongst the different values of Y.
        ' 
        Private Enum SMTPReplyCodes
            ''' <summary>
            ''' The values are the numeric SMTP reply codes, so a reply is cast straight from its
            ''' first three characters.
            ''' </summary>
            mrSystemStatus = 211          'y=1 System status, or system help reply
            mrHelpMessage = 214           'y=1 It's more than that, see RFC 821
            mrServiceReady = 220          'y=2 <domain> Service ready
            mrServiceClosing = 221        'y=2 <domain> Service closing transmission channel
            mrActionOkay = 250            'y=5 Requested mail action okay, completed
            mrWillForward = 251           'y=5 User not local; will forward to <forward-path>
            mrStartInput = 354            'y=5 Start mail input; end with <CRLF>.<CRLF>
            mrNotAvailable = 421          'y=2 <domain> Service not available, closing transmission channel
            mrMailboxBusy = 450           'y=5 Requested mail action not taken: mailbox unavailable
            mrActionAborted = 451         'y=5 Requested action aborted: error in processing
            mrActionNotTaken = 452        'y=5 Requested action not taken: insufficient system storage
            mrSyntaxErrorUnrecognized = 500   'y=0 Syntax error, command unrecognized
            mrSyntaxErrorArguments = 501  'y=0 Syntax error in parameters or arguments
            mrCommandNotImplemented = 502 'y=0 Command not implemented
            mrBadSequence = 503           'y=0 Bad sequence of commands
            mrNotParameter = 504          'y=0 Command parameter not implemented
            mrMailBoxUnavailable = 550    'y=5 Requested action not taken: mailbox unavailable
            mrUserNotLocal = 551          'y=5 User not local, please try <forward-path>
            mrStorageFull = 552           'y=5 Requested mail action aborted: exceeded storage allocation
            mrMailboxNotName = 553        'y=5 Requested action not taken: mailbox name not allowed
            mrTransactionFailed = 554     'y=5 Transaction failed !
        End Enum

        ' The events that the class can raise
        Public Event ResponseReceived(ByVal sender As Object, ByVal args As SMTPArgument)
#End Region

        '
        'Very simple SMTP function that delivers an email notification
        'Requires: sTo - Address of the recepient
        'Returns: Boolean, velue of True if sent
        'Ref: Based RFC822 -> www.faqs.org/rfcs/rfc822.html
        '

#Region " Private Consts "
        Private Const MAIL_PORT As Integer = 25
        ''' <summary>
        ''' Seconds allowed for each server reply in the wait loops of Mail.
        ''' </summary>
        Private Const MAIL_TIMEOUT As Integer = 30
        ''' <summary>
        ''' An SMTP reply code is three digits, and every read posted here asks for exactly that
        ''' many bytes.
        ''' </summary>
        Private Const CHARACTERS_TO_RECEIVE As Integer = 3
        Private Const BYTESTOSEND As Integer = 7
#End Region

        Private Shared DoTrace As New TraceSwitch("DoTrace", "Entire Application")

#Region "Private Members"

        Private dbStartTime As DateTime
        Private mvarsData As String     'local copy
        Private mvarbExit As Boolean    'local copy
        Private mvarnetworkStream As NetworkStream    'local copy
        Private mvartcpClient As TcpClient  'local copy
        Private mvarnetworkData() As Byte   'local copy
        Private mvarsTo As String   'local copy
        Private mvarsRcpt() As String   'the addresses in mvarsTo
        Private mvariRcpt As Integer    'the next address to send RCPT TO for
        Private mvarsFrom As String     'local copy
        Private mvarsFromAlias As String    'local copy
        Private mvarsSubject As String  'local copy
        Private mvarsBody As String     'local copy
        Private mvariLastCMD As SMTPReplyCodes  'local copy
        Private mvarbSuccess As Boolean 'local copy
        Private mvarbMime As Boolean    'local copy
        Private mvarsMessageData As String  'local copy
        ''' <summary>
        ''' Every BeginRead uses this callback, so each reply re-enters NetworkStream.
        ''' </summary>
        Private NetworkStreamDelegate As New AsyncCallback(AddressOf Me.NetworkStream)

        'Status
        Private mvarmailState As MailCommands   'local copy
        'Helo
        Private mvarHelo As String  'local copy
#End Region

#Region " Private Event (s) "

        ''' <summary>
        ''' Runs when each three-byte BeginRead completes, so it fires once per server reply on a
        ''' thread-pool thread, not on the thread waiting in Mail. The first three bytes hold the
        ''' reply code, and GetData reads and discards the rest of that reply.
        ''' </summary>
        Private Sub NetworkStream(ByVal p_asyncResult As IAsyncResult)

            '
            ' The Protocol
            '
            ' Connection is made to SMTP server
            ' We expect something like the greeting message (this,
            '  I think, is the Service Ready reply code)
            ' So, we send EHLO, or HELO if EHLO is not accepted
            '  - EHLO is a 'please give a list of ESMTP services that you support
            '  - HELO is a 'simple hello, let's get onto business', minimal data
            ' Then we do the MAIL FROM, RCPT TO and DATA commands
            ' Because I am checking 'compliance on our part' the code gets
            '  cumbersome and harder to follow.  I would not do this in a system for
            '  which I wanted 24/7 uptime.
            ' It is easier to validate (call ValidateEMAil function), and
            '  append the rest of the message headers (not the end of message marker).
            '

            Dim sStringFromServer As String
            Dim objEx As ObjectDisposedException
            Dim tcpEx As Exception

            'Get data from server and call delegate subroutine
            sStringFromServer = GetData()
            ' Raised twice, once stamped with the time and once with the raw reply text.
            RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::NetworkStream() {1}", Now.ToString, sStringFromServer)))
            RaiseEvent ResponseReceived(Me, New SMTPArgument(sStringFromServer))

            'Which command are we waiting to respond to?
            If IsNumeric(Left(sStringFromServer, CHARACTERS_TO_RECEIVE)) Then

                ' The cast accepts any three digits. Codes not listed in SMTPReplyCodes keep their
                ' number and fall into the Case Else branches of DoMail.
                mvariLastCMD = CType(CInt(Left(sStringFromServer, CHARACTERS_TO_RECEIVE)), SMTPReplyCodes)
                DoMail()
            Else
                ' if is not a reply code, then this must be the greeting
                mvariLastCMD = SMTPReplyCodes.mrServiceReady
            End If

            'Wait for more data
            Try
                Array.Clear(mvarnetworkData, 0, mvarnetworkData.GetUpperBound(0))
                ' No further read is posted once the last code is 221. Send and the catch below
                ' also set that code on failure, so the session stops listening.
                If mvariLastCMD <> SMTPReplyCodes.mrServiceClosing Then
                    mvarnetworkStream.BeginRead(mvarnetworkData, 0, CHARACTERS_TO_RECEIVE, NetworkStreamDelegate, mvartcpClient)
                End If

            Catch objEx
                '** Object was disposed
                mvarbExit = True

            Catch tcpEx
                mvariLastCMD = SMTPReplyCodes.mrServiceClosing
                mvarbExit = True

            End Try

        End Sub

#End Region

#Region "Private (Helper) Functions"
        '
        ' Some minor clean-up of the e-mail address to make sure that it is in the format that
        '  the parsers expect.  by looking for <>, we KNOW that we're a valid address
        '  because the parser of the return data knows that <> is what we are looking for in the DATA stream.
        '
        ' An address without an @ symbol is rejected (returns an empty string).
        '  <fred@moo.com> is good, since it does make a parseable valid e-mail address.

        Private Function ValidateEMail(ByVal p_sEMail As String) As String

            Dim sEMail As String = p_sEMail

            If sEMail.IndexOf("@") < 0 Then
                Return ""
                Exit Function
            End If

            If Not sEMail.StartsWith("<") Then
                sEMail = "<" & sEMail
            End If

            If Not sEMail.EndsWith(">") Then
                sEMail = sEMail & ">"
            End If

            Return sEMail

        End Function

        ''' <summary>
        ''' Strips every CR and LF so a value cannot start another header line or SMTP command.
        ''' Nothing is returned unchanged.
        ''' </summary>
        Private Shared Function RemoveLineBreaks(ByVal p_sValue As String) As String

            If p_sValue Is Nothing Then
                Return p_sValue
            End If

            Return p_sValue.Replace(vbCr, "").Replace(vbLf, "")

        End Function

        Private Sub Send(ByVal p_sString As String)

            Dim iLength As Integer
            Dim i As Integer
            Dim iBytesToSend() As Byte
            Dim tcpEx As Exception

            RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::Send() {1}", Now.ToString, p_sString)))

            Try
                iBytesToSend = System.Text.ASCIIEncoding.ASCII.GetBytes(p_sString)

                iLength = Len(p_sString)

                ' Writes the bytes seven at a time. Example: a 20-byte command goes out as writes
                ' of 7, 7 and 6 bytes at offsets 0, 7 and 14. iLength counts characters, which
                ' matches the byte count because ASCII encoding gives one byte per character.
                ' Characters outside ASCII are sent as "?".
                If iLength > BYTESTOSEND Then
                    For i = 0 To iLength Step BYTESTOSEND
                        If iLength - i > BYTESTOSEND Then
                            mvarnetworkStream.Write(iBytesToSend, i, BYTESTOSEND)
                        Else
                            mvarnetworkStream.Write(iBytesToSend, i, iLength - i)
                        End If
                    Next
                Else
                    mvarnetworkStream.Write(iBytesToSend, 0, iLength)
                End If

            Catch tcpEx
                ' Any write failure marks the session as closing and ends the wait in Mail.
                ' mvarbSuccess keeps whatever value it had.
                mvariLastCMD = SMTPReplyCodes.mrServiceClosing
                mvarbExit = True

            End Try

        End Sub

        Private Sub DoMail()

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '
            ' Your basic state machine from 'conn' onwards
            '
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            Select Case mvarmailState

                ' The greeting is the first numeric reply, and it arrives while the state is still
                ' mcCONN, the field's starting value. The greeting's own code is not checked
                ' before EHLO goes out.
                Case MailCommands.mcCONN
                    'Send EHLO
                    RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::DoMail() EHLO {1}", Now.ToString, mvarmailState)))
                    Send("EHLO " & mvarHelo & vbCr & vbLf)
                    mvarmailState = MailCommands.mcHELO
                    'Start Time
                    dbStartTime = Now

                ' This is the reply to EHLO. A 250 goes straight to MAIL FROM and skips the mcMAIL
                ' step. Any other code falls back to HELO, and its 250 is checked in mcMAIL.
                Case MailCommands.mcHELO
                    'First response, hope to get or error on greeting? into a function and allow failed greeting?
                    Select Case mvariLastCMD
                        Case SMTPReplyCodes.mrActionOkay
                            RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::DoMail() MAIL FROM {1}", Now.ToString, mvarmailState)))
                            Send("MAIL FROM:" & ValidateEMail(mvarsFrom) & vbCr & vbLf)
                            mvarmailState = MailCommands.mcRCPT
                            'Start Time
                            dbStartTime = Now

                        Case Else
                            RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::DoMail() HELO {1}", Now.ToString, mvarmailState)))
                            Send("HELO " & mvarHelo & vbCr & vbLf)
                            mvarmailState = MailCommands.mcMAIL
                            'Start Time
                            dbStartTime = Now

                    End Select

                Case MailCommands.mcMAIL
                    RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::DoMail() MAIL FROM {1}", Now.ToString, mvarmailState)))
                    Select Case mvariLastCMD
                        Case SMTPReplyCodes.mrActionOkay
                            Send("MAIL FROM:" & ValidateEMail(mvarsFrom) & vbCr & vbLf)
                            mvarmailState = MailCommands.mcRCPT
                            'Start Time
                            dbStartTime = Now

                        Case Else
                            EndSession(False)

                    End Select

                Case MailCommands.mcRCPT
                    RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::DoMail() RCPT TO {1}", Now.ToString, mvarmailState)))
                    Select Case mvariLastCMD

                        Case SMTPReplyCodes.mrActionOkay
                            ' One RCPT TO per address; the reply to the last one goes on to DATA.
                            Send("RCPT TO:" & ValidateEMail(mvarsRcpt(mvariRcpt).Trim) & vbCr & vbLf)
                            mvariRcpt += 1
                            If mvariRcpt = mvarsRcpt.Length Then mvarmailState = MailCommands.mcDATA
                            'Start Time
                            dbStartTime = Now

                        Case Else
                            EndSession(False)

                    End Select

                Case MailCommands.mcDATA
                    RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::DoMail() DATA {1}", Now.ToString, mvarmailState)))
                    Select Case mvariLastCMD
                        Case SMTPReplyCodes.mrActionOkay
                            Send("DATA" & vbCr & vbLf)
                            mvarmailState = MailCommands.mcSDAT
                            'Start Time
                            dbStartTime = Now

                        Case Else
                            EndSession(False)

                    End Select

                ' Only 354 lets the message go out. The text must end with CRLF "." CRLF, and both
                ' the MIME text and the plain text below supply that ending.
                Case MailCommands.mcSDAT
                    RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::DoMail() DATA OKed? {1}", Now.ToString, mvarmailState)))
                    Select Case mvariLastCMD
                        Case SMTPReplyCodes.mrStartInput
                            'Start Time
                            dbStartTime = Now
                            If mvarbMime Then
                                Send(mvarsMessageData)
                            Else
                                'Minimum RFC822 compliant message (nothing fancy)
                                mvarsMessageData = "From: " & mvarsFromAlias & vbCr & vbLf & _
                                "Date: " & Now.ToUniversalTime.ToString("ddd, dd MMM yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & " +0000" & vbCr & vbLf & _
                                "To: " & mvarsTo & vbCr & vbLf & _
                                "Subject: " & mvarsSubject & vbCr & vbLf & vbCr & vbLf & _
                                mvarsBody & vbCr & vbLf & vbCr & vbLf & _
                                "." & vbCr & vbLf
                                Send(mvarsMessageData)
                            End If
                            mvarmailState = MailCommands.mcQUIT
                        Case Else
                            EndSession(False)
                    End Select

                ' Reached with the reply to the message. Only 250 counts as delivered, and
                ' EndSession sends QUIT in both cases; the 221 that answers that QUIT arrives
                ' here too and leaves the outcome as it is.
                Case MailCommands.mcQUIT
                    RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::DoMail() QUIT {1} {2}", Now.ToString, mvarmailState, mvariLastCMD)))
                    Select Case mvariLastCMD
                        Case SMTPReplyCodes.mrActionOkay
                            EndSession(True)
                        Case SMTPReplyCodes.mrServiceClosing
                        Case Else
                            EndSession(False)
                    End Select
            End Select

        End Sub

        ''' <summary>
        ''' Always sends QUIT first, then sets mvarbExit, which ends the polling loop in Mail, and
        ''' stores the flag that Mail returns.
        ''' </summary>
        Private Sub EndSession(ByVal p_bSuccess As Boolean)

            RaiseEvent ResponseReceived(Me, New SMTPArgument(String.Format("{0} CSMTP::EndSession() {1}", Now.ToString, p_bSuccess)))

            Send("QUIT" & vbCr & vbLf)
            mvarbExit = True
            mvarbSuccess = p_bSuccess

        End Sub


        ''' <summary>
        ''' Decodes the buffer BeginRead filled, which is the reply code followed by zero bytes. It
        ''' then reads and drops the rest of the reply, up to the line whose code is followed by a
        ''' space, as a multi-line reply may come in several pieces. Errors are swallowed and the
        ''' decoded text is still returned.
        ''' </summary>
        Private Function GetData() As String

            Dim sCode As String = ""
            Dim blah() As Byte
            Dim tcpEx As Exception
            Dim sReply As String
            Dim iRead As Integer

            Try
                ReDim blah(mvartcpClient.ReceiveBufferSize)
                sCode = Encoding.ASCII.GetString(mvarnetworkData)
                sReply = sCode.Substring(0, CHARACTERS_TO_RECEIVE)
                Do
                    iRead = mvarnetworkStream.Read(blah, 0, mvartcpClient.ReceiveBufferSize)
                    sReply &= Encoding.ASCII.GetString(blah, 0, iRead)
                Loop Until iRead = 0 OrElse (sReply.EndsWith(vbLf, StringComparison.Ordinal) AndAlso Mid(sReply, sReply.TrimEnd(ControlChars.Cr, ControlChars.Lf).LastIndexOf(ControlChars.Lf) + 5, 1) <> "-")

            Catch tcpEx
            End Try

            Return sCode

        End Function

        ''' <summary>
        ''' Builds the whole multipart message into mvarsMessageData, ending with the DATA
        ''' terminator. The Collection is 1-based and the name array 0-based, so item i pairs with
        ''' p_sFileNames(i - 1). Fewer names than items throws IndexOutOfRangeException, and every
        ''' item must be a Byte array.
        ''' </summary>
        Private Sub FormatMimeBody(ByVal p_byAttachments As Collection, ByVal p_sFileNames As String())

            Dim i As Integer
            Dim byContent() As Byte
            Dim sFileName As String
            Dim sBase64Content As String
            Dim oSB As New StringBuilder

            oSB.Append("From: " & mvarsFromAlias & vbCr & vbLf)
            oSB.Append("Date: " & Now.ToUniversalTime.ToString("ddd, dd MMM yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & " +0000" & vbCr & vbLf)
            oSB.Append("To: " & mvarsTo & vbCr & vbLf)
            oSB.Append("Subject: " & mvarsSubject & vbCr & vbLf)
            oSB.Append("MIME-Version: 1.0" & vbCr & vbLf)
            ' Every part starts with "--NextMimePart", so a body line holding that text would be
            ' read as a part boundary.
            oSB.Append("Content-Type: multipart/mixed; boundary=" & Chr(34) & "NextMimePart" & Chr(34) & vbCr & vbLf)
            oSB.Append("Content-Transfer-Encoding: 7bit" & vbCr & vbLf)
            oSB.Append(vbCr & vbLf & "This message is in MIME format. Since your mail reader does not understand" & vbCr & vbLf & "this format, some or all of this message may not be legible." & vbCr & vbLf)

            'Main Body
            oSB.Append(vbCr & vbLf & "--NextMimePart" & vbCr & vbLf)
            oSB.Append("Content-Type: text/plain; charset=us-ascii" & vbCr & vbLf & vbCr & vbLf)
            oSB.Append(mvarsBody)

            'Attachments
            For i = 1 To p_byAttachments.Count
                oSB.Append(vbCr & vbLf)
                byContent = CType(p_byAttachments.Item(i), Byte())
                sFileName = RemoveLineBreaks(p_sFileNames(i - 1))
                oSB.Append(vbCr & vbLf & "--NextMimePart" & vbCr & vbLf)
                oSB.Append("Content-Type: application/octet-stream; name=" & Chr(34) & sFileName & Chr(34) & vbCr & vbLf)
                oSB.Append("Content-Transfer-Encoding: base64" & vbCr & vbLf)
                oSB.Append("Content-Disposition: attachment; filename=" & Chr(34) & sFileName & Chr(34) & vbCr & vbLf & vbCr & vbLf)
                ' Each attachment becomes base64 in lines of 76 characters. Example: 3 bytes
                ' become 4 characters, and 300 bytes become 400 in 6 lines.
                sBase64Content = Convert.ToBase64String(byContent, Base64FormattingOptions.InsertLineBreaks)
                oSB.Append(sBase64Content)
            Next

            mvarsMessageData = oSB.ToString() & vbCr & vbLf & "--NextMimePart--" & vbCr & vbLf & "." & vbCr & vbLf

        End Sub
#End Region

#Region "Public Interfaces Methods"
        ''' <summary>
        ''' Only drops the references. Close is called on neither the stream nor the client.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            mvarnetworkStream = Nothing
            mvartcpClient = Nothing
        End Sub

        ''' <summary>
        ''' Returns the step the state machine has reached. After a session it stays at the last
        ''' step.
        ''' </summary>
        Public ReadOnly Property Status() As MailCommands
            Get
                Status = mvarmailState
            End Get
        End Property

        Public Function Mail(ByVal p_sTo As String, _
            ByVal p_sFrom As String, _
            ByVal p_sSubject As String, _
            ByVal p_sBody As String) As Boolean

            ' An empty server name makes the full overload look up the recipient's MX hosts.
            Return Mail("", p_sTo, p_sFrom, p_sSubject, p_sBody)


        End Function

        Public Function Mail(ByVal MailServer As String, _
            ByVal p_sTo As String, _
            ByVal p_sFrom As String, _
            ByVal p_sSubject As String, _
            ByVal p_sBody As String) As Boolean

            ' If p_sTo or p_sFrom is Nothing, Trim throws NullReferenceException instead of the
            ' message below.
            If p_sTo.Trim.Length = 0 Then
                Throw New Exception("Mail To address required")
            End If

            If p_sFrom.Trim.Length = 0 Then
                Throw New Exception("Mail From address required")
            End If

            ' This flag tells the mcSDAT step whether to send the ready-made mvarsMessageData or
            ' build a plain message.
            mvarbMime = False
            mvarbSuccess = False
            mvarbExit = False
            mvarmailState = MailCommands.mcCONN

            RaiseEvent ResponseReceived(Me, New SMTPArgument("CSMTP::Mail() Starting"))
            mvartcpClient = New TcpClient
            ' The buffer holds ReceiveBufferSize + 1 bytes, because a VB array bound is the last
            ' index, not the length.
            mvarnetworkData = New Byte(mvartcpClient.ReceiveBufferSize) {}
            mvarsTo = RemoveLineBreaks(p_sTo)
            mvarsRcpt = mvarsTo.Split(","c)
            mvariRcpt = 0

            If p_sFrom.IndexOf(":"c) >= 0 Then
                mvarsFrom = RemoveLineBreaks((p_sFrom.Split(":"c))(0))
                mvarsFromAlias = RemoveLineBreaks((p_sFrom.Split(":"c))(1))
            Else
                mvarsFrom = RemoveLineBreaks(p_sFrom)
                mvarsFromAlias = RemoveLineBreaks(p_sFrom)
            End If


            mvarsSubject = RemoveLineBreaks(p_sSubject)
            ' Inside DATA a line starting with "." gets a second dot, which the server takes off
            ' again, so a lone "." cannot end the message early. Example: "a" CRLF "." CRLF "b"
            ' becomes "a" CRLF ".." CRLF "b".
            mvarsBody = Replace(vbCrLf & p_sBody, vbCrLf & ".", vbCrLf & "..").Substring(2)
            mvarHelo = mvarsFrom.Substring(mvarsFrom.IndexOf("@"c) + 1)

            If MailServer.Trim().Length = 0 Then
                'Attempt to locate a MX server on the destination domain
                Dim dns As New DnsLookupTools.DnsEx
                dns.SetDnsServers()

                Dim mxRecords() As MX_Record = Nothing
                ' Looks up MX records for the text after the "@" of the first recipient. If the
                ' lookup does not return NoError, no connection is tried and Mail returns False.
                Dim retCode As DnsReplyCode = dns.GetMXRecords(mvarsRcpt(0).Substring(mvarsRcpt(0).IndexOf("@"c) + 1).Trim, mxRecords)

                If (retCode = DnsReplyCode.NoError) Then
                    'Lets try and connect to the mail server?
                    For Each mxRecord As MX_Record In mxRecords
                        Dim obTimeOut As IAsyncResult
                        Try

                            'Start the connection.
                            mvartcpClient.Connect(mxRecord.Host, MAIL_PORT)
                            mvarnetworkStream = mvartcpClient.GetStream()
                            'Check server for reply
                            obTimeOut = mvarnetworkStream.BeginRead(mvarnetworkData, 0, CHARACTERS_TO_RECEIVE, NetworkStreamDelegate, mvartcpClient)

                            'Start our timer
                            dbStartTime = Now
                            ' Polls every 10 ms until the state machine or a send failure sets
                            ' mvarbExit. DoEvents keeps a calling form responsive meanwhile
                            ' (only on a thread with a message loop; a service has none).
                            ' DoMail resets dbStartTime at every step, so the thirty seconds apply
                            ' to each reply, not to the whole message. Example: five replies
                            ' taking 20 seconds each finish without a timeout.
                            Do While mvarbExit = False
                                ' Math.Abs makes a backward clock change count as elapsed time
                                ' too. A jump of 40 seconds back ends the wait at once.
                                If Math.Abs(DateDiff(DateInterval.Second, dbStartTime, Now)) > MAIL_TIMEOUT Then
                                    'we've been trying for too long...
                                    RaiseEvent ResponseReceived(Me, New SMTPArgument("CSMTP::Mail() Timed Out"))
                                    mvarbExit = True
                                End If
                                If Application.MessageLoop Then Application.DoEvents()
                                System.Threading.Thread.Sleep(10)
                            Loop

                            ' Without a greeting in time the first read is still pending, and
                            ' waiting for it to end would never return.
                            If obTimeOut.IsCompleted Then mvarnetworkStream.EndRead(obTimeOut)
                            mvarnetworkStream.Close()
                            mvartcpClient.Close()


                        Catch tcpEx As SocketException
                            Try : mvartcpClient.Close()
                            Catch : End Try
                            'A closed client cannot connect again; use a new one for the next MX host
                            mvartcpClient = New TcpClient
                            Continue For
                        End Try

                        ' Only a failed connect moves on to the next MX host. Once a host accepts
                        ' the connection the loop stops, whether or not the message was delivered.
                        Exit For

                    Next
                End If
            Else

                Dim obTimeOut As IAsyncResult
                Try
                    'Start the connection.
                    mvartcpClient.Connect(MailServer, MAIL_PORT)
                    mvarnetworkStream = mvartcpClient.GetStream()
                    'Check server for reply
                    obTimeOut = mvarnetworkStream.BeginRead(mvarnetworkData, 0, CHARACTERS_TO_RECEIVE, NetworkStreamDelegate, mvartcpClient)

                    'Start our timer
                    dbStartTime = Now
                    Do While mvarbExit = False
                        If Math.Abs(DateDiff(DateInterval.Second, dbStartTime, Now)) > MAIL_TIMEOUT Then
                            'we've been trying for too long...
                            RaiseEvent ResponseReceived(Me, New SMTPArgument("CSMTP::Mail() Timed Out"))
                            mvarbExit = True
                        End If
                        If Application.MessageLoop Then Application.DoEvents()
                        System.Threading.Thread.Sleep(10)
                    Loop

                    If obTimeOut.IsCompleted Then mvarnetworkStream.EndRead(obTimeOut)
                    mvarnetworkStream.Close()
                    mvartcpClient.Close()

                Catch tcpEx As SocketException
                    ' A failed connect to the given server is not retried, and Mail returns False.
                    Try : mvartcpClient.Close()
                    Catch : End Try
                End Try


            End If

            ' Should take this if at mvarbExit to a small subroutine that tells the 
            ' server that we're going to close, or, an improvement
            ' used a mutex and have Form_Unload do the set to mvarbExit BUT check
            ' all usages of mvarbExit to ensure that we don't stomp on it.

            RaiseEvent ResponseReceived(Me, New SMTPArgument("CSMTP::Mail() Ending"))

            Return mvarbSuccess

        End Function

        Public Function Mail(ByVal p_sTo As String, _
            ByVal p_sFrom As String, _
            ByVal p_sSubject As String, _
            ByVal p_sBody As String, _
            ByVal p_byAttachments As Collection, _
            ByVal p_sFileNames As String()) As Boolean


            Return Mail("", p_sTo, p_sFrom, p_sSubject, p_sBody, p_byAttachments, p_sFileNames)

        End Function


        Public Function Mail(ByVal MailServer As String, ByVal p_sTo As String, _
                             ByVal p_sFrom As String, _
                             ByVal p_sSubject As String, _
                             ByVal p_sBody As String, _
                             ByVal p_byAttachments As Collection, _
                             ByVal p_sFileNames As String()) As Boolean

            If p_sTo.Trim.Length = 0 Then
                Throw New Exception("Mail To address required")
            End If

            If p_sFrom.Trim.Length = 0 Then
                Throw New Exception("Mail From address required")
            End If

            ' The attachment overload rejects a missing or empty collection or name array before
            ' any connection is made.
            If p_byAttachments Is Nothing Then
                Throw New Exception("No attachments have been provided")
            End If

            If p_byAttachments.Count = 0 Then
                Throw New Exception("No attachments have been provided")
            End If
            If p_sFileNames Is Nothing Then
                Throw New Exception("No attachments have been provided")
            End If
            If p_sFileNames.Length = 0 Then
                Throw New Exception("No attachments have been provided")
            End If
            mvarbMime = True
            mvarbSuccess = False
            mvarbExit = False
            mvarmailState = MailCommands.mcCONN
            mvartcpClient = New TcpClient
            mvarnetworkData = New Byte(mvartcpClient.ReceiveBufferSize) {}
            mvarsTo = RemoveLineBreaks(p_sTo)
            mvarsRcpt = mvarsTo.Split(","c)
            mvariRcpt = 0

            If p_sFrom.IndexOf(":"c) >= 0 Then
                mvarsFrom = RemoveLineBreaks((p_sFrom.Split(":"c))(0))
                mvarsFromAlias = RemoveLineBreaks((p_sFrom.Split(":"c))(1))
            Else
                mvarsFrom = RemoveLineBreaks(p_sFrom)
                mvarsFromAlias = RemoveLineBreaks(p_sFrom)
            End If
            mvarsSubject = RemoveLineBreaks(p_sSubject)
            ' Same dot doubling as the plain-text overload.
            mvarsBody = Replace(vbCrLf & p_sBody, vbCrLf & ".", vbCrLf & "..").Substring(2)
            mvarHelo = mvarsFrom.Substring(mvarsFrom.IndexOf("@"c) + 1)
            ' The MIME text must be built before connecting, because mcSDAT sends mvarsMessageData
            ' as it stands.
            FormatMimeBody(p_byAttachments, p_sFileNames)

            If MailServer.Trim.Length = 0 Then
                'Attempt to locate a MX server on the destination domain
                Dim dns As New DnsLookupTools.DnsEx
                dns.SetDnsServers()

                Dim mxRecords() As MX_Record = Nothing
                Dim retCode As DnsReplyCode = dns.GetMXRecords(mvarsRcpt(0).Substring(mvarsRcpt(0).IndexOf("@"c) + 1).Trim, mxRecords)

                If (retCode = DnsReplyCode.NoError) Then
                    For Each mxRecord As MX_Record In mxRecords
                        Dim obTimeOut As IAsyncResult
                        Try

                            'Start the connection.
                            mvartcpClient.Connect(mxRecord.Host, MAIL_PORT)
                            mvarnetworkStream = mvartcpClient.GetStream()
                            'Check server for reply
                            obTimeOut = mvarnetworkStream.BeginRead(mvarnetworkData, 0, CHARACTERS_TO_RECEIVE, NetworkStreamDelegate, mvartcpClient)
                            'Start our timer
                            dbStartTime = Now
                            Do While mvarbExit = False
                                ' This overload has no Math.Abs, so a backward clock change
                                ' lengthens the wait instead of ending it.
                                If DateDiff(DateInterval.Second, dbStartTime, Now) > MAIL_TIMEOUT Then
                                    'we've been trying for too long...
                                    RaiseEvent ResponseReceived(Me, New SMTPArgument("CSMTP::Mail() Timed Out"))
                                    mvarbExit = True
                                End If
                                If Application.MessageLoop Then Application.DoEvents()
                                System.Threading.Thread.Sleep(10)
                            Loop

                            If obTimeOut.IsCompleted Then mvarnetworkStream.EndRead(obTimeOut)
                            mvarnetworkStream.Close()
                            mvartcpClient.Close()


                        Catch tcpEx As SocketException
                            Try : mvartcpClient.Close()
                            Catch : End Try
                            'A closed client cannot connect again; use a new one for the next MX host
                            mvartcpClient = New TcpClient
                            Continue For
                        End Try

                        Exit For

                    Next
                End If
            Else

                Dim obTimeOut As IAsyncResult
                Try

                    'Start the connection.
                    mvartcpClient.Connect(MailServer, MAIL_PORT)
                    mvarnetworkStream = mvartcpClient.GetStream()
                    'Check server for reply
                    obTimeOut = mvarnetworkStream.BeginRead(mvarnetworkData, 0, CHARACTERS_TO_RECEIVE, NetworkStreamDelegate, mvartcpClient)
                    'Start our timer
                    dbStartTime = Now
                    Do While mvarbExit = False
                        If DateDiff(DateInterval.Second, dbStartTime, Now) > MAIL_TIMEOUT Then
                            'we've been trying for too long...
                            RaiseEvent ResponseReceived(Me, New SMTPArgument("CSMTP::Mail() Timed Out"))
                            mvarbExit = True
                        End If
                        If Application.MessageLoop Then Application.DoEvents()
                        System.Threading.Thread.Sleep(10)
                    Loop

                    If obTimeOut.IsCompleted Then mvarnetworkStream.EndRead(obTimeOut)
                    mvarnetworkStream.Close()
                    mvartcpClient.Close()


                Catch tcpEx As SocketException
                    Try : mvartcpClient.Close()
                    Catch : End Try
                End Try
            End If

            Return mvarbSuccess

        End Function
#End Region

    End Class

End Namespace
