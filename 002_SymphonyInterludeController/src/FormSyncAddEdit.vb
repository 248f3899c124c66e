''' <summary>
''' Dialog that collects the settings for one synchronization entry and writes them into a settings
''' row the caller supplies through Row. The caller sets Row and Mode before showing it. In Edit
''' mode, OnLoad copies the row into the controls and fills the database list from the SQL Server.
''' Button1 validates the inputs and writes them back to the row before returning OK, while Button2
''' returns Cancel without touching the row. The two DirtyChecker components are started on load and
''' cancelled on closing, and DirtyChecker2 decides whether entering the database box queries the
''' server again.
''' </summary>
Public Class FormSyncAddEdit
    Inherits System.Windows.Forms.Form

#Region " Enumerated types "
    ''' <summary>
    ''' Add leaves the controls at their designer values, while Edit fills them from the row; both
    ''' modes set the window title.
    ''' </summary>
    Public Enum EnumModes
        Add
        Edit
    End Enum
#End Region

    ''' <summary>
    ''' Precondition: this must be set before the form loads in Edit mode and before OK is clicked
    ''' in either mode, because both paths dereference it.
    ''' </summary>
    Private mvarRow As dsSettings.SitesRow
    Private mvarmode As EnumModes

    ''' <summary>
    ''' Exposed as DataRow but stored as a SitesRow, so assigning a row of any other type fails with
    ''' an InvalidCastException at run time.
    ''' </summary>
    Property Row() As DataRow
        Get
            Return mvarRow
        End Get
        Set(ByVal value As DataRow)
            mvarRow = value
        End Set
    End Property

    Property Mode() As EnumModes
        Get
            Return mvarmode
        End Get
        Set(ByVal value As EnumModes)
            mvarmode = value
        End Set
    End Property


    Private Sub TextBoxSiteID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxSiteID.KeyPress
        ' Blocks printable characters except the digits 48 to 57, so Backspace and other control
        ' keys still work, as do characters above 126.
        Select Case Asc(e.KeyChar)
            Case 32 To 47, 58 To 126
                e.Handled = True
        End Select
    End Sub


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in order and the first failure warns and returns, leaving DialogResult unset
        ' so the dialog stays open.
        If Me.ComboBoxMethod.Text.Trim().Length = 0 Then
            MessageBox.Show("An operation method is required!", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If Me.TextBoxSite.Text.Trim().Length = 0 Then
            MessageBox.Show("Site name/code is required!", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' Val of a blank box is 0, so an empty rate fails here: "9" is rejected and "10" is
        ' accepted.
        If Val(Me.numScanRate.Text.Trim()) < 10 Then
            MessageBox.Show("Minimum scan rate is 10 seconds!", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If


        If Me.TxtServer.Text.Trim().Length = 0 Then
            MessageBox.Show("What is the name or IP address for the SQL Server!", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If Me.TxtUID.Text.Trim().Length = 0 Then
            MessageBox.Show("What is the login account to use for accessing the SQL Server!", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If Me.txtPWD.Text.Trim().Length = 0 Then
            MessageBox.Show("What is the password for this login account!", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If Me.cbDatabase.Text.Trim().Length = 0 Then
            MessageBox.Show("What is the name of the database to use within this SQL Server!", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If Me.TextBoxServiceURL.Text.Trim().Length = 0 Then
            MessageBox.Show("Service URL is required!", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If Me.TextBoxSAK.Text.Trim().Length = 0 Then
            MessageBox.Show("Server Access Key (SAK) is required!", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' The row is written only after every check passes. SQL fields are trimmed, and the other
        ' fields are stored exactly as typed.
        mvarRow.Method = Me.ComboBoxMethod.Text
        mvarRow.Site = Me.TextBoxSite.Text
        mvarRow.ScanRate = Int16.Parse(numScanRate.Text)
        mvarRow.SQL_Server = Me.TxtServer.Text.Trim
        mvarRow.SQL_Account = Me.TxtUID.Text.Trim()
        mvarRow.SQL_Password = Me.txtPWD.Text.Trim()
        mvarRow.SQL_Database = Me.cbDatabase.Text.Trim()

        mvarRow.ServiceURL = Me.TextBoxServiceURL.Text
        mvarRow.SAK = Me.TextBoxSAK.Text
        ' Site ID, UID and PWD are not validated and are saved whatever method is chosen.
        mvarRow.SiteID = Me.TextBoxSiteID.Text
        mvarRow.UID = Me.TextBoxUID.Text
        mvarRow.PWD = Me.TextBoxPWD.Text

        ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
        ' caller.
        Me.DialogResult = DialogResult.OK
    End Sub


    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub


    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' In Add mode nothing is read from the row and ShowHideFields is not called here, so field
        ' enabling stays at designer values until the method selection changes.
        If mvarmode = EnumModes.Add Then
            Me.Text = "Add sychronization thread"
        Else
            Me.Text = "Edit sychronization thread"

            Me.ComboBoxMethod.Text = mvarRow("METHOD")

            Me.TxtServer.Text = mvarRow("SQL_SERVER")
            Me.TxtUID.Text = mvarRow("SQL_ACCOUNT")
            Me.txtPWD.Text = mvarRow("SQL_PASSWORD")

            ' The server is queried only when the server, account and password are all non-blank.
            If Me.TxtServer.Text.Trim().Length > 0 AndAlso Me.TxtUID.Text.Trim().Length > 0 And Me.txtPWD.Text.Trim().Length > 0 Then
                BuildDatabaseList()
            End If
            ' Set after BuildDatabaseList so the stored name replaces the first item that the list
            ' build selects.
            Me.cbDatabase.Text = mvarRow.SQL_Database

            Me.numScanRate.Text = mvarRow.ScanRate
            Me.TextBoxSiteID.Text = mvarRow.SiteID.ToString
            Me.TextBoxSite.Text = mvarRow.Site.ToString
            Me.TextBoxServiceURL.Text = mvarRow.ServiceURL.ToString
            Me.TextBoxSAK.Text = mvarRow.SAK.ToString
            Me.TextBoxUID.Text = mvarRow.UID.ToString
            Me.TextBoxPWD.Text = mvarRow.PWD.ToString

            ShowHideFields()
        End If

        ' Started only after the controls are filled, so the loading above happens before either
        ' checker runs.
        Me.DirtyChecker1.Start()
        Me.DirtyChecker2.Start()

        MyBase.OnLoad(e)
    End Sub


    Private Sub ShowHideFields()
        ' All NQUEUE-only controls are disabled first, so any other method, or a blank one, leaves
        ' them disabled.
        Me.TextBoxServiceURL.Enabled = False
        Me.TextBoxSAK.Enabled = False
        Me.LabelOID.Enabled = False

        Me.TextBoxSiteID.Enabled = False

        Me.TextBoxUID.Enabled = False
        Me.TextBoxPWD.Enabled = False

        ' ToUpper makes the match case-insensitive: "nqueue" enables the same fields as "NQUEUE".
        Select Case Me.ComboBoxMethod.Text.ToUpper
            Case "NQUEUE"
                Me.LabelOID.Enabled = True
                Me.TextBoxSiteID.Enabled = True
                Me.TextBoxServiceURL.Enabled = True
                Me.TextBoxSAK.Enabled = True
                Me.TextBoxUID.Enabled = True
                Me.TextBoxPWD.Enabled = True
        End Select
    End Sub


    Private Sub ButtonTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        Dim sLink As String

        ' The button is disabled while the link is handled and enabled again afterwards. A blank
        ' URL does nothing.
        Me.ButtonTest.Enabled = False
        If Me.TextBoxServiceURL.Text.Trim.Length > 0 Then
            sLink = Me.TextBoxServiceURL.Text
            If sLink.StartsWith("http") Then
                ' Process.Start hands the URL to the shell, which opens it with the default
                ' handler.
                System.Diagnostics.Process.Start(sLink)
            Else
                MessageBox.Show("The URL provided is not formatted correctly! All URLs must begin with HTTP:// or HTTPS://", _
                 Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
        Me.ButtonTest.Enabled = True
    End Sub


    Private Sub cbDatabase_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDatabase.Enter

        ' Each missing connection value prompts the user and moves focus back to that box, so no
        ' query runs until all three are filled.
        If Me.TxtServer.Text.Trim().Length = 0 Then
            MessageBox.Show("What is the server?", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Question)
            Me.TxtServer.Focus()
            Return
        End If

        If Me.TxtUID.Text.Trim().Length = 0 Then
            MessageBox.Show("What is the account?", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Question)
            Me.TxtUID.Focus()
            Return
        End If

        If Me.txtPWD.Text.Trim().Length = 0 Then
            MessageBox.Show("What is the password?", Application.ProductName, _
             MessageBoxButtons.OK, MessageBoxIcon.Question)
            Me.txtPWD.Focus()
            Return
        End If

        ' The list is rebuilt only when DirtyChecker2 reports dirty; otherwise the existing items
        ' are kept.
        If DirtyChecker2.IsDirty Then
            BuildDatabaseList()
        End If
    End Sub


    Private Sub cbDatabase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbDatabase.KeyPress
        ' Typing a character selects the first item that starts with it, ignoring case. For items
        ' "Inventory" and "Sales", typing "s" selects "Sales".
        For Each t As String In cbDatabase.Items
            If t.ToLower.StartsWith(e.KeyChar.ToString.ToLower) Then
                cbDatabase.Text = t
                ' Handled stops the key from also being inserted. When no item matches, the key is
                ' typed normally.
                e.Handled = True
                Exit For
            End If
        Next
    End Sub

    Private Sub BuildDatabaseList()

        ' Lists every database on the server except the names in the exclusion list, sorted by
        ' name.
        Dim strSQL As String = "select name from master..sysdatabases where not lower(name) in ('master','model','msdb','pubs','tempdb') order by name"
        ' Connects to master using SQL login credentials taken from the three text boxes.
        Dim csb As New SqlClient.SqlConnectionStringBuilder()
        csb.DataSource = Me.TxtServer.Text
        csb.InitialCatalog = "master"
        csb.UserID = Me.TxtUID.Text
        csb.Password = Me.txtPWD.Text
        Dim strCon As String = csb.ConnectionString
        Dim ds As New DisplayStatus.DisplayBox(Application.ProductName, "Retrieving list of available databases...")
        Dim cm As SqlClient.SqlCommand
        Dim rdr As SqlClient.SqlDataReader = Nothing
        Dim cn As SqlClient.SqlConnection = Nothing


        Try
            cn = New SqlClient.SqlConnection(strCon)
            cm = New SqlClient.SqlCommand(strSQL, cn)
            cn.Open()
            rdr = cm.ExecuteReader()

            ' Items are cleared only after the reader opens, so a failed connection or query
            ' leaves the previous list in place.
            Me.cbDatabase.Items.Clear()
            While rdr.Read
                Me.cbDatabase.Items.Add(rdr("name"))
            End While

            If Me.cbDatabase.Items.Count > 0 Then
                ' Picks the first database by default. In Edit mode, OnLoad then overrides this
                ' with the stored name.
                Me.cbDatabase.Text = Me.cbDatabase.Items(0)
            End If


            cn.Close()

        Catch ex As SqlClient.SqlException
            ' Only SqlException is caught. Other exceptions propagate, but Finally still runs
            ' first.
            MessageBox.Show(ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Finally
            ' Runs on every path, closing the reader, closing the connection again, and disposing
            ' the progress box.
            If rdr IsNot Nothing Then rdr.Close()
            If cn IsNot Nothing Then cn.Close()
            ds.Dispose()
        End Try

    End Sub

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        ' Both checkers are cancelled after the base handler runs, even if e.Cancel was set.
        Me.DirtyChecker1.Cancel()
        Me.DirtyChecker2.Cancel()
    End Sub

    Private Sub ComboBoxMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMethod.SelectedIndexChanged
        ' The enable rules are applied again on every method selection.
        ShowHideFields()
    End Sub

    Private Sub ComboBoxDefOwn_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If DirtyChecker1.IsDirty Then


        End If
    End Sub

    Private Sub FormSyncAddEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
