' Edits the program's settings in one DataSet that is loaded from, and saved to, an XML file in
' the application's startup folder. OnLoad reads the file, or creates it, and binds one grid per
' settings table. The Add, Edit and Delete menu handlers choose a table from the selected tab and
' change rows through modal dialog forms, calling AcceptChanges after each change. Nothing reaches
' disk until OK writes the whole DataSet back, and Cancel closes without writing. The grid setup
' routines build column styles from each table's columns and lock the bound views, so rows change
' only through the dialogs.
Imports Zalrano.Lea.Controls.UIClasses

Public Class FormSettings

  ''' <summary>
  ''' The single DataSet that every grid is bound to and every dialog edits; it lives as long as
  ''' this form.
  ''' </summary>
  Private dsSettings As New dsSettings
  ''' <summary>
  ''' Settings file path, fixed to the startup folder; the load, first-run create and save steps all
  ''' use it.
  ''' </summary>
  Private sfile As String = Application.StartupPath & "\Symphony.Interlude.Settings.XML"

  Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click

    Try
      ' The schema is written inline so OnLoad can read the file back with XmlReadMode.ReadSchema.
      ' A failed write is shown, and the form stays open.
      dsSettings.WriteXml(sfile, XmlWriteMode.WriteSchema)
    Catch ex As Exception
      MessageBox.Show(ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
      Exit Sub
    End Try

    ' DialogResult is set to OK only after a successful write, so a caller that sees OK knows the
    ' file was saved.
    Me.DialogResult = Windows.Forms.DialogResult.OK
    Me.Close()

  End Sub

  ''' <summary>
  ''' Closes without writing, so rows added, edited or deleted in this session stay only in this
  ''' form's DataSet.
  ''' </summary>
  Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click

    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    Me.Close()

  End Sub

  ''' <summary>
  ''' Picks the target table from the selected tab. Each branch gives its dialog a detached row from
  ''' NewRow, and the row joins the table only when the dialog returns OK, so a cancelled add leaves
  ''' the table unchanged.
  ''' </summary>
  Private Sub MenuItemAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

    If TabControls.SelectedTab Is TabPageNotify Then

      Dim f As New FormEmailAddEdit
      f.Mode = FormEmailAddEdit.EnumModes.Add
      f.Row = dsSettings.EmailNotifications.NewRow

      If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
        dsSettings.EmailNotifications.Rows.Add(f.Row)
        dsSettings.EmailNotifications.AcceptChanges()
      End If

      f.Dispose()

    ElseIf TabControls.SelectedTab Is TabPageSIS Then

      Dim f As New FormSISAddEdit
      f.Mode = FormSISAddEdit.EnumModes.Add
      f.Row = dsSettings.IntegrationSiteInfo.NewRow
      ' The new site gets a fresh GUID key before the dialog opens, so the mapping filter below
      ' matches no existing rows and the dialog starts with an empty mapping list.
      f.Row("SISID") = Guid.NewGuid.ToString
      ' The filter on the shared mapping table's DefaultView limits the dialog to this site's
      ' rows. The dialog receives the whole table, and the filter stays set until the next Add or
      ' Edit on this tab replaces it.
      dsSettings.IntegrationFieldMapping.DefaultView.RowFilter = String.Format("SISID='{0}'", f.Row("SISID"))
      f.FieldMapping = dsSettings.IntegrationFieldMapping

      If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
        dsSettings.IntegrationSiteInfo.Rows.Add(f.Row)
        dsSettings.IntegrationSiteInfo.AcceptChanges()
      End If

      f.Dispose()


    ElseIf TabControls.SelectedTab Is TabPageAging Then

      Dim f As New FormFAAddEdit
      f.Mode = FormFAAddEdit.EnumModes.Add
      f.Row = dsSettings.FileAging.NewRow
      If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
        dsSettings.FileAging.Rows.Add(f.Row)
        dsSettings.FileAging.AcceptChanges()
      End If

      f.Dispose()

    ElseIf TabControls.SelectedTab Is TabPageHealth Then

      Dim f As New FormHB
      f.Mode = FormHB.EnumModes.Add
      f.Row = dsSettings.HeartBeat.NewRow
      ' The dialog receives the whole HeartBeatSites table, which all health checks share, so on
      ' OK both that table and HeartBeat have their changes accepted.
      f.Sites = dsSettings.HeartBeatSites

      If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
        dsSettings.HeartBeat.Rows.Add(f.Row)
        dsSettings.HeartBeat.AcceptChanges()
        dsSettings.HeartBeatSites.AcceptChanges()
      End If

      f.Dispose()

    ElseIf TabControls.SelectedTab Is TabPageArchiving Then

      Dim f As New FormArchiveAddEdit
      f.Mode = FormArchiveAddEdit.EnumModes.Add
      f.Row = dsSettings.Archives.NewRow
      If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
        dsSettings.Archives.Rows.Add(f.Row)
        dsSettings.Archives.AcceptChanges()
      End If

      f.Dispose()


    End If

  End Sub

  ''' <summary>
  ''' Maps the grid's current row through the DefaultView to its DataRow and gives that row itself
  ''' to the dialog, which edits it in place. An empty table or an index of -1 (no current row) ends
  ''' the handler without opening a dialog. There is no FileAging branch, and the Edit item is
  ''' hidden on that tab.
  ''' </summary>
  Private Sub MenuItemEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

    If TabControls.SelectedTab Is TabPageNotify Then

      If dsSettings.EmailNotifications.Rows.Count > 0 Then
        If DataGridEmails.CurrentRowIndex >= 0 Then
          ' The grid's current index is looked up in the table's default view, which the grid
          ' shows, so any sort order is respected.
          Dim r As DataRow = dsSettings.EmailNotifications.DefaultView(DataGridEmails.CurrentRowIndex).Row


          Dim f As New FormEmailAddEdit
          f.Mode = FormEmailAddEdit.EnumModes.Edit


          f.Row = r
          If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

            dsSettings.EmailNotifications.AcceptChanges()

          End If

          f.Dispose()
        End If

      End If

    ElseIf TabControls.SelectedTab Is TabPageSIS Then

      If dsSettings.IntegrationSiteInfo.Rows.Count > 0 Then
        If DataGridSIS.CurrentRowIndex >= 0 Then
          Dim r As DataRow = dsSettings.IntegrationSiteInfo.DefaultView(DataGridSIS.CurrentRowIndex).Row

          Dim f As New FormSISAddEdit
          f.Mode = FormSISAddEdit.EnumModes.Edit

          f.Row = r
          ' Same SISID filter as in Add, keyed on the existing row, so the dialog shows only this
          ' site's mappings.
          dsSettings.IntegrationFieldMapping.DefaultView.RowFilter = String.Format("SISID='{0}'", r("SISID"))
          f.FieldMapping = dsSettings.IntegrationFieldMapping

          If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

            dsSettings.IntegrationSiteInfo.AcceptChanges()

          End If

          f.Dispose()

        End If

      End If

    ElseIf TabControls.SelectedTab Is TabPageHealth Then

      If dsSettings.HeartBeat.Rows.Count > 0 Then
        If DataGridHB.CurrentRowIndex >= 0 Then
          ' As in Add, the shared sites table goes to the dialog, and both tables have their
          ' changes accepted on OK.
          Dim r As DataRow = dsSettings.HeartBeat.DefaultView(DataGridHB.CurrentRowIndex).Row

          Dim f As New FormHB
          f.Mode = FormHB.EnumModes.Edit

          f.Row = r
          f.Sites = dsSettings.HeartBeatSites

          If f.ShowDialog() = Windows.Forms.DialogResult.OK Then


            dsSettings.HeartBeat.AcceptChanges()


            dsSettings.HeartBeatSites.AcceptChanges()

          End If


          f.Dispose()

        End If

      End If

    ElseIf TabControls.SelectedTab Is TabPageArchiving Then

      If dsSettings.Archives.Rows.Count > 0 Then
        If DataGridArchiving.CurrentRowIndex >= 0 Then
          Dim r As DataRow = dsSettings.Archives.DefaultView(DataGridArchiving.CurrentRowIndex).Row

          Dim f As New FormArchiveAddEdit
          f.Mode = FormArchiveAddEdit.EnumModes.Edit

          f.Row = r
          If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

            dsSettings.Archives.AcceptChanges()

          End If

          f.Dispose()

        End If

      End If

    End If

  End Sub

  ''' <summary>
  ''' Asks for confirmation, then deletes the grid's current row through the same DefaultView index.
  ''' AcceptChanges then removes a deleted row from the table, so the next WriteXml no longer
  ''' contains it.
  ''' </summary>
  Private Sub MenuItemDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

    If TabControls.SelectedTab Is TabPageNotify Then

      If dsSettings.EmailNotifications.Rows.Count > 0 Then
        If DataGridEmails.CurrentRowIndex >= 0 Then

          If MessageBox.Show("Remove select entry from the list?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            dsSettings.EmailNotifications.DefaultView(DataGridEmails.CurrentRowIndex).Row.Delete()
            dsSettings.EmailNotifications.AcceptChanges()
          End If
        End If

      End If

    ElseIf TabControls.SelectedTab Is TabPageSIS Then

      If dsSettings.IntegrationSiteInfo.Rows.Count > 0 Then
        If DataGridSIS.CurrentRowIndex >= 0 Then

          If MessageBox.Show("Remove select entry from the list?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            dsSettings.IntegrationSiteInfo.DefaultView(DataGridSIS.CurrentRowIndex).Row.Delete()
            dsSettings.IntegrationSiteInfo.AcceptChanges()
          End If

        End If

      End If

    ElseIf TabControls.SelectedTab Is TabPageAging Then

      If dsSettings.FileAging.Rows.Count > 0 Then
        If DataGridFileLocations.CurrentRowIndex >= 0 Then

          If MessageBox.Show("Remove select entry from the list?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            dsSettings.FileAging.DefaultView(DataGridFileLocations.CurrentRowIndex).Row.Delete()
            dsSettings.FileAging.AcceptChanges()
          End If
        End If

      End If

    ElseIf TabControls.SelectedTab Is TabPageHealth Then

      If dsSettings.HeartBeat.Rows.Count > 0 Then
        If DataGridHB.CurrentRowIndex >= 0 Then

          If MessageBox.Show("Remove select entry from the list?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            dsSettings.HeartBeat.DefaultView(DataGridHB.CurrentRowIndex).Row.Delete()
            dsSettings.HeartBeat.AcceptChanges()

            ' The sites list is shared by every health check, so it goes with the last one.
            If dsSettings.HeartBeat.Rows.Count = 0 Then dsSettings.HeartBeatSites.Rows.Clear()
            dsSettings.HeartBeatSites.AcceptChanges()

          End If

        End If

      End If

    ElseIf TabControls.SelectedTab Is TabPageArchiving Then

      If dsSettings.Archives.Rows.Count > 0 Then
        If DataGridArchiving.CurrentRowIndex >= 0 Then

          If MessageBox.Show("Remove select entry from the list?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            dsSettings.Archives.DefaultView(DataGridArchiving.CurrentRowIndex).Row.Delete()
            dsSettings.Archives.AcceptChanges()
          End If
        End If

      End If

    End If

  End Sub

  ''' <summary>
  ''' On first run the file is missing, so the empty DataSet is written with its schema to create
  ''' it. Later runs read it back with that schema. Any read or write error is shown and loading
  ''' goes on, so the grids bind to whatever the DataSet holds, which may be nothing.
  ''' </summary>
  Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

    Try
      If IO.File.Exists(sfile) = False Then
        dsSettings.WriteXml(sfile, XmlWriteMode.WriteSchema)

      Else
        dsSettings.ReadXml(sfile, XmlReadMode.ReadSchema)

      End If

    Catch ex As Exception
      MessageBox.Show(ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try


    ' Each grid gets its DataSource before its setup call, because the setup routines look up the
    ' CurrencyManager for dg.DataSource.
    DataGridEmails.DataSource = dsSettings.EmailNotifications
    SetupGrid(DataGridEmails, dsSettings.EmailNotifications)

    DataGridSIS.DataSource = dsSettings.IntegrationSiteInfo
    ' The site table uses SetupGridSIS, which hides every column it does not list.
    SetupGridSIS(DataGridSIS, dsSettings.IntegrationSiteInfo)

    DataGridFileLocations.DataSource = dsSettings.FileAging
    SetupGrid(DataGridFileLocations, dsSettings.FileAging)


    DataGridHB.DataSource = dsSettings.HeartBeat
    SetupGrid(DataGridHB, dsSettings.HeartBeat)

    DataGridArchiving.DataSource = dsSettings.Archives
    SetupGrid(DataGridArchiving, dsSettings.Archives)

    ' The designer already sets ShowInTaskbar to True: switching it here would recreate the window
    ' handle, and under Mono the old window then sends mouse moves to the closed form.
    Me.ShowInTaskbar = True

    ' The base OnLoad runs last, so Load event handlers see the data already read and the grids
    ' already set up.
    MyBase.OnLoad(e)
  End Sub

  ''' <summary>
  ''' Re-selects each grid's current row on every paint so it stays highlighted. Any exception from
  ''' Select is ignored so painting still completes. Only these three grids are wired to this
  ''' handler.
  ''' </summary>
  Private Sub Datagrid_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
    DataGridSIS.Paint, DataGridEmails.Paint, DataGridFileLocations.Paint

    Dim dg As DataGrid = DirectCast(sender, DataGrid)

    If dg.DataSource Is Nothing = False Then
      Try
        dg.Select(dg.CurrentRowIndex)
      Catch ex As Exception
      End Try
    End If

  End Sub

  ''' <summary>
  ''' Builds a table style whose MappingName equals the table name, which is how the DataGrid
  ''' matches the style to the bound table. Each data column gets one read-only colored text box
  ''' column whose editor upper-cases input. This routine has no Case Else, so an unlisted column
  ''' keeps a width of 100 and a proper-cased header.
  ''' </summary>
  Public Sub SetupGrid(ByRef dg As DataGrid, ByVal data As DataTable)

    Dim tstyle As New DataGridTableStyle
    Dim c As Object
    Dim sf As New StringFunctions

    dg.TableStyles.Clear()
    tstyle.MappingName = data.TableName

    For Each col As DataColumn In data.Columns
      Dim t As New DataGridSupport.DataGridColumnControls.DataGridColoredTextBoxColumn

      t.ReadOnly = True
      t.MappingName = col.ColumnName
      t.TextBox.CharacterCasing = CharacterCasing.Upper

      t.NullText = ""
      t.HeaderText = sf.ProperCase(col.ColumnName)
      t.Width = 100

      c = t

      ' Column names that start with two digits become narrow numeric columns. For example,
      ' "05Retries" gives Integer.Parse("05") = 5 and the header "5 Retries", with width 50 and
      ' nulls shown as "0".
      If IsNumeric(t.MappingName.Substring(0, 2)) Then
        t.Width = 50
        t.NullText = "0"
        t.NumericOnly = True
        t.HeaderText = CInt(Integer.Parse(t.MappingName.Substring(0, 2))).ToString & " " & t.MappingName.Substring(2)
      End If

      ' Known names, compared in lower case, override the header and width. A width of 0 hides a
      ' column from view, as for sql_password and pwd, while its data stays in the table.
      Select Case t.MappingName.ToLower
        Case "method"
          t.HeaderText = "Method"
          t.width = 80

        Case "site"
          t.HeaderText = "Site"
          t.width = 80

        Case "scanrate"
          t.headerText = "Scan every(secs)"
          t.width = 80

        Case "sql_server"
          t.headerText = "SQL Server"
          t.width = 100

        Case "sql_account"
          t.headerText = "SQL Account"
          t.width = 80

        Case "sql_password"
          t.HeaderText = "SQL Password"
          t.width = 0

        Case "sql_database"
          t.HeaderText = "SQL Database"
          t.width = 100

        Case "serviceurl", "wsurl"
          t.HeaderText = "Service URL"
          t.width = 400

        Case "sak", "wssak"
          t.HeaderText = "Secure Access Key"
          t.width = 400

        Case "healthfolder"
          t.HeaderText = "Folder"
          t.width = 400

        Case "siteid"
          t.HeaderText = "Site ID"
          t.width = 50

        Case "locationid"
          t.HeaderText = "Location ID"
          t.width = 50

        Case "defaultinitiator"
          t.HeaderText = "Default Initiator"
          t.width = 400

        Case "defaultowner"
          t.HeaderText = "Default Owner"
          t.width = 400

        Case "pwd"
          t.HeaderText = "Password"
          ' Also masks the editor with asterisks, on top of the column being hidden and read-only.
          t.TextBox.PasswordChar = "*"c
          t.width = 0

        Case "mail_server"
          t.HeaderText = "Mail Server"
          t.width = 200

        Case "mail_from"
          t.HeaderText = "Mail From"
          t.width = 100

        Case "mail_subject"
          t.HeaderText = "Mail Subject"
          t.width = 200

        Case "mail_message", "mail_body"
          t.HeaderText = "Message Body"
          t.width = 400

        Case "directory"
          t.HeaderText = "Target Folder"
          t.width = 400

        Case "interval"
          t.HeaderText = "Interval"
          t.width = 100

        Case "includesub"
          t.HeaderText = "Include Subfolders"
          t.width = 100

        Case "retain"
          t.HeaderText = "Retain"
          t.width = 100

      End Select

      ' c refers to the same column object as t.
      tstyle.GridColumnStyles.Add(c)

    Next

    tstyle.RowHeadersVisible = True
    tstyle.RowHeaderWidth = 10
    dg.TableStyles.Add(tstyle)
    ' The grid itself is not read-only, but its columns are, and the view below refuses edits, so
    ' nothing changes through the grid.
    dg.ReadOnly = False
    dg.CaptionVisible = False

    ' Binding a DataTable binds its DefaultView, so this CurrencyManager's list is that view,
    ' which is why the menu handlers index DefaultView with CurrentRowIndex. Turning off new,
    ' delete and edit leaves the menu dialogs as the only way to change rows.
    Dim c1 As CurrencyManager = DirectCast(Me.BindingContext(dg.DataSource, dg.DataMember), CurrencyManager)
    CType(c1.List, DataView).AllowNew = False
    CType(c1.List, DataView).AllowDelete = False
    CType(c1.List, DataView).AllowEdit = False

  End Sub

  ''' <summary>
  ''' Follows the same steps as SetupGrid with its own column list. Its Case Else sets width 0,
  ''' which hides every column it does not name.
  ''' </summary>
  Public Sub SetupGridImports(ByRef dg As DataGrid, ByVal data As DataTable)

    Dim tstyle As New DataGridTableStyle
    Dim c As Object
    Dim sf As New StringFunctions

    dg.TableStyles.Clear()
    tstyle.MappingName = data.TableName

    For Each col As DataColumn In data.Columns
      Dim t As New DataGridSupport.DataGridColumnControls.DataGridColoredTextBoxColumn
      t.ReadOnly = True
      t.MappingName = col.ColumnName
      t.TextBox.CharacterCasing = CharacterCasing.Upper
      t.NullText = ""
      t.HeaderText = sf.ProperCase(col.ColumnName)
      t.Width = 100

      c = t

      If IsNumeric(t.MappingName.Substring(0, 2)) Then
        t.Width = 50
        t.NullText = "0"
        t.NumericOnly = True
        t.HeaderText = CInt(Integer.Parse(t.MappingName.Substring(0, 2))).ToString & " " & t.MappingName.Substring(2)
      End If

      Select Case t.MappingName.ToLower
        Case "method"
          t.HeaderText = "Method"
          t.width = 80

        Case "site"
          t.HeaderText = "Site"
          t.width = 80

        Case "sourcepath"
          t.HeaderText = "Source Directory"
          t.width = 80

        Case "sql_server"
          t.HeaderText = "SQL Server"
          t.width = 100

        Case "sql_account"
          t.HeaderText = "SQL Account"
          t.width = 80

        Case "sql_password"
          t.HeaderText = "SQL Password"
          t.width = 0

        Case "sql_database"
          t.HeaderText = "SQL Database"
          t.width = 100

        Case Else
          t.width = 0

      End Select

      tstyle.GridColumnStyles.Add(c)

    Next

    tstyle.RowHeadersVisible = True
    tstyle.RowHeaderWidth = 10
    dg.TableStyles.Add(tstyle)
    dg.ReadOnly = False
    dg.CaptionVisible = False

    Dim c1 As CurrencyManager = DirectCast(Me.BindingContext(dg.DataSource, dg.DataMember), CurrencyManager)
    CType(c1.List, DataView).AllowNew = False
    CType(c1.List, DataView).AllowDelete = False
    CType(c1.List, DataView).AllowEdit = False

  End Sub

  ''' <summary>
  ''' Sets up the IntegrationSiteInfo grid and shows only the listed columns. "site" gets width 1,
  ''' so it is present but almost invisible, and wssak is hidden at width 0.
  ''' </summary>
  Public Sub SetupGridSIS(ByRef dg As DataGrid, ByVal data As DataTable)

    Dim tstyle As New DataGridTableStyle
    Dim c As Object
    Dim sf As New StringFunctions

    dg.TableStyles.Clear()
    tstyle.MappingName = data.TableName

    For Each col As DataColumn In data.Columns
      Dim t As New DataGridSupport.DataGridColumnControls.DataGridColoredTextBoxColumn
      t.ReadOnly = True
      t.MappingName = col.ColumnName
      t.TextBox.CharacterCasing = CharacterCasing.Upper
      t.NullText = ""
      t.HeaderText = sf.ProperCase(col.ColumnName)
      t.Width = 100

      c = t

      If IsNumeric(t.MappingName.Substring(0, 2)) Then
        t.Width = 50
        t.NullText = "0"
        t.NumericOnly = True
        t.HeaderText = CInt(Integer.Parse(t.MappingName.Substring(0, 2))).ToString & " " & t.MappingName.Substring(2)
      End If

      Select Case t.MappingName.ToLower
        Case "site"
          t.HeaderText = "Site"
          t.width = 1

        Case "method"
          t.HeaderText = "Method"
          t.width = 80

        Case "job_type"
          t.HeaderText = "Job Type"
          t.width = 80

        Case "input_path"
          t.HeaderText = "Input Path"
          t.width = 100

        Case "output_path"
          t.HeaderText = "Output Path"
          t.width = 100

        Case "wsurl"
          t.HeaderText = "Web Service URL"
          t.width = 100

        Case "wssak"
          t.HeaderText = "Secure Access Key"
          t.width = 0

        Case "mail_server"
          t.HeaderText = "Mail Server"
          t.width = 200

        Case "mail_from"
          t.HeaderText = "Mail From"
          t.width = 100

        Case "mail_subject"
          t.HeaderText = "Mail Subject"
          t.width = 200

        Case "mail_body"
          t.HeaderText = "Mail Body"
          t.width = 400

        Case "tzoffset"
          t.HeaderText = "TZ Offset"
          t.width = 100

        Case Else
          t.width = 0

      End Select

      tstyle.GridColumnStyles.Add(c)

    Next

    tstyle.RowHeadersVisible = True
    tstyle.RowHeaderWidth = 10
    dg.TableStyles.Add(tstyle)
    dg.ReadOnly = False
    dg.CaptionVisible = False

    Dim c1 As CurrencyManager = DirectCast(Me.BindingContext(dg.DataSource, dg.DataMember), CurrencyManager)
    CType(c1.List, DataView).AllowNew = False
    CType(c1.List, DataView).AllowDelete = False
    CType(c1.List, DataView).AllowEdit = False

  End Sub

  ''' <summary>
  ''' Hides Edit while the file aging tab is active, since the Edit handler has no FileAging branch.
  ''' Leave shows it again for the other tabs.
  ''' </summary>
  Private Sub TabPageAging_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageAging.Enter
    MenuItem2.Visible = False
  End Sub

  Private Sub TabPageAging_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageAging.Leave
    MenuItem2.Visible = True
  End Sub

End Class
