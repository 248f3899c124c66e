<Global.System.ComponentModel.RunInstaller(True)> Public Class ProjectInstaller
    Inherits System.Configuration.Install.Installer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Installer overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ServiceProcessInstallerUIS As System.ServiceProcess.ServiceProcessInstaller
    Friend WithEvents ServiceInstallerUIS As System.ServiceProcess.ServiceInstaller
    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ServiceProcessInstallerUIS = New System.ServiceProcess.ServiceProcessInstaller
        Me.ServiceInstallerUIS = New System.ServiceProcess.ServiceInstaller
        '
        'ServiceProcessInstallerUIS
        '
        Me.ServiceProcessInstallerUIS.Account = System.ServiceProcess.ServiceAccount.LocalSystem
        Me.ServiceProcessInstallerUIS.Password = Nothing
        Me.ServiceProcessInstallerUIS.Username = Nothing

        '
        'ServiceInstallerUIS
        '
        Me.ServiceInstallerUIS.DisplayName = "Symphony Interlude Service"
        Me.ServiceInstallerUIS.ServiceName = "Symphony Interlude Service"
        Me.ServiceInstallerUIS.StartType = System.ServiceProcess.ServiceStartMode.Automatic

        '
        'ProjectInstaller
        '
        Me.Installers.AddRange(New System.Configuration.Install.Installer() {Me.ServiceProcessInstallerUIS, Me.ServiceInstallerUIS})

    End Sub

    Public Overrides Sub Install(ByVal stateSaver As System.Collections.IDictionary)
        Dim fileName As String = AppDomain.CurrentDomain.BaseDirectory + _
        "\Symphony.Interlude.Controller.exe"

        Try
            MyBase.Install(stateSaver)
            Dim rkSystem As Microsoft.Win32.RegistryKey = _
            Microsoft.Win32.Registry.LocalMachine.OpenSubKey("System")
            Dim rkCurrentControlSet As Microsoft.Win32.RegistryKey = _
            rkSystem.OpenSubKey("CurrentControlSet")
            Dim rkServices As Microsoft.Win32.RegistryKey = _
            rkCurrentControlSet.OpenSubKey("Services")
            Dim rkServiceLocation As Microsoft.Win32.RegistryKey = _
            rkServices.OpenSubKey(ServiceInstallerUIS.ServiceName, True)
            rkServiceLocation.SetValue("Description", "The Symphony Interlude Service communicates with other job tracking systems to allow Symphony to act as the central frontend for the site.")
            rkServiceLocation.CreateSubKey("Parameters").Close()
            rkServiceLocation.Close()
            rkServices.Close()
            rkCurrentControlSet.Close()
            rkSystem.Close()

            rkSystem = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            rkSystem.SetValue("Symphony Interlude Service Controller", fileName)


            rkSystem.Close()
        Catch ex As Exception
            Console.WriteLine("An exception was thrown during service " & _
                              "installation:" & vbLf & ex.ToString())
            Throw
        End Try

    End Sub

    Public Overrides Sub Uninstall(ByVal savedState As System.Collections.IDictionary)
        Dim rkSystem As Microsoft.Win32.RegistryKey = Nothing
        Dim rkCurrentControlSet As Microsoft.Win32.RegistryKey
        Dim rkServices As Microsoft.Win32.RegistryKey
        Dim rkServiceLocation As Microsoft.Win32.RegistryKey
        Try
            rkSystem = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("System")
            rkCurrentControlSet = rkSystem.OpenSubKey("CurrentControlSet")
            rkServices = rkCurrentControlSet.OpenSubKey("Services")
            rkServiceLocation = rkServices.OpenSubKey(ServiceInstallerUIS.ServiceName, True)
            rkServiceLocation.DeleteSubKeyTree("Parameters")
            rkServiceLocation.Close()
            rkServices.Close()
            rkCurrentControlSet.Close()
            rkSystem.Close()

            rkSystem = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            rkSystem.DeleteValue("Symphony Interlude Service Controller")
            rkSystem.Close()

        Catch ex As Exception
            Console.WriteLine("Exception encountered while " & _
                              "uninstalling service:" & vbLf & ex.ToString())
        Finally
            If rkSystem IsNot Nothing Then rkSystem.Close()
            MyBase.Uninstall(savedState)
        End Try
    End Sub

End Class
