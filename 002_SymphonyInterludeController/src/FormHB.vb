' Provides a dialog for adding or editing one heartbeat record: its email notification settings
' plus the list of web-service sites to check. The caller must assign Row, Sites and Mode before
' showing the form. OnLoad fills the text boxes from Row in Edit mode, binds Sites to the grid and
' styles it through SetupGrid. The add, delete and test buttons change Sites directly or open test
' dialogs. Only the OK button copies the text boxes back into Row, and only after its checks pass.
Imports Zalrano.Lea.Standard
Imports Symphony.Interlude.Messaging
Imports Zalrano.Lea.Controls
Imports System.ComponentModel

Public Class FormHB
    Inherits System.Windows.Forms.Form
    Private Loading As Boolean = True
    ''' <summary>
    ''' Shared helper that Button4_Click uses to validate email addresses; SetupGrid declares its
    ''' own local instance.
    ''' </summary>
    Private str As New Zalrano.Lea.Controls.UIClasses.StringFunctions

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ' REF: add / edit row
    Private mvarRow As dsSettings.HeartBeatRow
    ''' <summary>
    ''' The property is typed as DataRow, but the value is stored in a dsSettings.HeartBeatRow
    ''' field, so callers must pass a row from that typed table.
    ''' </summary>
    Public Property Row() As DataRow
        Get
            Return mvarRow
        End Get

        Set(ByVal value As DataRow)
            mvarRow = value
        End Set
    End Property

    ' REF: sites (may assign when instantiating check for blank)
    Private mvarSites As dsSettings.HeartBeatSitesDataTable
    ''' <summary>
    ''' Stored as the typed sites table; OnLoad, Button1_Click and the grid handlers read mvarSites
    ''' directly, so it must be set before the form loads.
    ''' </summary>
    Public Property Sites() As DataTable
        Get
            Return mvarSites
        End Get
        Set(ByVal Value As DataTable)
            mvarSites = Value
        End Set
    End Property

    ' REF: modes
    Private mvarmode As EnumModes
    Public Property Mode() As EnumModes
        Get
            Return mvarmode
        End Get
        Set(ByVal Value As EnumModes)
            mvarmode = Value
        End Set
    End Property
    ''' <summary>
    ''' Add is 0, the default value of the field, so a form whose Mode is never set opens in Add
    ''' mode.
    ''' </summary>
    Enum EnumModes
        Add = 0
        Edit = 1
    End Enum

