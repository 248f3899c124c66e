''' <summary>
''' BIGHAND inbound and outbound and RENRILIO GCS, each through an integration
''' row of the settings file. The first scan runs right after the start (the interval is 60 s).
''' </summary>
<TestFixture>
Public Class IntegrationTests

    ' The inbound scan upper-cases the whole path of the XML to find its WAV, and Linux paths are
    ' case-sensitive: the input folder's full path is upper case, under a root of its own.
    Private inputRoot As String
    ''' <summary>
    ''' Full path of the input folder, ending in "/", set fresh for each test.
    ''' </summary>
    Private inputFolder As String

    <SetUp>
    Public Sub MakeInputFolder()
        ' A dash-free upper-cased GUID keeps each run's root distinct and keeps the whole path
        ' upper case.
        inputRoot = "/INTERLUDE-TEST-" & Guid.NewGuid.ToString("N").ToUpper
        ' The trailing slash lets tests build file paths by plain concatenation, as at 310 and
        ' 312.
        inputFolder = inputRoot & "/IN/"
        Directory.CreateDirectory(inputFolder)
    End Sub

    <TearDown>
    Public Sub DeleteInputFolder()
        ' The recursive delete also removes anything the scans left behind, such as the XML the
        ' broken-XML test expects to stay.
        Directory.Delete(inputRoot, True)
    End Sub

    ''' <summary>A BIGHAND row for site MAIN, job type DICTATION, mailing through 127.0.0.1.</summary>
    Private Function AddBigHandRow(svc As ServiceHost, symphony As StandIn) As Guid
        ' The new id links this row to the field mappings the inbound test adds for it.
        Dim sisid As Guid = Guid.NewGuid
        ' The outbound test reads its return XML and downloaded MP3 from this folder.
        Dim output As String = Path.Combine(svc.Folder, "out")
        Directory.CreateDirectory(output)
        svc.Settings.IntegrationSiteInfo.AddIntegrationSiteInfoRow(sisid, "BIGHAND", "MAIN", "DICTATION", inputFolder, symphony.Url, StandIn.SAK, output,
                                                                  "127.0.0.1", "interlude@example.test", "BigHand import failed", "", "0")
        Return sisid
    End Function

    ''' <summary>A BigHand XML with the given fields (the 14 of a job unless told otherwise).</summary>
    Private Shared Function BigHandXml(Optional leaveOut As String = "") As String
        ' The 14 name/value pairs, written in this order as the children of one Job element.
        Dim fields()() As String = {
            New String() {"JOBDATE", "2024-03-01T09:30:00"}, New String() {"AUTHOR", "author@example.test"}, New String() {"DEPARTMENT", "Legal"},
            New String() {"SECRETARY", "asmith"}, New String() {"MATTER", "M-1234"}, New String() {"FILEREF", "F-99"}, New String() {"WORKTYPE", "Letter"},
            New String() {"DOCUMENTTYPE", "Correspondence"}, New String() {"WAVFILENAME", "BH1.WAV"}, New String() {"LENGTH", "3"},
            New String() {"UNIQUEID", "BH-0100"}, New String() {"PRIORITY", "1"}, New String() {"AUTHORREF", "AU"}, New String() {"DUEBYDATE", "2024-03-02T17:00:00"}}
        Dim sb As New System.Text.StringBuilder("<?xml version=""1.0""?>" & vbLf & "<BigHand>" & vbLf & "  <Job>" & vbLf)
        For Each f As String() In fields
            ' Skipping the element named by leaveOut writes 13 children; leaveOut "PRIORITY" trips
            ' the column-count check in the broken-XML test.
            If f(0) <> leaveOut Then sb.AppendFormat("    <{0}>{1}</{0}>{2}", f(0), f(1), vbLf)
        Next
        ' With the default "" no field is skipped, since no element name is empty.
        Return sb.Append("  </Job>" & vbLf & "</BigHand>" & vbLf).ToString
    End Function

    ''' <summary>A WAV of a 440 Hz tone, 16-bit stereo at 44100 Hz, the format the conversion reads.</summary>
    Private Shared Sub WriteWav(fileName As String, seconds As Integer)
        ' Sample frames: 44100 per second, so 3 seconds gives 132300 frames of 4 bytes each (two
        ' 16-bit channels). samples * 4 stays inside Integer only up to about 12000 seconds.
        Dim samples As Integer = 44100 * seconds
        Using w As New BinaryWriter(File.Create(fileName))
            w.Write(System.Text.Encoding.ASCII.GetBytes("RIFF"))
            ' The RIFF size counts the 36 header bytes after this field plus the data. For 3
            ' seconds that is 36 + 529200 = 529236.
            w.Write(36 + samples * 4)
            w.Write(System.Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            ' The fmt chunk is 16 bytes long, with format 1 (PCM) and 2 channels.
            w.Write(16)
            w.Write(CShort(1))
            w.Write(CShort(2))
            w.Write(44100)
            ' The byte rate is 44100 × 4 = 176400, followed by a block align of 4 and 16 bits per
            ' sample.
            w.Write(44100 * 4)
            w.Write(CShort(4))
            w.Write(CShort(16))
            w.Write(System.Text.Encoding.ASCII.GetBytes("data"))
            w.Write(samples * 4)
            For i As Integer = 0 To samples - 1
                ' An amplitude of 8000 stays well inside Short's range, and each sample is written
                ' to both channels.
                Dim v As Short = CShort(8000 * Math.Sin(2 * Math.PI * 440 * i / 44100))
                w.Write(v)
                w.Write(v)
            Next
        End Using
    End Sub

    <Test>
    Public Sub BigHandInboundIsMappedConvertedUploadedAndTicketed()
        Using symphony As New StandIn, svc As New ServiceHost
            symphony.Start()
            Dim sisid As Guid = AddBigHandRow(svc, symphony)
            ' Each pair maps an XML element to a job field; DEPARTMENT is given an empty target.
            For Each m As String() In {New String() {"UNIQUEID", "BIGHAND_ID"}, New String() {"AUTHOR", "REQUESTOR_EMAIL"}, New String() {"DUEBYDATE", "DUE_DATE"},
                                       New String() {"MATTER", "MATTER"}, New String() {"WORKTYPE", "WORKTYPE"}, New String() {"DEPARTMENT", ""}}
                svc.Settings.IntegrationFieldMapping.AddIntegrationFieldMappingRow(sisid, m(0), m(1))
            Next
            ' The scan lists "*.xml", which Linux matches by case.
            Dim xml As String = inputFolder & "BH1.xml"
            File.WriteAllText(xml, BigHandXml)
            ' The WAV takes the name given in the XML's WAVFILENAME element, in upper case like
            ' the path the scan builds.
            WriteWav(inputFolder & "BH1.WAV", 3)
            svc.Start()
            svc.WaitFor("TARGET FOLDER CHECKED", 120)
            svc.WaitFor("OUTBOUND JOBS PROCESSED", 120)

            Dim data As DataSet = symphony.Data
            ' Uploaded in 16 KB chunks (MaxRequestLength); the key is "<XML name>\<file name>", which
            ' on Linux holds whole paths, since they have no "\".
            Dim uploaded() As DataRow = data.Tables("FILES").Select("NAME LIKE '*BH1.MP3'")
            Assert.AreEqual(1, uploaded.Length, "uploaded MP3")
            Dim mp3() As Byte = Convert.FromBase64String(uploaded(0)("DATA").ToString)
            ' More than 32768 bytes means the file crossed at least three 16 KB chunks, and they
            ' were joined.
            Assert.Greater(mp3.Length, 2 * 16384)
            ' AndAlso binds tighter than OrElse, so this accepts either an MPEG frame sync (0xFF,
            ' then the top three bits set) or a leading "ID3" tag.
            Assert.IsTrue(mp3(0) = &HFF AndAlso (mp3(1) And &HE0) = &HE0 OrElse System.Text.Encoding.ASCII.GetString(mp3, 0, 3) = "ID3", "MP3 data")

            Dim job() As DataRow = data.Tables("JOB_TICKETS").Select("BIGHAND_ID = 'BH-0100'")
            Assert.AreEqual(1, job.Length, "new job ticket")
            Assert.AreEqual("MAIN", job(0)("SITE"))
            Assert.AreEqual("DICTATION", job(0)("JOB_TYPE"))
            Assert.AreEqual("1005", job(0)("JOB_NO"))
            Assert.AreEqual("author@example.test", job(0)("REQUESTOR_EMAIL"))
            Assert.AreEqual(New DateTime(2024, 3, 2, 17, 0, 0), CDate(job(0)("DUE_DATE")))
            ' Fields are found by the ticket's RGUID. ToDictionary throws on a duplicate FIELD, so
            ' each mapped field must be stored once.
            Dim fields = data.Tables("JOB_TICKET_FIELDS").Select("JOB_RGUID = '" & job(0)("RGUID").ToString & "'").ToDictionary(Function(r) r("FIELD").ToString, Function(r) r("VALUE").ToString)
            Assert.AreEqual("M-1234", fields("MATTER"))
            Assert.AreEqual("Letter", fields("WORKTYPE"))

            ' A successful import removes the XML, the WAV and the converted MP3 from the input
            ' folder.
            Assert.IsFalse(File.Exists(xml), "XML deleted")
            Assert.IsFalse(File.Exists(inputFolder & "BH1.WAV"), "WAV deleted")
            Assert.IsFalse(File.Exists(inputFolder & "BH1.MP3"), "MP3 deleted")
        End Using
    End Sub

    <Test>
    Public Sub BrokenBigHandXmlMailsTheNotificationListAndStays()
        Using symphony As New StandIn, smtp As New SmtpServer, svc As New ServiceHost
            symphony.Start()
            AddBigHandRow(svc, symphony)
            Dim xml As String = inputFolder & "BH2.xml"
            ' The XML has one element fewer than a job needs.
            File.WriteAllText(xml, BigHandXml(leaveOut:="PRIORITY"))
            WriteWav(inputFolder & "BH2.WAV", 1)
            svc.Start()
            svc.WaitFor("XML FILE DOES NOT CONTAIN CORRECT NUMBER OF COLUMNS", 120)
            ' The service logs the error in upper case; the mail carries the same text in mixed
            ' case.
            Dim mail As String = smtp.WaitFor("XML file does not contain correct number of columns")
            ' The outbound scan of the same row is done with the stand-in's data file before it is read.
            svc.WaitFor("OUTBOUND JOBS PROCESSED", 120)
            ' This address is not among the row's fields, so the mail's recipient list comes from
            ' somewhere other than the settings row.
            StringAssert.Contains("admin@example.test", mail)
            StringAssert.Contains("BigHand import failed", mail)
            ' The broken XML stays in the input folder, and no ticket is made from it.
            Assert.IsTrue(File.Exists(xml))
            Assert.AreEqual(0, symphony.Data.Tables("JOB_TICKETS").Select("BIGHAND_ID = 'BH-0100'").Length)
        End Using
    End Sub

    <Test>
    Public Sub BigHandOutboundWritesReturnXmlAndDownloadsAttachments()
        Using symphony As New StandIn, svc As New ServiceHost
            ' Small requests, so the attachment comes in several chunks.
            symphony.Edit(Sub(ds) ds.Tables("SETTINGS").Select("NAME = 'MaxRequestLength'")(0)("VALUE") = "32")
            symphony.Start()
            AddBigHandRow(svc, symphony)
            svc.Start()
            svc.WaitFor("OUTBOUND JOBS PROCESSED", 120)
            svc.WaitFor("TARGET FOLDER CHECKED", 120)

            Dim output As String = Path.Combine(svc.Folder, "out")
            Dim completion As New System.Xml.XmlDocument
            ' The return XML is named after the unique id it carries.
            completion.Load(Path.Combine(output, "BH-0001.XML"))
            Assert.AreEqual("BH-0001", completion.DocumentElement.GetAttribute("UniqueID"))
            Dim attachmentXml As New System.Xml.XmlDocument
            ' The attachment's XML is named by job type and number and carries its own unique id.
            attachmentXml.Load(Path.Combine(output, "DICTATION-1002.XML"))
            Assert.AreEqual("BH-0002", attachmentXml.DocumentElement.GetAttribute("UniqueID"))

            Dim data As DataSet = symphony.Data
            ' The stored key uses backslashes. The downloaded MP3 at 385 must equal it byte for
            ' byte, so the chunks must be joined in order.
            Dim stored As String = data.Tables("FILES").Select("NAME = 'ATTACHMENTS\1002\DICTATION-1002.MP3'")(0)("DATA").ToString
            Assert.Greater(Convert.FromBase64String(stored).Length, 64)
            CollectionAssert.AreEqual(Convert.FromBase64String(stored), File.ReadAllBytes(Path.Combine(output, "DICTATION-1002.MP3")))
            ' No BIGHAND rows left shows that the outbound transactions were dropped once handled.
            Assert.AreEqual(0, data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'BIGHAND'").Length)
        End Using
    End Sub

    ''' <summary>
    ''' The web service is down at the first scan: the error is reported, and both scans run again
    ''' at the next interval, once it is up.
    ''' </summary>
    <Test>
    Public Sub ScansOutliveAWebServiceThatIsDown()
        Using symphony As New StandIn, svc As New ServiceHost
            AddBigHandRow(svc, symphony)
            svc.Start()
            svc.WaitFor("CONNECTION REFUSED", 60)
            ' The inbound scan still reaches its end message despite the error.
            svc.WaitFor("TARGET FOLDER CHECKED", 60)
            ' Starting now lets the next interval's scans reach the web service.
            symphony.Start()
            svc.WaitFor("OUTBOUND JOBS PROCESSED", 120)
            ' An empty BIGHAND log shows that the outbound scan ran in full once the service was
            ' up.
            Assert.AreEqual(0, symphony.Data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'BIGHAND'").Length)
        End Using
    End Sub

    <Test>
    Public Sub RenrilioGcsTransactionsUpdateJobAndVendorAndAreDeleted()
        Using symphony As New StandIn, svc As New ServiceHost
            ' A second GCS job, cancelled at GCS while Symphony has it in progress.
            symphony.Edit(Sub(ds)
                              Dim ticket As DataRow = ds.Tables("JOB_TICKETS").NewRow
                              ticket("RGUID") = "00000000-0000-0000-0000-00000000b005"
                              ticket("SITE") = "MAIN"
                              ticket("JOB_NO") = "1005"
                              ticket("JOB_SUB_NO") = "0"
                              ticket("JOB_TYPE") = "TRANSLATION"
                              ticket("STATUS") = "IN PROGRESS"
                              ticket("GCS_JOB_ID") = "502"
                              ds.Tables("JOB_TICKETS").Rows.Add(ticket)
                              Dim gcs As DataRow = ds.Tables("GCS_JOBS").NewRow
                              gcs("JobId") = "502"
                              ' Status 4 is the cancelled state, per the comment at 476.
                              gcs("JobStatus") = "4"
                              gcs("CostCenter") = "CC-200"
                              gcs("CompanyCode") = "ACME"
                              gcs("ProjectCode") = "PRJ-8"
                              ds.Tables("GCS_JOBS").Rows.Add(gcs)
                              Dim tran As DataRow = ds.Tables("TRANS_LOG").NewRow
                              tran("ID") = "10"
                              tran("TRANID") = "00000000-0000-0000-0000-000000000010"
                              tran("TRAN_SITE") = "MAIN"
                              tran("TRAN_SERVICE") = "RENRILIO"
                              tran("TRAN_OWNER") = "JOB_TICKETS"
                              tran("TRAN_ROW") = "00000000-0000-0000-0000-00000000b005"
                              tran("TRAN_TYPE") = "GCS"
                              tran("TRAN_QUEUED") = "2024-01-05T11:01:00"
                              tran("ATTEMPTS") = "0"
                              ds.Tables("TRANS_LOG").Rows.Add(tran)
                              ' Queued first, a job whose GCS id is not a number.
                              ticket = ds.Tables("JOB_TICKETS").NewRow
                              ticket("RGUID") = "00000000-0000-0000-0000-00000000b006"
                              ticket("SITE") = "MAIN"
                              ticket("JOB_NO") = "1006"
                              ticket("JOB_SUB_NO") = "0"
                              ticket("JOB_TYPE") = "TRANSLATION"
                              ticket("STATUS") = "IN PROGRESS"
                              ticket("GCS_JOB_ID") = "G-503"
                              ds.Tables("JOB_TICKETS").Rows.Add(ticket)
                              tran = ds.Tables("TRANS_LOG").NewRow
                              ' Copying ItemArray clones row 10, so site, service, owner, type and
                              ' attempts are shared and only the columns set below differ.
                              tran.ItemArray = ds.Tables("TRANS_LOG").Select("ID = '10'")(0).ItemArray
                              tran("ID") = "11"
                              tran("TRANID") = "00000000-0000-0000-0000-000000000011"
                              tran("TRAN_ROW") = "00000000-0000-0000-0000-00000000b006"
                              ' A TRAN_QUEUED earlier than row 10's puts the non-numeric job
                              ' first, so the numeric job must still be handled after it.
                              tran("TRAN_QUEUED") = "2024-01-05T10:59:00"
                              ds.Tables("TRANS_LOG").Rows.Add(tran)
                          End Sub)
            symphony.Start()
            ' Site and job type of a RENRILIO row are set by the start.
            svc.Settings.IntegrationSiteInfo.AddIntegrationSiteInfoRow(Guid.NewGuid, "RENRILIO", "", "", "", symphony.Url, StandIn.SAK, "", "", "", "", "", "0")
            svc.Start()
            svc.WaitFor("COMPLETED CHECK OF SYMPHONY FOR RENRILIO GCS JOBS", 120)

            Dim data As DataSet = symphony.Data
            ' Job 1003: Symphony keeps its status and takes GCS's codes; GCS takes Symphony's status
            ' (IN PROGRESS = 2) and vendor data.
            Dim job As DataRow = data.Tables("JOB_TICKETS").Select("JOB_NO = '1003'")(0)
            Assert.AreEqual("In Progress", job("STATUS"))
            Assert.AreEqual("CC-100", job("COST_CENTER"))
            Assert.AreEqual("ACME", job("COMPANY_CODE"))
            Assert.AreEqual("PRJ-7", job("PROJECT_CODE"))
            Dim vendor As DataRow = data.Tables("GCS_JOBS").Select("JobId = '501'")(0)
            Assert.AreEqual("2", vendor("JobStatus"))
            Assert.AreEqual("1003", vendor("VendorJobId"))
            Assert.AreEqual(120.5D, CDec(vendor("CostEstimate")))
            Assert.AreEqual("Translate into French", vendor("VendorNotes"))
            ' Job 1005: cancelled at GCS, so cancelled in Symphony, and GCS keeps it cancelled (4).
            Dim cancelled As DataRow = data.Tables("JOB_TICKETS").Select("JOB_NO = '1005'")(0)
            Assert.AreEqual("CANCELLED", cancelled("STATUS"))
            Assert.AreEqual("CC-200", cancelled("COST_CENTER"))
            Assert.AreEqual("4", data.Tables("GCS_JOBS").Select("JobId = '502'")(0)("JobStatus"))
            ' No RENRILIO rows remain, including the one for the non-numeric GCS id.
            Assert.AreEqual(0, data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'RENRILIO'").Length)
        End Using
    End Sub

End Class
