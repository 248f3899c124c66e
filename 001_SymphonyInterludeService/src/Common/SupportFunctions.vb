' Shared helpers cover three areas: SQL Server access, finding a network adapter's MAC address
' through WMI, and loading embedded resources as streams or icons. Each data method opens its own
' connection from the connection string it is given and closes it before returning, so no
' connection state is held between calls. The data and network methods catch errors, in several
' cases only SqlException, and report them as Nothing, False or an empty string, so callers must
' check what comes back. GetResourceIcon relies on GetResourceStream to find the resource and on
' the DestroyIcon import to free the native icon handle.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Reflection
Imports System.Drawing

Namespace Common
Public Class SupportFunctions
#Region "Data Methods"
    ''' <summary>
    ''' Returns the first column of the first row, or Nothing if the connection fails to open, the
    ''' query yields no rows, or execution throws. The Finally block closes the reader and
    ''' connection on every return path, including after dr(0) has been read.
    ''' </summary>
    Public Shared Function GetQueryValue(ByVal conString As String, ByVal sql As String) As Object
        Dim dr As SqlDataReader = Nothing
        Dim c As New SqlConnection(conString)
        Dim cm As New SqlCommand(sql, c)

        Try
            c.Open()
        Catch ex As Exception
            Return Nothing
        End Try

        Try
            dr = cm.ExecuteReader

            If dr.Read Then
                Return dr(0)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            Try
                If Not dr Is Nothing Then
                    dr.Close()
                End If
            Catch ex As Exception
            End Try

            If c.State = ConnectionState.Open Then
                c.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Fills one table per result set and returns Nothing on a SqlException, so callers must tell
    ''' Nothing apart from an empty DataSet. Other exceptions propagate. The adapter opens and
    ''' closes the connection itself.
    ''' </summary>
    Public Shared Function ExecuteQuery(ByVal conString As String, ByVal sql As String) As DataSet
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter(sql, conString)

        Try
            da.Fill(ds)
        Catch ex As SqlException
            ds = Nothing
        End Try

        Return ds
    End Function

    Public Shared Sub LogEvent(ByVal constring As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String)
        Dim sql As New StringBuilder

        ' Calls Trim on every argument, so none may be Nothing. The insert happens only when all
        ' four hold non-blank text.
        If site.Trim.Length > 0 AndAlso user.Trim.Length > 0 AndAlso url.Trim.Length > 0 AndAlso comments.Trim.Length > 0 Then
            sql.Append("insert into events ([SITE], [USER], URL, COMMENTS) values (@site, @user, @url, @comments)")

            Using c As New SqlConnection(constring), cm As New SqlCommand(sql.ToString, c)
                cm.CommandTimeout = 300
                ' Values are stored upper-cased, so a url of "/Home" is written as "/HOME".
                ' Parameters keep the SQL text fixed whatever the values contain.
                cm.Parameters.AddWithValue("@site", site.ToString.ToUpper)
                cm.Parameters.AddWithValue("@user", user.ToString.ToUpper)
                cm.Parameters.AddWithValue("@url", url.ToString.ToUpper)
                cm.Parameters.AddWithValue("@comments", comments.ToString.ToUpper)

                ' A SqlException from opening or inserting is discarded, so the caller gets no
                ' sign that the row was not written.
                Try
                    c.Open()
                    cm.ExecuteScalar()
                Catch ex As SqlException
                End Try
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Runs the SQL without a transaction and discards any scalar result. It returns True on
    ''' success and False on a SqlException.
    ''' </summary>
    Public Shared Function ExecuteScalar(ByVal conString As String, ByVal sql As String) As Boolean
        Return ExecuteScalar(conString, sql, False)
    End Function

    ''' <summary>
    ''' TransBlock selects plain execution or a transaction that is committed on success and rolled
    ''' back on a SqlException. Both branches close the connection before returning.
    ''' </summary>
    Private Shared Function ExecuteScalar(ByVal conString As String, ByVal sql As String, ByVal TransBlock As Boolean) As Boolean
        Dim c As New SqlConnection(conString)

        Try
            c.Open()
        Catch ex As SqlException
            Return False
        End Try

        If Not TransBlock Then
            Dim cm As New SqlCommand(sql, c)
            cm.CommandTimeout = 300

            Try
                cm.ExecuteScalar()

                If c.State = ConnectionState.Open Then
                    c.Close()
                End If

                Return True
            Catch ex As SqlException
                If c.State = ConnectionState.Open Then
                    c.Close()
                End If
                Return False
            End Try
        Else
            Dim cm As New SqlCommand(sql, c)
            ' BeginTransaction must follow Open. The command must be given the transaction,
            ' because SqlClient refuses to run a command on a connection with a pending local
            ' transaction unless its Transaction is set.
            Dim tran As SqlTransaction = c.BeginTransaction
            cm.CommandTimeout = 300
            cm.Transaction = tran

            Try
                cm.ExecuteScalar()

                tran.Commit()

                If c.State = ConnectionState.Open Then
                    c.Close()
                End If

                Return True
            Catch ex As SqlException
                ' A failed rollback is ignored, so the connection is still closed and False is
                ' returned.
                Try
                    tran.Rollback()
                Catch ex1 As SqlException
                End Try

                If c.State = ConnectionState.Open Then
                    c.Close()
                End If

                Return False
            End Try
        End If
    End Function
