' Static helpers for SQL Server access, a WMI lookup of a network adapter's MAC address, and
' loaders for resources embedded in the executing assembly. Each data helper opens a fresh
' connection from a connection string and runs raw SQL text. The data helpers catch some
' exceptions and then return Nothing or False instead of throwing, so callers must test the
' result. GetResourceIcon builds on GetResourceStream, and the public ExecuteScalar hands its work
' to the private overload.
Option Strict On
Option Explicit On
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Reflection.Assembly
Imports System.Drawing
Imports System.Net
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.Management
Imports System.Security
Imports System.Security.Permissions

Namespace Common
    Public Class SupportFunctions
        ''' <summary>
        ''' Returns the first column of the first row. It returns Nothing when the connection cannot
        ''' open, the query yields no rows or reading fails. A NULL cell comes back as DBNull.Value,
        ''' not Nothing.
        ''' </summary>
        Public Shared Function GetQueryValue(ByVal conString As String, ByVal sql As String) As Object
            Dim conn As SqlClient.SqlConnection
            Dim result As Object
            Dim dr As SqlClient.SqlDataReader = Nothing

            conn = New SqlClient.SqlConnection(conString)
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, conn)
            Try
                conn.Open()
            Catch ex As Exception
                result = Nothing
                ' Exit Function returns the default value, Nothing, and skips the cleanup below,
                ' since no connection was opened.
                Exit Function
            End Try

            Try
                dr = cmd.ExecuteReader()
                If dr.Read() Then
                    result = dr.Item(0)
                Else
                    result = Nothing
                End If

            Catch ex As Exception
                result = Nothing
            Finally
                ' dr is still Nothing if ExecuteReader threw, so Close is wrapped to keep that
                ' error from escaping the Finally block.
                Try
                    dr.Close()
                Catch ex As Exception

                End Try
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If

            End Try
            GetQueryValue = result
        End Function


        ''' <summary>
        ''' Fills a new DataSet with one table per result set, and the adapter opens and closes its
        ''' own connection. On a SqlException the caller gets Nothing, while other exception types
        ''' propagate.
        ''' </summary>
        Public Shared Function ExecuteQuery(ByVal conString As String, ByVal sql As String) As DataSet
            Dim DS As New DataSet
            Dim DA As New SqlDataAdapter(sql, conString)
            Try
                DA.Fill(DS)
            Catch ex As SqlException
                DS = Nothing
            End Try
            ExecuteQuery = DS
        End Function
        ''' <summary>
        ''' The caller owns the returned reader and must close it. CommandBehavior.CloseConnection
        ''' ties the connection to the reader, so closing the reader releases the connection.
        ''' Returns Nothing if opening or executing raises a SqlException.
        ''' </summary>
        Public Shared Function ExecuteReader(ByVal conString As String, ByVal sql As String) As SqlDataReader
            Dim DR As SqlDataReader = Nothing
            Dim cmd As SqlCommand
            Dim conn As SqlClient.SqlConnection

            conn = New SqlClient.SqlConnection(conString)

            Try
                conn.Open()
            Catch ex As SqlException
                ExecuteReader = Nothing
                Exit Function
            End Try

            cmd = New SqlClient.SqlCommand(sql, conn)
            ' 300 seconds instead of the 30-second default, for long-running statements.
            cmd.CommandTimeout = 300
            Try
                DR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                ExecuteReader = DR
            Catch ex As SqlException

#If DEBUG Then
                Debug.WriteLine(ex.Message)
#End If

                ' No reader exists on this path to close the connection, so it is closed here.
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If
                ExecuteReader = DR
            End Try

        End Function
        ''' <summary>
        ''' Runs a statement for its side effects and returns True on success; the scalar value
        ''' itself is discarded. Passing False selects the path without a transaction.
        ''' </summary>
        Public Shared Function ExecuteScalar(ByVal conString As String, ByVal sql As String) As Boolean
            ExecuteScalar = ExecuteScalar(conString, sql, False)
        End Function
        ''' <summary>
        ''' TransBlock chooses between a plain execution and one wrapped in a transaction. The
        ''' transaction is committed on success and rolled back on a SqlException.
        ''' </summary>
        Private Shared Function ExecuteScalar(ByVal conString As String, ByVal sql As String, ByVal TransBlock As Boolean) As Boolean
            Dim conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(conString)

            Try
                conn.Open()
            Catch ex As SqlException
                'failure to open connection
                Return False
            End Try

            If Not TransBlock Then
                Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, conn)
                cmd.CommandTimeout = 300

                'try to execute the query, on SQL error abort
                Try
                    cmd.ExecuteScalar()
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                    Return True
                Catch ex As SqlException

#If DEBUG Then
                    Debug.WriteLine(ex.Message)
#End If

                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                    Return False
                End Try
            Else
                'we are going to run it in a transaction block
                Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, conn)
                Dim trans As SqlClient.SqlTransaction = conn.BeginTransaction()

                cmd.CommandTimeout = 300
                ' A command on a connection with a pending local transaction must be enlisted in
                ' it, or execution is rejected.
                cmd.Transaction = trans


                Try
                    cmd.ExecuteScalar()
                    trans.Commit()
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If

                    Return True


                Catch ex As SqlException

#If DEBUG Then
                    Debug.WriteLine(ex.Message)
#End If


                    ' A failing Rollback has its SqlException swallowed, so the method still
                    ' reaches Return False.
                    Try
                        trans.Rollback()
                    Catch ex2 As SqlException

                    End Try

                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If

                    Return False
                End Try
            End If

        End Function

        ''' <summary>
        ''' Searches WMI adapter configurations for one whose IPAddress list contains the trimmed
        ''' ip, or any adapter with an address when ip is empty. It returns that adapter's MAC
        ''' address. It returns an empty string when nothing matches or anything throws, since every
        ''' exception is swallowed.
        ''' </summary>
        Shared Function GetMACAddressByIP(ByVal ip As String) As String
            Dim s As String = ""
            Dim foundIPaddress As Boolean
            Dim perm As New EnvironmentPermission(PermissionState.Unrestricted)
            Try
                ' The assertion grants environment access for the WMI query, and the Finally block
                ' reverts it on every path.
                perm.Assert()
                Dim env As New Management.ManagementObjectSearcher("SELECT * FROM Win32_NetworkAdapterConfiguration")
                Dim col As Management.ManagementObjectCollection = env.Get
                foundIPaddress = False
                For Each obj As Management.ManagementObject In col
                    If Not (obj("IPAddress") Is Nothing) Then
                        Dim ipList As String() = CType(obj("IPAddress"), String())
                        ' Joined only to test that the adapter reports at least one address; an
                        ' empty array joins to an empty string.
                        Dim ipaddresses As String = String.Join(".", ipList)
                        If Not (ipaddresses.Equals("")) Then
                            If Not (ip.Equals("")) Then
                                If Array.IndexOf(ipList, ip.Trim) >= 0 Then
                                    foundIPaddress = True
                                End If
                            Else
                                foundIPaddress = True
                            End If
                        End If
                        If (foundIPaddress) Then
                            If Not (obj("MacAddress") Is Nothing) Then
                                If Not (obj("MacAddress").Equals("")) Then
                                    s = CType(obj("MacAddress"), String)
                                    Exit For
                                End If
                            End If
                        Else
                            foundIPaddress = False
                        End If
                    End If
                Next
            Catch ex As Exception

            Finally
                CodeAccessPermission.RevertAssert()
            End Try
            Return s
        End Function

        ''' <summary>
        ''' Compares the end of each manifest resource name without regard to case and returns the
        ''' first match, so "logo.png" finds "App.Images.Logo.png". Returns Nothing when no name
        ''' matches, and the caller owns the returned stream.
        ''' </summary>
        Shared Function GetResourceStream(ByVal resource As String) As Stream
            Dim asm As Assembly = Reflection.Assembly.GetExecutingAssembly
            Dim items() As String = asm.GetManifestResourceNames()
            For Each item As String In items
                If item.ToUpper.EndsWith(resource.ToUpper.Trim) Then
                    Return asm.GetManifestResourceStream(item)
                End If
            Next

            Return Nothing
        End Function

        Shared Function GetResourceIcon(ByVal ico As String) As Drawing.Icon
            Using s As Stream = GetResourceStream(ico)
                ' If no resource matched, s is Nothing and FromStream throws rather than this
                ' method returning Nothing.
                Using bmp As Bitmap = CType(Bitmap.FromStream(s), Bitmap)
                    ' GetHicon creates an unmanaged handle that Icon.FromHandle does not take
                    ' over. A clone is therefore returned instead of tmp, which the Using
                    ' disposes, and DestroyIcon in Finally frees the handle.
                    Dim hIcon As IntPtr = bmp.GetHicon()
                    Try
                        Using tmp As Icon = Icon.FromHandle(hIcon)
                            Return CType(tmp.Clone(), Icon)
                        End Using
                    Finally
                        DestroyIcon(hIcon)
                    End Try
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Win32 call that frees the icon handle created by GetHicon.
        ''' </summary>
        Private Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean

    End Class
End Namespace
