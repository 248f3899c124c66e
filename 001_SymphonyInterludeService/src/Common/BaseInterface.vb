' Base class that keeps an interface's settings (host URL, connection string, access key, site,
' interval, credentials) in protected fields behind properties, along with the IsRunning and
' IsPaused flags and a JobThread that derived classes drive. Status and errors leave only through
' the OnStatusChanged and OnError events, each message formatted as site, thread name and text,
' all upper-cased. Start checks the required settings, and Stop waits on JobThread before aborting
' it. ValidateCertificate matches the certificate callback signature for derived classes to
' register.
Imports Symphony.Interlude.Service.Common
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security

Namespace Common
Public Class BaseInterface
    ''' <summary>
    ''' Worker loops in derived classes poll this flag, and clearing it asks them to finish.
    ''' </summary>
    Protected IsRunning As Boolean = False
    Protected IsPaused As Boolean = False
    ''' <summary>
    ''' StatusInfo is a structure, so each raised event hands handlers a copy of this one reused
    ''' value.
    ''' </summary>
    Protected Status As StatusInfo
    Public Enum Orientation
        [Sender]
        [Retriever]
    End Enum
    Public Event OnError(ByVal sender As Object, ByVal e As System.Exception)
    Public Event OnStatusChanged(ByVal sender As Object, ByVal e As StatusInfo)
    Protected JobThread As System.Threading.Thread
    Protected mvarServiceName As String

    Protected mvarHostURL As String = ""
    Protected mvarConString As String = ""

    ''' <summary>
    ''' Counted in seconds; ArchiverClass compares it with DateDiff in seconds.
    ''' </summary>
    Protected mvarInterval As Integer = 60            'default check interval is 60 seconds
    Protected mvarSAK As String = ""
    Protected mvarSite As String = ""
    Protected mvarSiteID As Integer = 0
    Protected mvarLocationID As Integer = 0


    Protected mvarUID As String = ""
    Protected mvarPWD As String = ""
    Protected mvarInitiator As String = ""
    Protected mvarOwner As String = ""

    Property HostURL() As String
        Get
            Return mvarHostURL
        End Get
        Set(ByVal value As String)
            ' Trimmed on assignment, so assigning Nothing throws.
            mvarHostURL = value.Trim
        End Set
    End Property

    Property ConnectionString() As String
        Get
            Return mvarConString
        End Get
        Set(ByVal value As String)
            mvarConString = value
        End Set
    End Property
    Property ServiceName() As String
        Get
            Return mvarServiceName
        End Get
        Set(ByVal value As String)
            mvarServiceName = value
        End Set
    End Property


    Property Interval() As Integer
        Get
            Return mvarInterval
        End Get
        Set(ByVal value As Integer)
            mvarInterval = value
        End Set
    End Property

    Property Site() As String
        Get
            Return mvarSite
        End Get
        Set(ByVal value As String)
            mvarSite = value
        End Set
    End Property

    Property ServerAccessKey() As String
        Get
            Return mvarSAK
        End Get
        Set(ByVal value As String)
            mvarSAK = value
        End Set
    End Property
    ''' <summary>
    ''' Exposed as Double but stored as Integer, so assignment rounds half to even (2.5 gives 2, 3.5
    ''' gives 4), and values outside Integer range throw.
    ''' </summary>
    Property SiteID() As Double
        Get
            Return mvarSiteID
        End Get
        Set(ByVal value As Double)
            mvarSiteID = value
        End Set
    End Property

    Property LocationID() As Integer
        Get
            Return mvarLocationID
        End Get
        Set(ByVal value As Integer)
            mvarLocationID = value
        End Set
    End Property


    Property UID() As String
        Get
            Return mvarUID
        End Get
        Set(ByVal value As String)
            mvarUID = value
        End Set
    End Property

    Property defaultInitiator() As String
        Get
            Return mvarInitiator
        End Get
        Set(ByVal value As String)
            mvarInitiator = value
        End Set
    End Property
    Property defaultOwner() As String
        Get
            Return mvarOwner
        End Get
        Set(ByVal value As String)
            mvarOwner = value
        End Set
    End Property
    Property PWD() As String
        Get
            Return mvarPWD
        End Get
        Set(ByVal value As String)
            mvarPWD = value
        End Set
    End Property
    Structure StatusInfo
        Public Occurred As DateTime
        Public Message As String
    End Structure

    Friend Function ValidateCertificate(ByVal sender As Object, ByVal certificate As  _
       X509Certificate, ByVal chain As X509Chain, ByVal policyErrors As SslPolicyErrors) As Boolean
        ' Accepts a certificate only when SslPolicyErrors is None, so any name mismatch or chain
        ' error fails the connection.
        Return policyErrors = SslPolicyErrors.None
    End Function

    Protected Sub RaiseOnStatusChanged(ByVal sender As Object, ByVal e As StatusInfo)
        RaiseEvent OnStatusChanged(sender, e)
        ' Each status event is followed by a 5 ms pause on the raising thread.
        Threading.Thread.Sleep(5)
    End Sub

    Protected Sub UpdateStatus(ByVal threadname As String, ByVal message As String)
        ' A blank message raises nothing, so calls passing "" as the message, like Start's
        ' "Started", produce no event.
        If message.Trim.Length > 0 Then
            Status.Occurred = Now
            ' Site "hq", thread "ARCHIVE JOB" and message "Stopped" give "HQ: ARCHIVE JOB
            ' STOPPED".
            Status.Message = String.Format("{0}: {1} {2}", mvarSite, threadname, message).ToUpper
            RaiseOnStatusChanged(Me, Status)
        End If

    End Sub
    Protected Sub RaiseOnError(ByVal threadname As String, ByVal message As String)
        If message.Trim.Length > 0 Then
            ' Handlers receive a new plain Exception that carries only the formatted text; callers
            ' pass ex.ToString so the stack trace travels inside it.
            RaiseEvent OnError(Me, New Exception(String.Format("{0}: {1} {2}", mvarSite, threadname, message).ToUpper))
            Threading.Thread.Sleep(5)
        End If

    End Sub

    Public Overridable Sub [Start]()
        ' Checked in order, so only the first missing setting is reported and nothing starts.
        If mvarHostURL.Trim.Length = 0 Then
            RaiseOnError(mvarServiceName, "* Host web service URL required")
            Exit Sub
        End If
        If mvarConString.Trim.Length = 0 Then
            RaiseOnError(mvarServiceName, "* SQL Server connection string required")
            Exit Sub
        End If

        If mvarSAK.Trim.Length = 0 Then
            RaiseOnError(mvarServiceName, "* Server Access Key required")
            Exit Sub
        End If

        ' No thread is started here; JobThread is cleared for derived classes to create.
        IsRunning = True
        JobThread = Nothing
        UpdateStatus("Started", "")
    End Sub
    Public Overridable Sub [Stop]()
        IsRunning = False
        UpdateStatus("Stopping", "")
        If JobThread IsNot Nothing Then
            Dim dt As DateTime = Now
            ' Polls the thread state for up to 60 seconds, then calls Abort and releases the
            ' reference.
            Do While DateDiff(DateInterval.Second, dt, Now) < 60
                If JobThread.ThreadState = Threading.ThreadState.Stopped Then Exit Do
            Loop
            JobThread.Abort()
            JobThread = Nothing
        Else
            UpdateStatus("Stopped", "")
        End If

    End Sub
End Class

End Namespace