#End Region

    ''' <summary>
    ''' Builds a read-only style with one column per table column. Every column except WSURL and
    ''' WSSAK ends with width 0, so only those two show.
    ''' </summary>
    Public Sub SetupGrid(ByRef dg As DataGrid, ByVal data As DataTable)
        Dim tsData As New DataGridTableStyle
        Dim str As New Zalrano.Lea.Controls.UIClasses.StringFunctions
        Dim newColumn As Object

        dg.TableStyles.Clear()
        tsData.MappingName = data.TableName

        For Each dc As DataColumn In data.Columns
            Dim dgtcData As New Zalrano.Lea.Controls.UIClasses.DataGridSupport.DataGridColumnControls.DataGridColoredTextBoxColumn

            dgtcData.ReadOnly = True
            dgtcData.MappingName = dc.ColumnName
            dgtcData.TextBox.CharacterCasing = CharacterCasing.Upper
            dgtcData.NullText = ""
            dgtcData.HeaderText = str.ProperCase(dc.ColumnName)
            dgtcData.Width = 100
            newColumn = dgtcData

            ' A name whose first two characters are numeric gets a number header. For example,
            ' "05PORT" becomes "5 PORT" with width 50, but Case Else below still sets its width to
            ' 0. Every column name must have at least two characters for Substring(0, 2) to work.
            If IsNumeric(dgtcData.MappingName.Substring(0, 2)) Then
                dgtcData.Width = 50
                dgtcData.NullText = "0"
                dgtcData.NumericOnly = True
                dgtcData.HeaderText = Integer.Parse(dgtcData.MappingName.Substring(0, 2)).ToString & " " & dgtcData.MappingName.Substring(2)

            End If

            Select Case dgtcData.MappingName.ToLower
                Case "wsurl"
                    dgtcData.HeaderText = "Web Service URL"
                    dgtcData.Width = 350
                Case "wssak"
                    dgtcData.HeaderText = "Secure Access Key"
                    dgtcData.Width = 300
                Case Else
                    dgtcData.Width = 0
            End Select

            tsData.GridColumnStyles.Add(newColumn)
        Next

        tsData.RowHeadersVisible = True
        tsData.RowHeaderWidth = 10

        dg.TableStyles.Add(tsData)
        dg.ReadOnly = False
        dg.CaptionVisible = False

        'Disable add/delete/edit from datagrid
        Dim cm As CurrencyManager = DirectCast(Me.BindingContext(dg.DataSource, dg.DataMember), CurrencyManager)
        DirectCast(cm.List, DataView).AllowNew = False
        DirectCast(cm.List, DataView).AllowDelete = False
        DirectCast(cm.List, DataView).AllowEdit = False

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Server and message body are not checked, so they may be saved empty, and at least one
        ' site row is required. The checks run in order, and the first failure shows a warning and
        ' leaves the dialog open.
        If txtMailFrom.Text.Trim.Length = 0 Then
            MessageBox.Show("What is the from email address we are using?", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtMailSubject.Text.Trim.Length = 0 Then
            MessageBox.Show("What is the from subject line for the email?", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtEmails.Text.Trim.Length = 0 Then
            MessageBox.Show("Who are we notifying?", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If mvarSites.Rows.Count = 0 Then
            MessageBox.Show("What sites are you checking?", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Row must have been assigned even in Add mode, because the values are written into it
        ' here.
        mvarRow.Mail_From = txtMailFrom.Text.Trim
        mvarRow.Mail_Body = txtMailMessage.Text.Trim
        mvarRow.Mail_Server = txtMailServer.Text.Trim
        mvarRow.Mail_Subject = txtMailSubject.Text.Trim
        mvarRow.Emails = txtEmails.Text.Trim

        ' Setting DialogResult on a modal form closes it, and the caller can then read the updated
        ' Row and Sites.
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' In Add mode the text boxes keep their designer defaults, and in Edit mode they are
        ' filled from the existing row.
        If mvarmode = EnumModes.Add Then
            Me.Text = "Add health monitoring thread"
        Else
            Me.Text = "Edit health monitoring thread"

            'Supply default HB values (Email Notification settings)
            txtMailFrom.Text = mvarRow.Mail_From
            txtMailMessage.Text = mvarRow.Mail_Body
            txtMailServer.Text = mvarRow.Mail_Server
            txtMailSubject.Text = mvarRow.Mail_Subject
            txtEmails.Text = mvarRow.Emails
        End If

        DirtyChecker1.Start()
        DirtyChecker2.Start()

        ' DataSource is set before SetupGrid because SetupGrid gets its CurrencyManager from the
        ' grid's current binding.
        DataGridSites.DataSource = mvarSites
        SetupGrid(DataGridSites, mvarSites)

        ' The base call comes last so that Load event handlers see the filled fields and the
        ' styled grid.
        MyBase.OnLoad(e)

    End Sub

    ''' <summary>
    ''' The checkers started in OnLoad are cancelled after the base closing logic has run.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As CancelEventArgs)
        MyBase.OnClosing(e)
        DirtyChecker1.Cancel()
        DirtyChecker2.Cancel()
    End Sub

    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        Dim frm As FormWSTest

        ' The button is disabled while the modal test form is open. If either field is blank, it
        ' is simply enabled again and nothing else happens.
        ButtonTest.Enabled = False

        If txtWSURL.Text.Trim.Length > 0 AndAlso txtWSSAK.Text.Trim.Length > 0 Then
            frm = New FormWSTest
            frm.wsURL = txtWSURL.Text
            frm.wsSAK = txtWSSAK.Text
            frm.wsSite = ""
            ' The test sends the untrimmed URL and key, with an empty site and the HEARTBEAT
            ' method.
            frm.wsMethod = "HEARTBEAT"
            frm.ShowDialog()
            frm.Dispose()
        End If

        ButtonTest.Enabled = True

    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        Dim newRow As DataRow
        Dim fnd As Boolean

        If txtWSURL.Text.Trim.Length = 0 Then
            MessageBox.Show("What is the URL for the web service!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtWSSAK.Text.Trim.Length = 0 Then
            MessageBox.Show("What is the sak to use for accessing the web services!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim xr As DataRow

        ' Duplicates are matched on the trimmed URL only, using a case-sensitive comparison. An
        ' existing URL is left as it is, even if its key differs, and no message is shown.
        fnd = False
        For Each xr In mvarSites
            If xr("WSURL").ToString.Equals(txtWSURL.Text.Trim) Then
                fnd = True
                Exit For
            End If
        Next

        If fnd = False Then
            newRow = mvarSites.NewRow
            newRow("WSURL") = txtWSURL.Text.Trim
            newRow("WSSAK") = txtWSSAK.Text.Trim
            newRow("HEALTHFOLDER") = ""
            mvarSites.Rows.Add(newRow)
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMail.Click
        Dim mailAddress As String
        Dim f As FormSMTPTest

        ' InputBox returns an empty string when cancelled, which skips the whole test.
        mailAddress = InputBox("Send email to", Application.ProductName).Trim

        If mailAddress.Trim.Length > 0 Then
            ButtonMail.Enabled = False

            ' If either address fails validation, nothing is shown and the button is simply
            ' enabled again.
            If str.IsEmailValid(txtMailFrom.Text.Trim) Then
                If str.IsEmailValid(mailAddress) Then
                    f = New FormSMTPTest

                    f.MailServer = txtMailServer.Text.Trim
                    f.MailFrom = txtMailFrom.Text.Trim
                    f.MailTo = mailAddress.Trim
                    f.Subject = txtMailSubject.Text.Trim
                    f.Message = txtMailMessage.Text.Trim & vbCrLf & "The following message is a test to verify that the SMTP mail client is configured correctly."
                    f.ShowDialog()
                    f.Dispose()
                End If
            End If

            ButtonMail.Enabled = True
        End If
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        If mvarSites.Rows.Count > 0 Then
            If DataGridSites.CurrentRowIndex >= 0 Then
                ' The row is found through DefaultView, so the grid's row index maps to the same
                ' row the grid displays. AcceptChanges then removes the deleted row from the
                ' table. It also commits every other pending change in Sites, such as rows added
                ' through ButtonAdd.
                mvarSites.DefaultView(DataGridSites.CurrentRowIndex).Row.Delete()
                mvarSites.AcceptChanges()
            End If
        End If
    End Sub


End Class