#End Region

#Region "Network Methods"
    ''' <summary>
    ''' Gets the MAC address of the network adapter that has the given IP address
    ''' </summary>
    ''' <returns>MAC address of the first matching NIC card, or of the first NIC card with an IP address when no IP is given</returns>
    Public Shared Function GetMACAddressByIP(ByVal ip As String) As String
        Dim mo As System.Management.ManagementObject
        Dim MACAddress As String = ""
        ' The assert lets the WMI query run for callers lacking environment permission.
        ' RevertAssert in Finally removes it on every exit.
        Dim perm As New Security.Permissions.EnvironmentPermission(Security.Permissions.PermissionState.Unrestricted)

        Try
            perm.Assert()

            Dim mgmt As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_NetworkAdapterConfiguration")
            Dim moc As System.Management.ManagementObjectCollection = mgmt.Get()
            Dim found As Boolean = False

            For Each mo In moc
                If Not mo("IPAddress") Is Nothing Then
                    Dim addresses As String() = CType(mo("IPAddress"), String())
                    ' The joined string only tests whether the adapter has any address. An empty
                    ' array joins to "", and that adapter is skipped.
                    Dim strIPAddress As String = String.Join(".", addresses)

                    If Not strIPAddress.Equals("") Then
                        If Not ip.Equals("") Then
                            If Array.IndexOf(addresses, ip.Trim) >= 0 Then
                                found = True
                            End If
                        Else
                            found = True
                        End If
                    End If

                    If found Then
                        If Not mo("MacAddress") Is Nothing Then
                            If Not mo("MacAddress").Equals("") Then
                                MACAddress = CStr(mo("MacAddress"))
                                Exit For
                            End If
                        End If
                    Else
                        found = False
                    End If
                End If
            Next
        Catch ex As Exception
        Finally
            System.Security.CodeAccessPermission.RevertAssert()
        End Try

        ' Empty when nothing matched or when the WMI query threw.
        Return MACAddress
    End Function
#End Region

#Region "Resource Methods"
    ''' <summary>
    ''' Matches by case-insensitive suffix, so "app.ico" finds "Root.Resources.App.ico". The first
    ''' match in manifest order wins, and Nothing is returned when none matches.
    ''' </summary>
    Public Shared Function GetResourceStream(ByVal resource As String) As Stream
        Dim assembly As Assembly
        Dim res As String

        assembly = Reflection.Assembly.GetExecutingAssembly

        For Each res In assembly.GetManifestResourceNames
            If res.ToUpper.EndsWith(resource.ToUpper.Trim) Then
                Return assembly.GetManifestResourceStream(res)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' GetHicon creates an unmanaged handle that Icon.FromHandle does not take ownership of. The
    ''' icon is therefore cloned into a managed copy before DestroyIcon frees the handle in Finally.
    ''' A missing resource makes FromStream throw rather than return Nothing.
    ''' </summary>
    Public Shared Function GetResourceIcon(ByVal ico As String) As Drawing.Icon
        Using s As Stream = GetResourceStream(ico)
            Using bmp As Bitmap = CType(Bitmap.FromStream(s), Bitmap)
                Dim hIcon As IntPtr = bmp.GetHicon
                Try
                    Using tmp As Drawing.Icon = System.Drawing.Icon.FromHandle(hIcon)
                        Return CType(tmp.Clone, Drawing.Icon)
                    End Using
                Finally
                    DestroyIcon(hIcon)
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Win32 call that releases the handle created by GetHicon.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")>
    Private Shared Function DestroyIcon(ByVal hIcon As IntPtr) As Boolean
    End Function
#End Region
End Class
End Namespace
