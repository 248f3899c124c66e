''' <summary>
''' Runs the Symphony web-service stand-in (bin/SymphonyServer.exe) on a free loopback port with a
''' copy of its data file, which a test may change before Start and read back afterwards.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Public Const SAK As String = "INTERLUDE-TEST-SAK"
    Public ReadOnly DataFile As String = Path.Combine(Path.GetTempPath(), "symphony-data-" & Guid.NewGuid.ToString("N") & ".xml")
    Public ReadOnly Port As Integer
    Private proc As Process

    Public Sub New()
        File.Copy(Path.Combine(ServiceHost.ProgramFolder, "SymphonyServer.Data.xml"), DataFile)
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Sub

    ''' <summary>The WSURL a settings row names for this stand-in.</summary>
    Public ReadOnly Property Url As String
        Get
            Return String.Format("http://127.0.0.1:{0}/Symphony/", Port)
        End Get
    End Property

    ''' <summary>The stand-in's data as a DataSet (tables as in SymphonyData.vb), read from its file.</summary>
    Public Function Data() As DataSet
        Dim ds As New DataSet
        ds.ReadXml(DataFile)
        Return ds
    End Function

    ''' <summary>Edits the data file (before Start): changes the data set, then writes it back.</summary>
    Public Sub Edit(change As Action(Of DataSet))
        Dim ds As DataSet = Data()
        change(ds)
        ds.WriteXml(DataFile)
    End Sub

    Public Sub Start()
        Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}""", Path.Combine(ServiceHost.ProgramFolder, "SymphonyServer.exe"), Port, DataFile))
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        proc = Process.Start(psi)
        ' The first line is written once it listens.
        proc.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If proc IsNot Nothing AndAlso Not proc.HasExited Then proc.Kill()
        If proc IsNot Nothing Then proc.WaitForExit()
        File.Delete(DataFile)
    End Sub
End Class
