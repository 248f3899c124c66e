' Stand-in for the Symphony server (the SymphonyWebService.asmx and SymphonyIntegrationService.asmx
' web services with their database), which can't be had on these machines.
'
' Start:  mono SymphonyServer.exe PORT [DATAFILE]
'   Listens on http://127.0.0.1:PORT/ (and localhost). A request whose path ends in
'   "SymphonyWebService.asmx" goes to SymphonyWebServiceStandIn, one ending in
'   "SymphonyIntegrationService.asmx" to SymphonyIntegrationServiceStandIn; any prefix before it is
'   accepted, so a settings WSURL of http://127.0.0.1:PORT/Symphony/ works.
'   DATAFILE defaults to SymphonyServer.Data.xml beside the exe; changes are saved back into it.
'
' The SOAP messages are read and written with the project's own proxy classes
' (SymphonyWS.SymphonyWebService in Symphony.Interlude.Service.exe, SymphonyIS.SymphonyIntegrationService
' in Symphony.Interlude.Controller.Lib.dll), loaded from the exe's own folder. The environment
' variable SYMPHONY_PROXY_ASSEMBLIES (paths separated by the path separator, ':' on Linux) names
' other files to load them from.
Imports System.Net
Imports System.Reflection

Public Module Program

    Public Sub Main(ByVal args() As String)
        If args.Length < 1 Then
            Console.WriteLine("usage: mono SymphonyServer.exe PORT [DATAFILE]")
            Environment.Exit(2)
        End If
        Dim folder As String = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        Dim dataFile As String = If(args.Length > 1, Path.GetFullPath(args(1)), Path.Combine(folder, "SymphonyServer.Data.xml"))
        SymphonyData.Load(dataFile)

        Dim files As String = Environment.GetEnvironmentVariable("SYMPHONY_PROXY_ASSEMBLIES")
        If String.IsNullOrEmpty(files) Then
            files = Path.Combine(folder, "Symphony.Interlude.Service.exe") & Path.PathSeparator & Path.Combine(folder, "Symphony.Interlude.Controller.Lib.dll")
        End If
        Dim wsType As Type = Nothing
        Dim isType As Type = Nothing
        For Each file As String In files.Split(Path.PathSeparator)
            For Each t As Type In LoadableTypes(Assembly.LoadFrom(file))
                If t.Name = "SymphonyWebService" AndAlso t.Namespace.EndsWith("SymphonyWS") Then wsType = t
                If t.Name = "SymphonyIntegrationService" AndAlso t.Namespace.EndsWith("SymphonyIS") Then isType = t
            Next
        Next
        If wsType Is Nothing OrElse isType Is Nothing Then
            Console.WriteLine("proxy classes SymphonyWS.SymphonyWebService and SymphonyIS.SymphonyIntegrationService not found in " & files)
            Environment.Exit(1)
        End If

        Dim webService As New SoapDispatcher(wsType, New SymphonyWebServiceStandIn())
        Dim integrationService As New SoapDispatcher(isType, New SymphonyIntegrationServiceStandIn(isType))

        Dim listener As New HttpListener()
        listener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/", args(0)))
        listener.Prefixes.Add(String.Format("http://localhost:{0}/", args(0)))
        listener.Start()
        Console.WriteLine("Symphony stand-in listening on http://127.0.0.1:{0}/ with data {1}", args(0), dataFile)

        ' One request at a time, so the data needs no locking.
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim requestPath As String = context.Request.Url.AbsolutePath
            If requestPath.EndsWith("SymphonyWebService.asmx", StringComparison.OrdinalIgnoreCase) Then
                webService.Handle(context)
            ElseIf requestPath.EndsWith("SymphonyIntegrationService.asmx", StringComparison.OrdinalIgnoreCase) Then
                integrationService.Handle(context)
            Else
                context.Response.StatusCode = 404
                context.Response.Close()
            End If
        Loop
    End Sub

    Private Function LoadableTypes(ByVal asm As Assembly) As IEnumerable(Of Type)
        Try
            Return asm.GetTypes()
        Catch ex As ReflectionTypeLoadException
            Return ex.Types.Where(Function(t) t IsNot Nothing)
        End Try
    End Function

End Module
