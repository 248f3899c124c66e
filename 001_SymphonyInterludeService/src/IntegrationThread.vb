Imports System.CodeDom.Compiler
Imports System.Data.SqlClient
Imports System.IO
Imports System.Linq
Imports System.Net.Security
Imports System.Net
Imports System.Reflection
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading
Imports System.Web.Services.Protocols
Imports System.Xml
Imports Symphony.Interlude.Service.Common
Imports Symphony.Interlude.Controller.SymphonyIS
Imports Symphony.Interlude.Controller.SymphonyIS.GCS
Imports Symphony.Interlude.Service.SymphonyIS.Phoenix
Imports System.Net.Mail
Imports Zalrano.Lea.Controls

''' <summary>
''' Runs background scanners that move dictation audio and job data between local folders and the
''' integration web service. Start launches an inbound scanner thread for every method, plus an
''' outbound thread when Method is "BIGHAND". Both threads share the inherited IsRunning and
''' IsPaused flags and the host URL field. Stop clears IsRunning so both loops can leave before
''' their threads are aborted.
''' </summary>
Public Class IntegrationThread
    Inherits BaseInterface

    ''' <summary>
    ''' Runs ScanForInboundFiles. StartScannerThread creates it and StopScannerThread aborts it and
    ''' releases the reference.
    ''' </summary>
    Private WorkerThread As System.Threading.Thread = Nothing
    ''' <summary>
    ''' Runs ScanForOutBoundJobRequest. It is created only when Method is "BIGHAND", so otherwise it
    ''' stays Nothing and StopScannerThread skips it.
    ''' </summary>
    Private WorkerThreadOutbound As System.Threading.Thread = Nothing

    ''' <summary>
    ''' Folder polled for inbound XML files. When this is blank, each "BIGHAND" inbound pass reports
    ''' an error instead of scanning.
    ''' </summary>
    Private mvarInputPath As String = ""
    ''' <summary>
    ''' Folder that receives return XML and downloaded attachments. ProcessCompletionRecord and
    ''' ExtractAttachmentFromRecord add a backslash when it does not end with one.
    ''' </summary>
    Private mvarOutputPath As String
    ''' <summary>
    ''' Job type passed to GetJobTemplateHeaders and CreateJobTicket.
    ''' </summary>
    Private mvarJobType As String
    ''' <summary>
    ''' Chooses which integration the scanner loops run. The loops compare it trimmed and
    ''' upper-cased, but StartScannerThread compares it as stored, so the outbound thread starts
    ''' only for the exact value "BIGHAND".
    ''' </summary>
    Private mvarMethod As String
    ''' <summary>
    ''' Field mapping table. LoadBHData keys it on its second column and looks up each XML column
    ''' name in it.
    ''' </summary>
    Private mvarFields As dsSettings.IntegrationFieldMappingDataTable
    ''' <summary>
    ''' This field and the three below supply the server, sender, subject and body settings;
    ''' EmailBigHandNotifactions uses the server, sender and subject for every notification mail.
    ''' </summary>
    Private mvarMailServer As String = ""
    Private mvarMailFrom As String = ""
    Private mvarMailSubject As String = ""
    Private mvarMailBody As String = ""
    Private mvarMapping As dsSettings
    ''' <summary>
    ''' Passed unchanged to CreateJobTicket with each new ticket.
    ''' </summary>
    Private mvarTZOffSet As String = ""

    Public Property InputPath() As String
        Get
            Return mvarInputPath
        End Get
        Set(ByVal Value As String)
            mvarInputPath = Value
        End Set
    End Property

    Public Property OutputPath() As String
        Get
            Return mvarOutputPath
        End Get
        Set(ByVal Value As String)
            mvarOutputPath = Value
        End Set
    End Property

    Public Property Fields() As dsSettings.IntegrationFieldMappingDataTable
        Get
            Return mvarFields
        End Get
        Set(ByVal Value As dsSettings.IntegrationFieldMappingDataTable)
            mvarFields = Value
        End Set
    End Property

    Public Property Method() As String
        Get
            Return mvarMethod
        End Get
        Set(ByVal Value As String)
            mvarMethod = Value
        End Set
    End Property

    Public Property JobType() As String
        Get
            Return mvarJobType
        End Get
        Set(ByVal Value As String)
            mvarJobType = Value
        End Set
    End Property

    Public Property MailServer() As String
        Get
            Return mvarMailServer
        End Get
        Set(ByVal Value As String)
            mvarMailServer = Value
        End Set
    End Property

    Public Property MailFrom() As String
        Get
            Return mvarMailFrom
        End Get
        Set(ByVal Value As String)
            mvarMailFrom = Value
        End Set
    End Property

    Public Property MailSubject() As String
        Get
            Return mvarMailSubject
        End Get
        Set(ByVal Value As String)
            mvarMailSubject = Value
        End Set
    End Property

    Public Property MailBody() As String
        Get
            Return mvarMailBody
        End Get
        Set(ByVal Value As String)
            mvarMailBody = Value
        End Set
    End Property

    Public Property TZOffSet() As String
        Get
            Return mvarTZOffSet
        End Get
        Set(ByVal Value As String)
            mvarTZOffSet = Value
        End Set
    End Property

    ''' <summary>
    ''' Waits up to 60 seconds for each worker to reach Stopped, polling every 55 ms, then aborts it
    ''' either way and drops the reference. Stop clears IsRunning first, so a loop that is waiting
    ''' notices within 500 ms and can finish on its own inside that window. After the timeout, Abort
    ''' raises ThreadAbortException in the worker, which each scanner catches so its Finally block
    ''' still resets the shared flags.
    ''' </summary>
    Private Sub StopScannerThread()
        Dim tmpstart As Date

        UpdateStatus("Stopping integration scanner", "")

        If Not WorkerThread Is Nothing Then
            tmpstart = Now
            While DateDiff(DateInterval.Second, tmpstart, Now) < 60
                If WorkerThread.ThreadState = Threading.ThreadState.Stopped Then
                    Exit While
                End If
                System.Threading.Thread.Sleep(55)
            End While
            WorkerThread.Abort()
            WorkerThread = Nothing
        End If
        If Not WorkerThreadOutbound Is Nothing Then
            tmpstart = Now
            While DateDiff(DateInterval.Second, tmpstart, Now) < 60
                If WorkerThreadOutbound.ThreadState = Threading.ThreadState.Stopped Then
                    Exit While
                End If
                System.Threading.Thread.Sleep(55)
            End While
            WorkerThreadOutbound.Abort()
            WorkerThreadOutbound = Nothing
        End If
        UpdateStatus("Stopped integration scanner", "")
    End Sub

    Private Sub StartScannerThread()

        ' Thread name is the service name with spaces turned into underscores, plus the site. Both
        ' threads receive the same name.
        Dim threadName As String = mvarServiceName.Replace(" ", "_") + "_INTEGRATION_SCANNER_" + mvarSite

        UpdateStatus("Starting integration scanner", "")
        ' Any earlier inbound thread is aborted before it is replaced, so repeated Start calls
        ' never leave two inbound scanners running.
        If Not (WorkerThread Is Nothing) Then
            WorkerThread.Abort()
        End If
        WorkerThread = New System.Threading.Thread(AddressOf ScanForInboundFiles)
        WorkerThread.Name = threadName
        WorkerThread.Start()
        ' Unlike the loops, this check does not trim or upper-case the method.
        Select Case mvarMethod
            Case "BIGHAND"
                If Not (WorkerThreadOutbound Is Nothing) Then
                    WorkerThreadOutbound.Abort()
                End If
                WorkerThreadOutbound = New System.Threading.Thread(AddressOf ScanForOutBoundJobRequest)
                WorkerThreadOutbound.Name = threadName
                WorkerThreadOutbound.Start()
        End Select

    End Sub

    ''' <summary>
    ''' Outbound loop. On each pass that is not paused, it fetches this site's outbound transactions
    ''' and hands each one to ProcessBHOutboundJobRequest. It then sleeps until the interval passes
    ''' or IsRunning is cleared. An error inside a pass is reported and the loop carries on; only an
    ''' abort or an error outside the pass ends it.
    ''' </summary>
    Private Sub ScanForOutBoundJobRequest()

        Dim localstart As Date
        Dim localstop As Date
        Dim tranlist As Array = Nothing

        'WebService Declaration
        Dim IntWS As New SymphonyIS.SymphonyIntegrationService
        mvarHostURL = mvarHostURL & IIf(mvarHostURL.EndsWith("/"), "", "/")
        IntWS.Url = mvarHostURL.Trim & "Web Services/SymphonyIntegrationService.asmx"

        Dim currtrans As SymphonyIS.TransactionItem = Nothing

        Try
            UpdateStatus("Notification Scanner", "Running Notification Scanner")

            ' Both scanner threads set this shared flag and both clear it in their Finally blocks.
            ' When either thread ends, the other thread's loop also stops at its next check.
            IsRunning = True

            While IsRunning
                Try
                    Select Case mvarMethod.Trim.ToUpper
                        Case "BIGHAND"
                            If Not (IsPaused) Then
                                UpdateStatus("integration Scanner", "checking for Outbound jobs")
                                tranlist = IntWS.GetTransactionList(mvarSAK, mvarSite, "BIGHAND", "OUTBOUND", 0)

                                If tranlist.Length > 0 Then
                                    ' Each transaction is handled in turn.
                                    ' ProcessBHOutboundJobRequest deletes it only on success, so
                                    ' failed ones come back on the next pass.
                                    For Each currtrans In tranlist
                                        ProcessBHOutboundJobRequest(currtrans, mvarOutputPath, IntWS)
                                    Next
                                End If
                                UpdateStatus("integration Scanner", "Outbound jobs processed")
                            End If
                        Case Else

                    End Select
                Catch ex As Exception
                    RaiseOnError("integration Scanner", ex.ToString)
                End Try

                localstop = Now
                ' localstart only feeds the status text below. The wait itself is measured from
                ' localstop.
                localstart = Now.AddSeconds(mvarInterval)

                UpdateStatus("integration Scanner", "waiting for next scan at " & localstart.ToString("MM/dd/yyyy hh:mm:ss ttt"))

                ' wait for the interval before running the query again
                While DateDiff(DateInterval.Second, localstop, Now) < Interval And IsRunning = True
                    System.Threading.Thread.Sleep(500)
                End While
            End While

            UpdateStatus("integration Scanner", "Stopped")
        Catch sex As Threading.ThreadAbortException
        Catch ex As Exception
            RaiseOnError("integration Scanner", ex.ToString)
        Finally
            IsRunning = False
            IsPaused = False
            UpdateStatus("integration Scanner", "Stopped")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the transaction's record and resolves its external ID from the job number and
    ''' sub-number. Owner "JOB_TICKETS" writes a completion file; any other owner downloads the
    ''' attachment and writes a return XML. The transaction is deleted only when that step succeeds,
    ''' so failures are retried on later passes. A missing or empty record deletes the transaction
    ''' at once, since there is nothing to process.
    ''' </summary>
    Private Sub ProcessBHOutboundJobRequest(transitem As SymphonyIS.TransactionItem, destfolder As String, ByRef SymWS As SymphonyIS.SymphonyIntegrationService)

        Dim tmpds As DataSet = SymWS.GetTransactionRecord(mvarSAK, mvarSite, transitem)
        Dim bhid As String
        Dim roWork As DataRow
        Dim issuccess As Boolean = False

        ' When the data set is not Nothing, it is expected to contain at least one table.
        If Not (tmpds Is Nothing) AndAlso tmpds.Tables(0).Rows.Count > 0 Then
            roWork = tmpds.Tables(0).Rows(0)
            bhid = ""
            ' Single quotes in the job numbers are doubled before the call, so "12'A" is sent as
            ' "12''A".
            bhid = SymWS.GetBigHandID(mvarSAK, mvarSite, roWork("JOB_NO").ToString.Trim.Replace("'", "''"), roWork("JOB_SUB_NO").ToString.Trim.Replace("'", "''"))

            If transitem.TRAN_OWNER.Trim.Equals("JOB_TICKETS") Then
                issuccess = ProcessCompletionRecord(bhid)
            Else
                issuccess = ExtractAttachmentFromRecord(bhid, roWork("FILE_LOCATION").ToString.Trim(), roWork("FILE_NAME").ToString.Trim())
            End If
            If issuccess = True Then
                SymWS.DeleteTransactionRecord(mvarSAK, mvarSite, transitem)
            End If
        Else
            SymWS.DeleteTransactionRecord(mvarSAK, mvarSite, transitem)
        End If

    End Sub

    ''' <summary>
    ''' Writes an indented XML file whose single BigHandReturnFile element carries the ID as its
    ''' UniqueID attribute. With ID "ABC123" and output folder "C:\Out", the file is
    ''' "C:\Out\ABC123.XML". Only an IOException returns False. Other exceptions reach the outbound
    ''' loop, which reports them and leaves the transaction for retry.
    ''' </summary>
    Private Function ProcessCompletionRecord(BigHandID As String) As Boolean

        Dim returnxml As XmlWriterSettings = New XmlWriterSettings()
        Dim Exportfile As String = ""
        ' GetFileName keeps only the last path segment, so an ID such as "a\b" produces "b.XML".
        Dim ExportName As String = Path.GetFileName(BigHandID & ".XML")

        If mvarOutputPath.EndsWith("\") Then
            Exportfile = mvarOutputPath & ExportName
        Else
            Exportfile = mvarOutputPath & "\" & ExportName
        End If

        returnxml.Indent = True
        returnxml.NewLineOnAttributes = True
        Try
            Using xmlw As XmlWriter = XmlWriter.Create(Exportfile, returnxml)
                xmlw.WriteStartDocument()
                xmlw.WriteStartElement("BigHandReturnFile")
                xmlw.WriteStartAttribute("UniqueID")
                xmlw.WriteValue(BigHandID)
                xmlw.WriteEndAttribute()
                xmlw.WriteEndElement()
                xmlw.WriteEndDocument()
                xmlw.Flush()
            End Using
        Catch ex As System.IO.IOException
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Downloads a server-side file in chunks into the output folder under its own file name. It
    ''' then writes a return XML beside it with the same base name and an .XML extension. The chunk
    ''' size comes from the service, falling back to 16 KB when that value is not positive. An
    ''' IOException returns False; other exceptions go up to the outbound loop.
    ''' </summary>
    Private Function ExtractAttachmentFromRecord(BigHandID As String, AttachmentPath As String, FileName As String) As Boolean

        Dim returnxml As XmlWriterSettings = New XmlWriterSettings()
        Dim ExportfileXML As String = ""
        Dim Exportfilewav As String = ""
        ' AttachmentPath is joined directly to the name, so it must already end with a separator.
        Dim AttachedFile As String = AttachmentPath & FileName
        Dim LocalFileName As String = Path.GetFileName(FileName)

        Dim fileread As Long = 0
        Dim tmpbyte As Array = Nothing
        Dim tmpcount As Long = 0

        Dim IntWS As New SymphonyIS.SymphonyIntegrationService
        ' Relies on the outbound loop having already given mvarHostURL its trailing slash.
        IntWS.Url = mvarHostURL.Trim & "Web Services/SymphonyIntegrationService.asmx"

        Dim sizeforeachrequest As Long = IntWS.GetMaxRequestLength(mvarSAK)
        Dim sizeoffile As Long = IntWS.GetFileSize(mvarSAK, AttachedFile)

        If mvarOutputPath.EndsWith("\") Then
            Exportfilewav = mvarOutputPath & LocalFileName
            ' The name must contain a dot: "memo.wav" gives "memo.XML". With no dot, LastIndexOf
            ' returns -1 and Substring throws.
            ExportfileXML = mvarOutputPath & LocalFileName.Substring(0, LocalFileName.LastIndexOf(".")) & ".XML"
        Else
            Exportfilewav = mvarOutputPath & "\" & LocalFileName
            ExportfileXML = mvarOutputPath & "\" & LocalFileName.Substring(0, LocalFileName.LastIndexOf(".")) & ".XML"
        End If


        If sizeforeachrequest <= 0 Then sizeforeachrequest = ((16 * 1024))

        Try

            ' Stops once the byte total reaches the size reported by the service, or when the
            ' service returns Nothing.
            While tmpcount < sizeoffile
                tmpbyte = IntWS.RetrieveChuckAttachedFile(mvarSAK, AttachedFile, sizeforeachrequest, fileread)
                If tmpbyte Is Nothing Then Exit While
                ' On the first chunk, any existing copy is replaced by an empty file. This keeps
                ' bytes from an earlier, longer download from remaining at the end.
                If fileread = 0 Then
                    If System.IO.File.Exists(Exportfilewav) Then System.IO.File.Delete(Exportfilewav)
                    System.IO.File.Create(Exportfilewav).Close()
                End If
                ' The file is reopened for every chunk and written at the running offset. With
                ' 16384-byte chunks, the third write starts at byte 32768.
                Dim fs As New System.IO.FileStream(Exportfilewav, FileMode.Open, FileAccess.ReadWrite, FileShare.Read)
                fs.Seek(fileread, SeekOrigin.Begin)
                fs.Write(tmpbyte, 0, tmpbyte.Length)
                fs.Close()

                'Increment read positions
                fileread = fileread + tmpbyte.Length
                ' fileread is the offset requested from the service and tmpcount is compared with
                ' the total size. Both advance by the same amount.
                tmpcount = tmpcount + tmpbyte.Length

            End While

            returnxml = New XmlWriterSettings()
            returnxml.Indent = True
            returnxml.NewLineOnAttributes = True
            Using xmlw As XmlWriter = XmlWriter.Create(ExportfileXML, returnxml)
                xmlw.WriteStartDocument()
                xmlw.WriteStartElement("BigHandReturnFile")
                xmlw.WriteStartAttribute("UniqueID")
                xmlw.WriteValue(BigHandID)
                xmlw.WriteEndAttribute()
                xmlw.WriteEndElement()
                xmlw.WriteEndDocument()
                xmlw.Flush()
            End Using

            ' Errors while disposing are ignored, so they cannot turn a finished download into a
            ' failure.
            Try

                IntWS.Dispose()
                GC.Collect()
            Catch ex As Exception

            End Try

        Catch ex As System.IO.IOException
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Inbound loop. After a one-second delay it runs a pass on each interval: "BIGHAND" scans the
    ''' input folder and "RENRILIO" polls vendor jobs, while other methods only wait. Waiting,
    ''' pausing and error reporting match the outbound loop. An abort is caught quietly, and Finally
    ''' resets the shared flags.
    ''' </summary>
    Private Sub ScanForInboundFiles()
        Dim localstart As Date
        Dim localstop As Date

        Try
            'Begin Processing events
            Try
                System.Threading.Thread.Sleep(1000)

                UpdateStatus("Notification Scanner", "Running Notification Scanner")

                IsRunning = True

                While IsRunning

                    Try
                        Select Case mvarMethod.Trim.ToUpper
                            Case "BIGHAND"
                                If mvarInputPath.Trim.Length = 0 Then
                                    RaiseOnError("integration Scanner", "Input folder required")
                                    ' Exit Select skips the scan but still waits the full
                                    ' interval, so the error repeats on every pass until an input
                                    ' folder is set.
                                    Exit Select
                                End If
                                If Not (IsPaused) Then
                                    UpdateStatus("integration Scanner", "checking target folder")
                                    CheckForBHInput(mvarInputPath)
                                    UpdateStatus("integration Scanner", "target folder checked")
                                End If
                            Case "RENRILIO"
                                If Not (IsPaused) Then
                                    UpdateStatus("integration Scanner", "Started Check of Symphony for Renrilio GCS Jobs")
                                    CheckForRenrilioGCSJobs()
                                    UpdateStatus("integration Scanner", "Completed Check of Symphony for Renrilio GCS Jobs")
                                End If
                        End Select
                    Catch ex As Exception
                        RaiseOnError("integration Scanner", ex.ToString)
                    End Try

                    localstop = Now
                    localstart = Now.AddSeconds(mvarInterval)

                    UpdateStatus("integration Scanner", "waiting for next scan at " & localstart.ToString("MM/dd/yyyy hh:mm:ss ttt"))

                    ' wait for the interval before running the query again
                    While DateDiff(DateInterval.Second, localstop, Now) < Interval And IsRunning = True
                        System.Threading.Thread.Sleep(500)
                    End While
                End While

                UpdateStatus("integration Scanner", "Stopped")
            Catch sex As Threading.ThreadAbortException
            End Try
        Finally
            IsRunning = False
            IsPaused = False
            UpdateStatus("integration Scanner", "Stopped")
        End Try

    End Sub

    ''' <summary>
    ''' Uploads a local file to the service in chunks. The destination folder is given by path, and
    ''' the file keeps its local name after the last backslash. Each chunk is sent with its write
    ''' offset. A refused chunk is resent after rewinding the stream, and any exception returns
    ''' False at once. An empty file sends nothing and returns True.
    ''' </summary>
    Private Function UploadTargetFile(path As String, filename As String) As Boolean

        ' The certificate callback is set process-wide on ServicePointManager, so it affects every
        ' HTTPS call in the service, not just this upload.
        ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate


        'Instance of the Symphony service
        Dim IntWS As New SymphonyIS.SymphonyIntegrationService
        mvarHostURL = mvarHostURL & IIf(mvarHostURL.EndsWith("/"), "", "/")
        IntWS.Url = mvarHostURL.Trim & "Web Services/SymphonyIntegrationService.asmx"

        Dim cookieJar As New CookieContainer()
        IntWS.CookieContainer = cookieJar

        Dim writepos As Long = 0
        Dim readpos As Long = 0

        Dim sizeforeachrequest As Long = IntWS.GetMaxRequestLength(mvarSAK)

        If sizeforeachrequest <= 0 Then sizeforeachrequest = ((16 * 1024))

        Const maxretry As Integer = 10
        Dim hasretried As Integer = 0
        Dim issuccess As Boolean = True

        Dim filecontents() As Byte
        ' Buffer holds exactly one request; ReDim takes the upper bound, so the size minus one.
        ReDim filecontents(sizeforeachrequest - 1)

        ' get the file size
        Dim TargetFI As System.IO.FileInfo = New System.IO.FileInfo(filename)
        Dim flength As Long = TargetFI.Length
        Dim bitcount As Integer

        Using sage As System.IO.FileStream = New System.IO.FileStream(filename, IO.FileMode.Open, IO.FileAccess.Read)
            sage.Position = writepos
            Do
                bitcount = sage.Read(filecontents, 0, sizeforeachrequest)
                ' A short read shrinks the buffer to the bytes actually read. For a 40000-byte
                ' file in 16384-byte chunks, the reads return 16384, 16384 and 7232; the next read
                ' returns 0, giving an empty array that ends the loop below.
                If bitcount <> filecontents.Length Then
                    sizeforeachrequest = bitcount
                    Dim lastfc() As Byte
                    ReDim lastfc(bitcount - 1)
                    Array.Copy(filecontents, lastfc, bitcount)
                    filecontents = lastfc
                End If

                ' An empty buffer means end of file, and the upload counts as successful.
                If filecontents.Length = 0 Then Exit Do

                Try

                    If IntWS.AppendChunkToClientFile(mvarSAK, path, filename.Substring(filename.LastIndexOf("\") + 1), filecontents, writepos) Then
                        writepos = writepos + bitcount
                    Else
                        ' Rewinding by the chunk length makes the next Read return the same bytes,
                        ' while writepos stays unchanged.
                        sage.Position = sage.Position - bitcount
                        ' Interlocked.Increment returns the new count and Max picks it, so the
                        ' upload is abandoned on the tenth refusal. The count covers the whole
                        ' file, not each chunk separately.
                        If System.Math.Max(Interlocked.Increment(hasretried), hasretried - 1) >= maxretry Then
                            sage.Close()
                            issuccess = False
                            Exit Do
                        End If
                    End If
                Catch ex As Exception
                    issuccess = False
                    Exit Do
                End Try

                If bitcount <= 0 Then Exit Do
            Loop
        End Using

        Return issuccess

    End Function

    ''' <summary>
    ''' Re-encodes a WAV file to MP3 by copying buffers of the writer's OptimalBufferSize. It stops
    ''' when the stream length is reached or a read returns 0. Any error is reported and returns
    ''' False, and LoadBHData then uploads the WAV instead. A failure mid-copy still closes the
    ''' writer, so a partial MP3 can remain on disk.
    ''' </summary>
    Private Function ConvertWAVToMP3(wavfile As String, mp3file As String) As Boolean

        Dim returnval As Boolean = True
        ' The writer is given this fixed format rather than one taken from the input file.
        Dim inWaveWriter As Zalrano.Lea.Controls.Media.WaveLib.WaveFormat = New Zalrano.Lea.Controls.Media.WaveLib.WaveFormat(44100, 16, 2)
        Dim inWaveStream As Zalrano.Lea.Controls.Media.WaveStream = Nothing
        Dim outMp3Writer As Zalrano.Lea.Controls.Media.AudioWriter = Nothing

        Try
            inWaveStream = New Zalrano.Lea.Controls.Media.WaveStream(wavfile)

            Try
                outMp3Writer = New Zalrano.Lea.Controls.Media.Mp3Writer(New FileStream(mp3file, IO.FileMode.Create), inWaveWriter)

                Dim readlen As Long
                Dim buff As Byte() = New Byte(outMp3Writer.OptimalBufferSize - 1) {}
                Dim len As Integer = 0
                readlen = 0
                Dim wavsize As Long = inWaveStream.Length

                Try
                    Do While readlen < wavsize
                        len = inWaveStream.Read(buff, 0, buff.Length)
                        If len = 0 Then
                            Exit Do
                        End If
                        CType(outMp3Writer, System.IO.BinaryWriter).Write(buff, 0, len)
                        readlen = readlen + len
                    Loop
                Catch ex As Exception
                    RaiseOnError("Integration Thread", ex.Message)
                    returnval = False
                End Try

                CType(outMp3Writer, System.IO.BinaryWriter).Close()

            Catch ex As Exception
                RaiseOnError("Integration Thread", ex.Message)
                If Not (outMp3Writer Is Nothing) Then
                    CType(outMp3Writer, System.IO.BinaryWriter).Close()
                End If
                outMp3Writer = Nothing
                returnval = False
            End Try


            inWaveStream.Close()
            inWaveStream = Nothing
        Catch ex As Exception
            RaiseOnError("Integration Thread", ex.Message)
            returnval = False
            If Not (outMp3Writer Is Nothing) Then CType(outMp3Writer, System.IO.BinaryWriter).Close()
            If Not (inWaveStream Is Nothing) Then inWaveStream.Dispose()
        End Try


        Return returnval
    End Function

    ''' <summary>
    ''' Handles one inbound XML file and its WAV of the same name. It validates the XML, copies
    ''' mapped values into the job template fields, converts the audio to MP3 when possible, and
    ''' uploads it. It then creates the job ticket and deletes the local files. Returns True only
    ''' when a ticket is created. On any failure the files stay in place, so the next scan tries
    ''' again.
    ''' </summary>
    Private Function LoadBHData(filename As String) As Boolean

        Dim issuccess As Boolean = False
        Dim dscollect As System.Data.DataSet
        Dim bhdatacolumn As DataColumn
        Dim cookieJar As New CookieContainer()
        Dim IntWS As SymphonyIS.SymphonyIntegrationService
        Dim BHWavDateFile As String
        Dim BHXMLDataFile As String
        Dim jobfields As SymphonyIS.JobHeaderInfoItem()
        Dim jobfile As String
        Dim jdata As JobHeaderInfoItem
        Dim mp3file As String
        Dim createdsucccess As String
        Dim defaultcols(1) As DataColumn

        Try


            ' Upper-cased file name without its extension. "C:\In\d123.xml" gives "D123", which
            ' becomes the upload folder.
            BHXMLDataFile = filename.Substring(filename.LastIndexOf("\") + 1).ToUpper.Replace(".XML", "")
            ' Upper-cases the whole path before swapping the extension, so "C:\In\d123.xml" gives
            ' "C:\IN\D123.WAV". This works because Windows paths ignore case.
            BHWavDateFile = filename.ToUpper.Replace(".XML", ".WAV")


            If Not System.IO.File.Exists(BHWavDateFile) Then
                RaiseOnError("Integration Thread", "There is not WAV file associated with this XML document")
                Return False
            End If

            dscollect = New System.Data.DataSet

            dscollect.ReadXml(filename)
            If dscollect.Tables.Count = 0 Then Throw New System.Exception("No tables in XML files")
            If dscollect.Tables(0).Rows.Count = 0 Then Throw New System.Exception("No rows in XML files")
            ' The first table must have exactly 14 columns.
            If Not dscollect.Tables(0).Columns.Count = 14 Then Throw New System.Exception("XML file does not contain correct number of columns")

            For Each bhdatacolumn In dscollect.Tables(0).Columns
                ' Each column name need only appear somewhere inside this string, so both
                ' "DOCUMENTTYPE" and "WAVFILENAME" pass within the joined text.
                If "JOBDATE/AUTHOR/DEPARTMENT/SECRETARY/MATTER/FILEREF/WORKTYPE/DOCUMENTTYPEWAVFILENAME/LENGTH/UNIQUEID/PRIORITY/AUTHORREF/DUEBYDATE".IndexOf(bhdatacolumn.ColumnName.Trim.ToUpper) < 0 Then
                    Throw New System.Exception("XML file is not formatted correctly")
                End If
            Next

            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate

            IntWS = New SymphonyIS.SymphonyIntegrationService


            cookieJar = New CookieContainer()
            IntWS.CookieContainer = cookieJar

            'Get Template Defination for Job Ticket
            defaultcols(0) = mvarFields.Columns(1)
            ' Rows.Find below searches on this column's value, so the XML column names must match
            ' the values stored there.
            mvarFields.PrimaryKey = defaultcols


            mvarHostURL = mvarHostURL & IIf(mvarHostURL.EndsWith("/"), "", "/")
            IntWS.Url = mvarHostURL.Trim & "Web Services/SymphonyIntegrationService.asmx"
            ' These template headers are filled in below and then passed unchanged to
            ' CreateJobTicket.
            jobfields = IntWS.GetJobTemplateHeaders(mvarSAK, mvarSite, mvarJobType)

            For Each bhdatacolumn In dscollect.Tables(0).Columns
                ' Columns with no mapping row, or with a blank Mapping, leave the template
                ' untouched.
                Dim resrow As dsSettings.IntegrationFieldMappingRow = mvarFields.Rows.Find(bhdatacolumn.ColumnName)

                If Not (resrow Is Nothing) Then
                    If resrow.Mapping.Trim.Length > 0 Then
                        'find mapped field, get its type and value
                        For Each jdata In jobfields
                            ' Field names are compared without case, and Exit For stops at the
                            ' first match.
                            If jdata.Field.ToUpper.Equals(resrow.Mapping.ToUpper) Then
                                'found field matching

                                Select Case "JOBDATE/DUEBYDATE".IndexOf(resrow.Field.ToUpper)
                                    Case -1
                                        jdata.Value = dscollect.Tables(0).Rows(0)(resrow.Field).ToString
                                    Case Else
                                        If dscollect.Tables(0).Rows(0)(resrow.Field).ToString.Trim.Length > 0 Then
                                            jdata.Value = CDate(dscollect.Tables(0).Rows(0)(resrow.Field).ToString.Replace("T", " "))
                                        Else
                                            ' An empty JOBDATE becomes the current time, and an
                                            ' empty DUEBYDATE becomes four hours from now.
                                            If "JOBDATE".IndexOf(resrow.Field.ToUpper) >= 0 Then
                                                jdata.Value = Now.ToString
                                            Else
                                                jdata.Value = Now.AddHours(4).ToString
                                            End If
                                        End If
                                End Select

                                Exit For
                            End If
                        Next
                    End If
                End If
            Next

            'Upload the document to Symphony Job
            jobfile = BHWavDateFile
            mp3file = BHWavDateFile.ToUpper.Replace(".WAV", ".MP3")

            ' If conversion fails, the WAV is uploaded in its place, while mp3file still names the
            ' MP3 path for the cleanup below.
            If ConvertWAVToMP3(BHWavDateFile, mp3file) Then
                jobfile = mp3file
            End If

            ' If the upload fails, nothing is reported and the method returns False, leaving the
            ' files for the next scan.
            If UploadTargetFile(BHXMLDataFile, jobfile) Then

                ' A non-empty result means the ticket was created. Nothing or an empty string
                ' raises the service's last error, which is reported and emailed below.
                createdsucccess = IntWS.CreateJobTicket(mvarSAK, mvarSite, mvarJobType, jobfields, mvarTZOffSet)

                If Not (createdsucccess Is Nothing) Then
                    If createdsucccess.Length > 0 Then
                        ' The XML goes first: left behind, it would be found and ticketed again.
                        Try
                            System.IO.File.Delete(filename)
                            System.IO.File.Delete(BHWavDateFile)
                            ' File.Delete raises no error for a missing file, so this line also
                            ' works when no MP3 was written. An IOException from any delete is
                            ' ignored, and the result stays True.
                            System.IO.File.Delete(mp3file)
                        Catch ex As System.IO.IOException

                        End Try
                        issuccess = True
                    Else
                        Throw New System.Exception(IntWS.GetLastError(mvarSAK))
                    End If
                Else
                    Throw New System.Exception(IntWS.GetLastError(mvarSAK))
                End If

            End If

        Catch ex As System.Exception
            RaiseOnError("Integration Thread", ex.Message & " (" & filename & ")")
            ' Every failure mails the notification list. An exception from the mailing itself
            ' propagates to the caller.
            EmailBigHandNotifactions(ex.Message)
        End Try

        Return issuccess

    End Function

    ''' <summary>
    ''' Calls LoadBHData for each *.xml file in the folder and ignores its result, so files that
    ''' fail stay for the next pass. An IOException, whether from listing or from processing, ends
    ''' this pass early with a status message.
    ''' </summary>
    Private Sub CheckForBHInput(path As String)

        Dim mp3files As String()
        Dim mp3file As String

        Try
            mp3files = IO.Directory.GetFiles(path, "*.xml")

            If mp3files.Length > 0 Then

                Try

                    For Each mp3file In mp3files
                        LoadBHData(mp3file)
                    Next
                Catch sysex As IO.IOException
                    UpdateStatus("integration Scanner", sysex.Message)
                    Exit Sub
                End Try

            End If
        Catch sysex As IO.IOException
            UpdateStatus("integration Scanner", sysex.Message)
            Exit Sub
        End Try
        Try
            GC.Collect()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds a message from a fixed header and the error text, then fetches the "BIGHAND"
    ''' notification recipients from the service. It sends one mail per recipient through the SMTP
    ''' client, using the configured server, sender and subject. An empty list sends nothing.
    ''' </summary>
    Private Sub EmailBigHandNotifactions(mssg As String)

        ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate

        Dim IntWS As New SymphonyIS.SymphonyIntegrationService
        Dim cookieJar As New CookieContainer()


        Dim emaillist As Array = Nothing
        Dim emailaddress As NotificationItem = Nothing
        Dim mymail As Symphony.Interlude.Service.Communications.SMTPClient.SMTP
        Dim mssgbuilder As New System.Text.StringBuilder

        mssgbuilder.AppendFormat("The following is an automatic notification ")
        mssgbuilder.AppendFormat("from the Symphony Interlude BIGHAND integration module:")
        mssgbuilder.Append(vbNewLine)
        mssgbuilder.AppendFormat("{0} {1}", mssg, vbNewLine)

        mvarHostURL = mvarHostURL & IIf(mvarHostURL.EndsWith("/"), "", "/")
        IntWS.Url = mvarHostURL.Trim & "Web Services/SymphonyIntegrationService.asmx"

        cookieJar = New CookieContainer()
        IntWS.CookieContainer = cookieJar

        emaillist = IntWS.GetNotifactionEmails(mvarSAK, mvarSite, "BIGHAND")

        For Each emailaddress In emaillist
            mymail = New Symphony.Interlude.Service.Communications.SMTPClient.SMTP
            mymail.Mail(mvarMailServer, emailaddress.EMAIL.ToString.Trim, mvarMailFrom, mvarMailSubject, mssgbuilder.ToString.Trim)
            mymail.Dispose()
        Next

    End Sub

#Region "Renrilio GCS Routine"

    ''' <summary>
    ''' Linear search of the mapped status rows for a vendor status name, trimmed and
    ''' case-insensitive. It returns 0 when no row matches, and the caller treats 0 as "skip the
    ''' vendor update".
    ''' </summary>
    Private Function GetGCSStatus(ByRef gcsstatuslist As GCS.MappedStatusDataTable, status As String) As Integer

        Dim returnval As Integer = 0

        For Each gstat As GCS.MappedStatusRow In gcsstatuslist
            If gstat.VendorStatus.Trim.ToUpper.Equals(status.Trim.ToUpper) Then
                returnval = gstat.StatusID
                Exit For
            End If
        Next

        Return returnval
    End Function

    ''' <summary>
    ''' Reverse lookup from status ID to vendor status text. It returns an empty string when no row
    ''' matches.
    ''' </summary>
    Private Function GetSymphonyStatus(ByRef gcsstatuslist As GCS.MappedStatusDataTable, status As Integer) As String

        Dim returnval As String = ""

        For Each gstat As GCS.MappedStatusRow In gcsstatuslist
            If gstat.StatusID.Equals(status) Then
                returnval = gstat.VendorStatus
                Exit For
            End If
        Next

        Return returnval
    End Function

    ''' <summary>
    ''' Loads the status mapping and the pending "GCS" transactions for all sites. For each
    ''' transaction, it reads the job record from the service and the vendor job data by numeric ID.
    ''' It then reconciles the status and updates both sides. Every branch deletes the transaction,
    ''' so each pending item is handled once whether or not its data was found.
    ''' </summary>
    Private Sub CheckForRenrilioGCSJobs()

        ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate


        'Instance of the Symphony service
        Dim IntWS As New SymphonyIS.SymphonyIntegrationService
        mvarHostURL = mvarHostURL & IIf(mvarHostURL.EndsWith("/"), "", "/")
        IntWS.Url = mvarHostURL.Trim & "Web Services/SymphonyIntegrationService.asmx"

        Dim cookieJar As New CookieContainer()
        IntWS.CookieContainer = cookieJar

        UpdateStatus("integration Scanner", "Retrieving field and status mapping information")
        Dim mapping As GCS = IntWS.GetGCSMapping(mvarSAK)

        If Not mapping Is Nothing Then
            'Check for pending transactions
            UpdateStatus("integration Scanner", "Retrieving pending transactions")
            ' Site "*" requests transactions for all sites, and the local standard time zone name
            ' is passed as the last argument.
            Dim pendingtrans() As TransactionItem = IntWS.GetTransactionList(mvarSAK, "*", mvarMethod.ToUpper, "GCS", System.TimeZone.CurrentTimeZone.StandardName)
            If Not pendingtrans Is Nothing Then
                Dim gcsrec As GCSVendorRecord
                Dim gcsjobdata As GCSJobRecord
                Dim gcsvendorstatus As Integer
                Dim symstatus As String

                'We now need to step through each pending request
                For Each trans As TransactionItem In pendingtrans
                    gcsrec = IntWS.GetGCSJobFromSymphony(mvarSAK, trans.TRAN_ROW.ToString)
                    If Not gcsrec Is Nothing Then

                        ' A non-numeric JobId skips the lookup and goes to the logging branch
                        ' below.
                        gcsjobdata = If(IsNumeric(gcsrec.JobId), IntWS.SelectGCSJobData(mvarSAK, CInt(gcsrec.JobId)), Nothing)
                        If Not gcsjobdata Is Nothing Then

                            symstatus = GetSymphonyStatus(mapping.MappedStatus, gcsjobdata.JobStatus)

                            'This is to make sure we do not revert a cancelled idjob to something else
                            If symstatus.Trim.ToUpper.Equals("CANCELLED") AndAlso Not symstatus.Trim.ToUpper.Equals(gcsrec.JobStatus.ToUpper) Then
                                gcsrec.JobStatus = symstatus
                            End If
                            ' Maps the reconciled status back to its ID. An unmapped status gives
                            ' 0, which skips the vendor update.
                            gcsvendorstatus = GetGCSStatus(mapping.MappedStatus, gcsrec.JobStatus.ToUpper)

                            'Update Symphony Information
                            IntWS.UpdateGCSJobInSymphony(mvarSAK, gcsrec.JobStatus, trans.TRAN_ROW.ToString, gcsjobdata.CostCenter, gcsjobdata.CompanyCode, gcsjobdata.ProjectCode)

                            If gcsvendorstatus > 0 AndAlso IsNumeric(gcsrec.JobId) Then
                                IntWS.UpdateGCSVendor(mvarSAK, CInt(gcsrec.JobId), gcsrec.CostEstimate, gcsrec.CostFinal, gcsvendorstatus, gcsrec.VendorJobId, gcsrec.JobPaymentDate, _
                                                      gcsrec.DeliveryDateEstimate, gcsrec.DeliveryDateActual, gcsrec.VendorNotes)
                            End If
                            IntWS.DeleteTransactionRecord(mvarSAK, trans.TRAN_SITE, trans)

                        Else
                            'Log Error For Symphony GCS Job Data
                            IntWS.LogEvent(mvarSAK, "*", IntWS.GetLastError(mvarSAK))
                            IntWS.DeleteTransactionRecord(mvarSAK, trans.TRAN_SITE, trans)
                        End If

                    Else
                        IntWS.DeleteTransactionRecord(mvarSAK, trans.TRAN_SITE, trans)
                    End If
                Next

            Else
                'No pending transactions.
                UpdateStatus("integration Scanner", IntWS.GetLastError(mvarSAK))
            End If
        Else
            'Can't find the mapping information
            UpdateStatus("integration Scanner", IntWS.GetLastError(mvarSAK))
        End If


    End Sub

#End Region

    Public Overrides Sub [Start]()
        ' Start only launches the threads; each loop sets IsRunning itself.
        StartScannerThread()
    End Sub

    Public Overrides Sub [Stop]()
        ' IsRunning is cleared first so both loops can leave their waits within half a second,
        ' before StopScannerThread waits up to 60 seconds per thread.
        IsRunning = False
        UpdateStatus("Stopping", "")
        StopScannerThread()
        UpdateStatus("Stopped", "")
    End Sub

End Class
