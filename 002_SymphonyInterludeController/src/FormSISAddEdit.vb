' Edits one integration site record in a modal dialog: the caller supplies a typed settings row, a
' field-mapping table and an Add or Edit mode before showing it, and reads the row and table back
' after an OK result. OnLoad fills the controls from the row or from defaults and fetches job
' types from the integration web service. BuildFieldList then binds the mapping grid and shows or
' hides controls for the chosen method. Picking a job type fetches that job's header fields into
' the grid's mapping combo column. Button1_Click checks the inputs for each method and writes them
' into the row and the mapping table, while two dirty checkers started in OnLoad are cancelled in
' OnClosing.
Imports System
Imports System.IO
Imports System.ComponentModel
Imports System.Net
Imports System.Security
Imports System.Data.SqlClient
Imports vb = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Strings
Imports Zalrano.Lea.Controls.UIClasses
Imports System.Security.Cryptography.X509Certificates


Public Class FormSISAddEdit
    Private Loading As Boolean = True
    ''' <summary>
    ''' Typed settings row that the dialog reads in Edit mode and writes on OK; it must be set
    ''' through Row before the form loads in Edit mode, and before OK is pressed in any mode.
    ''' </summary>
    Private mvarRow As dsSettings.IntegrationSiteInfoRow
    ''' <summary>
    ''' Saved field mappings: BuildFieldList sets its primary key and copies mappings from it, and
    ''' Button1_Click replaces its rows, so it must be assigned before load whenever the method is
    ''' BIGHAND.
    ''' </summary>
    Private mvarFlds As dsSettings.IntegrationFieldMappingDataTable
    Public Enum EnumModes
        Add = 0
        Edit = 1
    End Enum
    ''' <summary>
    ''' Left unset, this holds Add (0), so a caller that never sets Mode gets the add defaults in
    ''' OnLoad.
    ''' </summary>
    Private mvarmode As EnumModes
    ''' <summary>
    ''' Provides IsEmailValid for the mail checks; OnLoad and cbDatabase_KeyPress declare locals
    ''' with the same name that hide it.
    ''' </summary>
    Private str As New Zalrano.Lea.Controls.UIClasses.StringFunctions

    Public Property Row() As Data.DataRow
        Get
            Return CType(mvarRow, Data.DataRow)
        End Get
        Set(ByVal Value As Data.DataRow)
            ' The cast throws InvalidCastException if the row is not an IntegrationSiteInfoRow;
            ' Nothing passes through unchanged.
            mvarRow = CType(Value, dsSettings.IntegrationSiteInfoRow)
        End Set
    End Property

    Public Property FieldMapping() As Data.DataTable
        Get
            Return mvarFlds
        End Get
        Set(ByVal Value As Data.DataTable)
            ' As with Row, any table other than the typed field-mapping table fails the cast.
            mvarFlds = CType(Value, dsSettings.IntegrationFieldMappingDataTable)
        End Set
    End Property

  Public Property Mode() As EnumModes
        Get
            Return mvarmode
        End Get
        Set(ByVal Value As EnumModes)
            mvarmode = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts a server certificate only when the TLS handshake reported no policy errors, such as
    ''' a name mismatch or an untrusted chain; it is installed process-wide before each web service
    ''' call.
    ''' </summary>
    Private Function ValidateCertificate(ByVal sender As Object, _
                                   ByVal certificate As X509Certificate, _
                                   ByVal chain As X509Chain, _
                                   ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

    Private Sub BuildJobTypesList()
        'Retrieves the list of job types from the web service
        '
        System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate
        Dim wsSIS As New SymphonyIS.SymphonyIntegrationService
        Dim dispBox As DisplayStatus.DisplayBox = Nothing
        Dim jobTypes As SymphonyIS.JobTypeItem()
        Try
            TxtWSURL.Text &= IIf(TxtWSURL.Text.EndsWith("/"), "", "/")
            wsSIS.Url = TxtWSURL.Text.Trim & "Web Services/SymphonyIntegrationService.asmx"
            ' The status box stays up during the blocking call and is disposed in Finally.
            dispBox = New DisplayStatus.DisplayBox(Application.ProductName, "Retrieving list of job types...")
            ' Called with the trimmed access key and site; a Nothing result signals a service-side
            ' failure, whose text GetLastError returns.
            jobTypes = wsSIS.GetJobTypes(TxtWSSAK.Text.Trim(), TextBoxSite.Text.Trim())
            If Not jobTypes Is Nothing Then
                cbJobType.Items.Clear()
                For Each jt As SymphonyIS.JobTypeItem In jobTypes
                    cbJobType.Items.Add(jt.JobType)
                Next
                ' Selecting the first entry raises SelectedValueChanged, so the mapping combo is
                ' refilled for that job type through LoadFieldsForComboBox.
                cbJobType.SelectedIndex = 0
            Else
                MessageBox.Show(wsSIS.GetLastError(TxtWSSAK.Text), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Exit Sub still runs the Finally block, so the proxy and the status box are
                ' disposed.
                Exit Sub
            End If
        Catch ex As System.Exception
            ' Network, SOAP and URL errors all end here as a message box; if the call itself
            ' fails, the combo keeps its previous items.
            MessageBox.Show(ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            wsSIS.Dispose()
            If Not dispBox Is Nothing Then
                dispBox.Dispose()
            End If
        End Try
    End Sub

    Private Sub LoadFieldsForComboBox()
        'fill fields into the cell combo box.
        '
        System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate
        Dim wsSIS As New SymphonyIS.SymphonyIntegrationService
        Dim dispBox As DisplayStatus.DisplayBox = Nothing
        Dim fields As SymphonyIS.JobHeaderInfoItem()
        Try
            ' With no job type chosen nothing is fetched, and the mapping combo keeps its current
            ' items.
            If cbJobType.Text.Trim.Length > 0 Then
                TxtWSURL.Text &= IIf(TxtWSURL.Text.EndsWith("/"), "", "/")
                wsSIS.Url = TxtWSURL.Text.Trim & "Web Services/SymphonyIntegrationService.asmx"
                dispBox = New DisplayStatus.DisplayBox(Application.ProductName, "Retrieving list of fields...")
                fields = wsSIS.GetJobTemplateHeaders(TxtWSSAK.Text.Trim(), TextBoxSite.Text.Trim(), cbJobType.Text)
                dispBox.Dispose()
                If Not fields Is Nothing Then
                    ' Column 1 is the grid's mapping column (bound to Mapping in BuildFieldList);
                    ' its item list is rebuilt from scratch for each job type.
                    DirectCast(dgvSIS.Columns.Item(1), DataGridViewComboBoxColumn).Items.Clear()
                    ' The blank entry lets a field stay unmapped, matching the empty MAPPING that
                    ' BuildFieldList writes; with Sorted on, it sorts to the top.
                    DirectCast(dgvSIS.Columns.Item(1), DataGridViewComboBoxColumn).Items.Add("")
                    For Each f As SymphonyIS.JobHeaderInfoItem In fields
                        DirectCast(dgvSIS.Columns.Item(1), DataGridViewComboBoxColumn).Items.Add(f.Field)
                    Next
                    DirectCast(dgvSIS.Columns.Item(1), DataGridViewComboBoxColumn).Sorted = True
                Else
                    MessageBox.Show(wsSIS.GetLastError(TxtWSSAK.Text), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            wsSIS.Dispose()
            If Not dispBox Is Nothing Then
                dispBox.Dispose()
            End If
        End Try
    End Sub

    
    ''' <summary>
    ''' Rebuilds the mapping grid and control visibility for the method text, which it matches
    ''' exactly, unlike the upper-cased match in Button1_Click.
    ''' </summary>
    Private Sub BuildFieldList()
        ' A fresh table is built on every call, so the grid never shows rows left over from a
        ' previous method.
        Dim dt As New dsSettings.IntegrationFieldMappingDataTable()
        Dim fieldRow As dsSettings.IntegrationFieldMappingRow
        Dim colPK(1) As DataColumn
        Dim fldrow As DataRow

        Select Case ComboBoxMethod.Text
            Case "BIGHAND"
                'Load field for the default combo box.
                LoadFieldsForComboBox()

                dgvSIS.AutoGenerateColumns = False
                ' Fourteen fixed field names are added, each with an empty mapping; these are the
                ' only fields the grid offers.
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "JobDate"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "Author"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "Department"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "Secretary"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "Matter"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "FileRef"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "WorkType"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "DocumentType"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "WavFileName"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "Length"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "UniqueID"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "Priority"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "AuthorRef"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                fieldRow = dt.NewRow
                fieldRow("FIELD") = "DueByDate"
                fieldRow("MAPPING") = ""
                dt.Rows.Add(fieldRow)
                dt.AcceptChanges()

                ' AutoGenerateColumns is off, so the grid keeps its designer columns, which are
                ' tied to this table here through DataPropertyName.
                dgvSIS.DataSource = dt
                dgvSIS.Columns(0).Width = 200
                dgvSIS.Columns(0).DataPropertyName = "Field"
                dgvSIS.Columns(1).DataPropertyName = "Mapping"
                Me.Label2.Visible = True
                Me.TextBoxSite.Visible = True
                Me.Label1.Visible = True
                Me.cbTZOffset.Visible = True
                Me.Label9.Visible = True
                Me.cbJobType.Visible = True
                Me.GroupBoxInputPath.Visible = True
                Me.GroupBoxOutputPath.Visible = True
                Me.GroupBoxFieldMapping.Visible = True

                ' Keying mvarFlds on its second column lets Find look up a saved mapping by field
                ' name; setting the key fails if that column holds duplicates or nulls.
                colPK(0) = mvarFlds.Columns(1)
                mvarFlds.PrimaryKey = colPK

                ' Saved mappings overwrite the blanks by name: a saved Author row with a mapping
                ' shows that mapping next to Author. Saved names outside the fixed list are not
                ' shown, and Button1_Click later rewrites mvarFlds from the grid alone.
                For Each fieldRow In dt
                    fldrow = mvarFlds.Rows.Find(fieldRow("Field"))
                    If Not fldrow Is Nothing Then
                        fieldRow("MAPPING") = fldrow("MAPPING")
                    End If
                Next

            ' RENRILIO uses no site, time zone, job type, paths or mappings, so those controls are
            ' hidden; the grid is not rebound.
            Case "RENRILIO"

                Me.Label2.Visible = False
                Me.TextBoxSite.Visible = False
                Me.Label1.Visible = False
                Me.cbTZOffset.Visible = False
                Me.Label9.Visible = False
                Me.cbJobType.Visible = False
                Me.GroupBoxInputPath.Visible = False
                Me.GroupBoxOutputPath.Visible = False
                Me.GroupBoxFieldMapping.Visible = False
            ' Any other text leaves the visibility and the grid as they were.
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Blocks ASCII space, punctuation, letters and symbols (codes 32 to 47 and 58 to 126). Only
    ''' digits (48 to 57), control keys such as Backspace, and characters above 126 get through.
    ''' </summary>
    Private Sub TextBoxSiteID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Select Case Asc(e.KeyChar)
            Case 32 To 47, 58 To 126
                e.Handled = True
        End Select


    End Sub


    ''' <summary>
    ''' Runs the checks in a fixed order and stops at the first failure with a warning. It then
    ''' copies the inputs into mvarRow and, for BIGHAND, the grid into mvarFlds; the dialog closes
    ''' only after every check passes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fieldRow As dsSettings.IntegrationFieldMappingRow
        Dim rw As DataRow
        Dim method As String
        If ComboBoxMethod.Text.Trim.Length = 0 Then
            MessageBox.Show("An operation method is required!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If TxtWSURL.Text.Trim.Length = 0 Then
            MessageBox.Show("What is the URL for the web service!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If TxtWSSAK.Text.Trim.Length = 0 Then
            MessageBox.Show("What is the login account to use for accessing the SQL Server!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


        ' Upper-casing lets bighand or Bighand reach the same branch.
        method = ComboBoxMethod.Text.ToUpper

        Select Case method
            Case "BIGHAND"

                If TextBoxSite.Text.Trim.Length = 0 Then
                    MessageBox.Show("Site name/code is required!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                If cbJobType.Text.Trim.Length = 0 Then
                    MessageBox.Show("What type of job are we posting for!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                If txtInputPath.Text.Trim.Length = 0 Then
                    MessageBox.Show("What is the input file path!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                If txtOutputPath.Text.Trim.Length = 0 Then
                    MessageBox.Show("What is the output file path!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                ' Here the mail fields are checked unconditionally, whereas RENRILIO checks them
                ' only when a From address is filled; the mail server is never checked.
                If Not str.IsEmailValid(TextBoxMailFrom.Text) Then
                    MessageBox.Show("Email address provided is not valid!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                If TextBoxMailSubject.Text.Trim.Length = 0 Then
                    MessageBox.Show("A subject line for the email is required!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                If TextBoxMailMessage.Text.Trim.Length = 0 Then
                    MessageBox.Show("A intro message for the email is required!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                ' The method, site and mail fields are stored as typed, while the URL, key and
                ' paths are stored trimmed.
                mvarRow.Method = ComboBoxMethod.Text
                mvarRow.Site = TextBoxSite.Text
                mvarRow.Job_Type = cbJobType.Text
                mvarRow.WSURL = TxtWSURL.Text.Trim
                mvarRow.WSSAK = TxtWSSAK.Text.Trim
                mvarRow.Input_Path = txtInputPath.Text.Trim
                mvarRow.Output_Path = txtOutputPath.Text.Trim
                mvarRow.Mail_Server = TextBoxMailServer.Text
                mvarRow.Mail_From = TextBoxMailFrom.Text
                mvarRow.Mail_Subject = TextBoxMailSubject.Text
                mvarRow.Mail_Body = TextBoxMailMessage.Text
                mvarRow.TZOFFSET = cbTZOffset.Text
                ' All rows in mvarFlds are removed, whatever their SISID, and replaced by one row
                ' per grid row tagged with this row's SISID.
                mvarFlds.Rows.Clear()

                ' Relies on the grid being bound to the typed table that BuildFieldList created;
                ' every grid row is copied, including unmapped ones with an empty MAPPING.
                For Each rw In CType(dgvSIS.DataSource, IEnumerable)
                    fieldRow = DirectCast(mvarFlds.NewRow, dsSettings.IntegrationFieldMappingRow)
                    fieldRow("SISID") = mvarRow("SISID")
                    fieldRow("FIELD") = rw("FIELD")
                    fieldRow("MAPPING") = rw("MAPPING")
                    mvarFlds.Rows.Add(fieldRow)
                Next
                ' AcceptChanges leaves the rebuilt rows in the Unchanged state.
                mvarFlds.AcceptChanges()

            Case "RENRILIO"

                ' For RENRILIO, email is optional: the mail fields are checked only when a From
                ' address is given.
                If TextBoxMailFrom.Text.Length > 0 Then

                    If Not str.IsEmailValid(TextBoxMailFrom.Text) Then
                        MessageBox.Show("Email address provided is not valid!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                    If TextBoxMailSubject.Text.Trim.Length = 0 Then
                        MessageBox.Show("A subject line for the email is required!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                    If TextBoxMailMessage.Text.Trim.Length = 0 Then
                        MessageBox.Show("A intro message for the email is required!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End If


                ' Fields that RENRILIO does not use are blanked rather than kept from an earlier
                ' method.
                mvarRow.Method = ComboBoxMethod.Text
                mvarRow.Site = ""
                mvarRow.Job_Type = ""
                mvarRow.WSURL = TxtWSURL.Text.Trim
                mvarRow.WSSAK = TxtWSSAK.Text.Trim
                mvarRow.Input_Path = ""
                mvarRow.Output_Path = ""
                mvarRow.Mail_Server = TextBoxMailServer.Text
                mvarRow.Mail_From = TextBoxMailFrom.Text
                mvarRow.Mail_Subject = TextBoxMailSubject.Text
                mvarRow.Mail_Body = TextBoxMailMessage.Text
                mvarRow.TZOFFSET = ""
                ' RENRILIO keeps no field mappings, so the table is emptied.
                mvarFlds.Rows.Clear()

                mvarFlds.AcceptChanges()

            Case Else
        End Select

        
        ' Every branch that passes its checks ends here, including a method text that matches
        ' neither case, which writes nothing to the row; setting DialogResult closes the modal
        ' form.
        DialogResult = DialogResult.OK
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without touching mvarRow or mvarFlds, since nothing is written before OK.
        DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Fills the controls before the form appears: time zone names first, then either the add
    ''' defaults or the saved row, then the job types, the field grid and the dirty checkers. The
    ''' base OnLoad runs last so that Load handlers see a filled form.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        Dim tlist As TimeZoneCollection = TimeZoneCollection.GetTimeZoneCollection
        Dim t As TimeZoneCollection.TimeZoneData
        Dim str As String
        Dim lngeg As Long

        cbTZOffset.Items.Clear()
        For Each t In tlist.TimeZones
            cbTZOffset.Items.Add(t.TimeZoneDefaultName)
        Next

        ' Add mode seeds placeholder site, URL and key values and immediately calls the service
        ' with them; a failure only shows an error box.
        If mvarmode = EnumModes.Add Then
            Me.Text = "Add integration thread"
            Me.ComboBoxMethod.Text = "BIGHAND"
            TextBoxSite.Text = "DEMO"
            TxtWSURL.Text = "HTTP://LOCALHOST:4379/SymphonyIS"
            TxtWSSAK.Text = "YOUR-SECURE-ACCESS-KEY"

            str = ComboBoxMethod.Text.ToUpper
            Select Case str
                Case "BIGHAND"
                    BuildJobTypesList()
            End Select

            DirtyChecker1.LastDirty = True
            ' DateDiff gives UtcNow minus local time in minutes, which is negated to the local
            ' offset from UTC: at UTC-5, 07:00 local against 12:00 UTC gives 300, stored as -300.
            lngeg = -1 * DateDiff(DateInterval.Minute, Now, DateTime.UtcNow)
            ' The box receives the number of minutes, not one of the time zone names listed above.
            cbTZOffset.Text = lngeg.ToString
        Else
            Me.Text = "Edit integration thread"
            ComboBoxMethod.Text = mvarRow.Method & ""
            TextBoxSite.Text = mvarRow.Site & ""
            ' The site cannot be changed once a record exists.
            TextBoxSite.ReadOnly = True
            TxtWSURL.Text = mvarRow.WSURL & ""
            TxtWSSAK.Text = mvarRow.WSSAK & ""
            cbJobType.Text = mvarRow.Job_Type & ""
            txtInputPath.Text = mvarRow.Input_Path & ""
            txtOutputPath.Text = mvarRow.Output_Path & ""

            ' Job types are fetched only when the site, URL and key are all present.
            If TextBoxSite.Text.Trim.Length > 0 AndAlso _
               TxtWSURL.Text.Trim.Length > 0 AndAlso _
               TxtWSSAK.Text.Trim.Length > 0 Then
                Select Case ComboBoxMethod.Text.ToUpper


                    Case "BIGHAND"
                        'Rebuild the list of jobs types.
                        BuildJobTypesList()

                End Select
            End If

            ' Set again because BuildJobTypesList clears the list and selects its first entry,
            ' which would replace the saved job type set above.
            cbJobType.Text = mvarRow.Job_Type & ""

            TextBoxMailServer.Text = mvarRow.Mail_Server & ""
            TextBoxMailFrom.Text = mvarRow.Mail_From & ""
            TextBoxMailSubject.Text = mvarRow.Mail_Subject & ""
            TextBoxMailMessage.Text = mvarRow.Mail_Body & ""
            cbTZOffset.Text = mvarRow.TZOFFSET & ""
        End If

        ' Called after the method text is set, since its Select Case depends on that text; for
        ' BIGHAND it also needs mvarFlds.
        BuildFieldList()

        ' cbJobType_Enter reads DirtyChecker1.IsDirty to decide whether the job types must be
        ' fetched again.
        DirtyChecker1.Start()
        DirtyChecker2.Start()

        MyBase.OnLoad(e)
    End Sub

    ''' <summary>
    ''' Checks the prerequisites for fetching job types in order (site, URL, key), prompting for the
    ''' first missing one and moving focus to it. With all three present, it refetches only when
    ''' DirtyChecker1 reports a change.
    ''' </summary>
    Private Sub cbJobType_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbJobType.Enter
        If TextBoxSite.Text.Trim.Length = 0 Then
            MessageBox.Show("What is site?", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Question)
            TextBoxSite.Focus()
        ElseIf TxtWSURL.Text.Trim.Length = 0 Then
            MessageBox.Show("What is the url for the web service?", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Question)
            TxtWSURL.Focus()
        ElseIf TxtWSSAK.Text.Trim.Length = 0 Then
            MessageBox.Show("What is the secure access key?", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Question)
            TxtWSSAK.Focus()
        ElseIf DirtyChecker1.IsDirty = True Then
            BuildJobTypesList()
        End If
    End Sub

    Private Sub cbJobType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbJobType.SelectedValueChanged
        'Load the field dropdown list for a combo box
        LoadFieldsForComboBox()
    End Sub

    ''' <summary>
    ''' Jumps to the first item whose first letter matches the key, ignoring case; for example,
    ''' pressing m with items Letter and Memo selects Memo. Marking the key handled stops it from
    ''' being typed, while a key that matches nothing is typed normally.
    ''' </summary>
    Private Sub cbDatabase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbJobType.KeyPress
        Dim str As String
        For Each str In cbJobType.Items
            If str.ToLower.StartsWith(e.KeyChar.ToString.ToLower) Then
                cbJobType.Text = str
                e.Handled = True
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Stops both dirty checkers started in OnLoad after the base closing logic has run.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As CancelEventArgs)
        MyBase.OnClosing(e)
        DirtyChecker1.Cancel()
        DirtyChecker2.Cancel()

    End Sub

    ''' <summary>
    ''' Both path buttons share one folder dialog; cancelling leaves the path text unchanged.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtInputPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtOutputPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Handling DataError suppresses the grid's default error dialog, for example when a saved
    ''' mapping is not among the mapping combo's items; the message only goes to debug output.
    ''' </summary>
    Private Sub dgvSIS_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvSIS.DataError
        Debug.WriteLine(e.Exception.Message)
    End Sub

    ''' <summary>
    ''' Sends a test mail through FormSMTPTest using the current, unsaved mail settings. An empty or
    ''' cancelled input box does nothing, and an invalid From or recipient address skips the test
    ''' without a message.
    ''' </summary>
    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        Dim Rcpt As String = InputBox("Send email to", Application.ProductName).Trim()
        Dim frm As FormSMTPTest

        If Rcpt.Trim.Length > 0 Then
            ' The button stays disabled while the modal test dialog is open and is re-enabled
            ' afterwards.
            ButtonTest.Enabled = False

            If str.IsEmailValid(TextBoxMailFrom.Text.Trim) Then
                If str.IsEmailValid(Rcpt) Then
                    frm = New FormSMTPTest
                    frm.MailServer = TextBoxMailServer.Text.Trim
                    frm.MailFrom = TextBoxMailFrom.Text.Trim
                    frm.MailTo = Rcpt.Trim
                    frm.Subject = TextBoxMailSubject.Text.Trim
                    frm.Message = TextBoxMailMessage.Text.Trim & vbNewLine & "The following message is a test to verify that the SMTP mail client is configured correctly."
                    frm.ShowDialog()
                    frm.Dispose()
                End If
            End If

            ButtonTest.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' On BIGHAND, rebinding also refetches the mapping fields through LoadFieldsForComboBox.
    ''' </summary>
    Private Sub ComboBoxMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMethod.SelectedIndexChanged
        'since we are changing mode of operation, we need to now rebuild the field list
        BuildFieldList()
    End Sub

    ''' <summary>
    ''' Opens FormWSTest with the untrimmed URL, key and method text; nothing opens unless both the
    ''' URL and the key are non-blank.
    ''' </summary>
    Private Sub ButtonTestWS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestWS.Click
        Dim WebServiceDialog As FormWSTest


        ButtonTestWS.Enabled = False
        If TxtWSURL.Text.Trim.Length > 0 AndAlso TxtWSSAK.Text.Trim.Length > 0 Then

            WebServiceDialog = New FormWSTest
            WebServiceDialog.wsURL = TxtWSURL.Text
            WebServiceDialog.wsSAK = TxtWSSAK.Text
            WebServiceDialog.wsMethod = Me.ComboBoxMethod.Text

            WebServiceDialog.ShowDialog()
            WebServiceDialog.Dispose()
        End If
        ButtonTestWS.Enabled = True
    End Sub
End Class
