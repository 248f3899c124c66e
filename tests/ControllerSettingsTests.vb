Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Symphony.Interlude.Controller

''' <summary>
''' The settings window with its add/edit dialogs, and the dialogs' test buttons,
''' in this process as the tray menu opens them (the dialogs' modal windows answered by
''' ControllerDialogs).
''' </summary>
<TestFixture, Apartment(ApartmentState.STA)>
Public Class ControllerSettingsTests

    ''' <summary>FormSettings keeps the file beside the program; here beside the service's copy.</summary>
    Private Shared Sub PointAt(form As FormSettings, file As String)
        ' The private field is found by its name at run time, so renaming it makes GetField return
        ' Nothing and this line throw. It has to be set before Show, because showing the window is
        ' what creates the file at this path.
        GetType(FormSettings).GetField("sfile", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, file)
    End Sub

    ''' <summary>
    ''' Clicks Add, Edit or Remove in the tab's grid menu. The grid's current row is its first
    ''' (Mono's DataGrid here doesn't move it to a later row), so Edit and Remove act on row 0.
    ''' </summary>
    Private Shared Function Menu(form As FormSettings, tab As String, grid As String, item As Integer) As DataTable
        ' The tab that holds the grid is made current before its menu is used, as a user would
        ' reach it. Find searches all nested controls and uses Single, so each designer name must
        ' match exactly one control.
        ControllerDialogs.Find(Of TabControl)(form, "TabControls").SelectedTab = ControllerDialogs.Find(Of TabPage)(form, tab)
        Dim dg As DataGrid = ControllerDialogs.Find(Of DataGrid)(form, grid)
        ' PerformClick runs the menu handler on this thread. An Add or Edit dialog it opens runs
        ' its own modal loop, and the ControllerDialogs timer ticks inside that loop. So this call
        ' returns only after the queued answer has closed the dialog.
        dg.ContextMenu.MenuItems(item).PerformClick()
        ' Read after the click, so the caller sees the rows as the handler left them. DirectCast
        ' throws if the grid is bound to anything other than a DataTable.
        Return DirectCast(dg.DataSource, DataTable)
    End Function

    ''' <summary>
    ''' These are positions in each grid's context menu. Index 2 is never clicked by these tests.
    ''' </summary>
    Private Const Add As Integer = 0, Edit As Integer = 1, Remove As Integer = 3

    ''' <summary>
    ''' Every tab is driven only through its menu and dialogs, and the check reads the file back
    ''' only after OK. That way the assertions cover what FormSettings saves, not just what its
    ''' grids show.
    ''' </summary>
    <Test>
    Public Sub SettingsAddEditRemoveOnEveryTabAndOkWritesTheFileTheServiceStartsFrom()
        Using symphony As New StandIn, svc As New ServiceHost, d As New ControllerDialogs
            symphony.Start()
            Dim file As String = Path.Combine(svc.Folder, "Symphony.Interlude.Settings.XML")
            ' The folder sits inside the service folder so that the tree walk in the file aging
            ' answer can reach it one path part at a time.
            Dim aging As String = Directory.CreateDirectory(Path.Combine(svc.Folder, "aging")).FullName
            Dim form As New FormSettings
            PointAt(form, file)
            ' Show, not ShowDialog, keeps this thread free to click menus. The modal dialogs those
            ' clicks open still pump messages, so the answer timer keeps ticking.
            form.Show()
            Assert.IsTrue(IO.File.Exists(file), "the window creates the settings file")
            Dim table As DataTable

            ' Each tab: add a row, edit it, add a second, remove the first.
            For Each site As String In {"WEST", "MAIN"}
                ' The answer is queued before the click because Menu blocks until the dialog
                ' closes. Answers are taken first-queued-first for their window type, and this one
                ' runs during this iteration's Menu call, so site holds this iteration's value.
                d.Answer(Of FormEmailAddEdit)(Sub(f)
                                                  ControllerDialogs.Find(Of TextBox)(f, "TextBoxSite").Text = site
                                                  ControllerDialogs.Find(Of TextBox)(f, "TextBoxServiceURL").Text = symphony.Url
                                                  ControllerDialogs.Find(Of TextBox)(f, "TextBoxSAK").Text = StandIn.SAK
                                                  ' Button1 accepts the dialog. If its handler left
                                                  ' DialogResult at None, the wrapper in Answer would
                                                  ' log a "Left open" message, which the check after
                                                  ' OK turns into a failure.
                                                  ControllerDialogs.Click(f, "Button1")
                                              End Sub)
                Menu(form, "TabPageNotify", "DataGridEmails", Add)
                ' MAIN is only added. WEST is added and then edited, so at Remove the table holds
                ' WEST (row 0, ScanRate 60) and then MAIN. Removing row 0 leaves only MAIN.
                If site = "MAIN" Then Exit For
                d.Answer(Of FormEmailAddEdit)(Sub(f)
                                                  ControllerDialogs.Find(Of NumericUpDown)(f, "numScanRate").Value = 60
                                                  ControllerDialogs.Click(f, "Button1")
                                              End Sub)
                ' At this point WEST is the table's only row, so the Edit on row 0 edits it.
                table = Menu(form, "TabPageNotify", "DataGridEmails", Edit)
                Assert.AreEqual(60, table.Rows(0)("ScanRate"), "e-mail row edited")
            Next
            table = Menu(form, "TabPageNotify", "DataGridEmails", Remove)
            Assert.AreEqual({"MAIN"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("Site")).ToArray)

            ' Integration sites: the dialog loads job types and template fields from the stand-in.
            Dim jobTypes As New List(Of String), fields As New List(Of String)
            For Each subject As String In {"First", "Second"}
                d.Answer(Of FormSISAddEdit)(Sub(f)
                                                ControllerDialogs.Find(Of TextBox)(f, "TextBoxSite").Text = "MAIN"
                                                ControllerDialogs.Find(Of TextBox)(f, "TextBoxMailSubject").Text = subject
                                                ControllerDialogs.Find(Of TextBox)(f, "TxtWSURL").Text = symphony.Url
                                                ControllerDialogs.Find(Of TextBox)(f, "TxtWSSAK").Text = StandIn.SAK
                                                GetType(FormSISAddEdit).GetMethod("BuildJobTypesList", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                                                jobTypes.AddRange(ControllerDialogs.Find(Of ComboBox)(f, "cbJobType").Items.Cast(Of String))
                                                ' The dgvSIS column at index 1 must be a combo box
                                                ' column, or DirectCast throws. Its items are the
                                                ' template fields the dialog offers.
                                                fields.AddRange(DirectCast(ControllerDialogs.Find(Of DataGridView)(f, "dgvSIS").Columns(1), DataGridViewComboBoxColumn).Items.Cast(Of String))
                                                ControllerDialogs.Find(Of TextBox)(f, "txtInputPath").Text = Path.Combine(svc.Folder, "in")
                                                ControllerDialogs.Find(Of TextBox)(f, "txtOutputPath").Text = Path.Combine(svc.Folder, "out")
                                                ControllerDialogs.Find(Of TextBox)(f, "TextBoxMailServer").Text = "127.0.0.1"
                                                ControllerDialogs.Find(Of TextBox)(f, "TextBoxMailFrom").Text = "interlude@example.com"
                                                ControllerDialogs.Click(f, "Button1")
                                            End Sub)
                Menu(form, "TabPageSIS", "DataGridSIS", Add)
                ' Same pattern as the e-mail tab: First is added and renamed "Edited", then Second
                ' is added. Remove on row 0 takes out "Edited" and leaves Second.
                If subject = "Second" Then Exit For
                d.Answer(Of FormSISAddEdit)(Sub(f)
                                                ControllerDialogs.Find(Of TextBox)(f, "TextBoxMailSubject").Text = "Edited"
                                                ControllerDialogs.Click(f, "Button1")
                                            End Sub)
                table = Menu(form, "TabPageSIS", "DataGridSIS", Edit)
                Assert.AreEqual("Edited", table.Rows(0)("Mail_Subject"), "integration row edited")
            Next
            ' Both runs of the dialog add to these lists, so each assertion passes if either run
            ' loaded the value.
            CollectionAssert.Contains(jobTypes, "DICTATION")
            CollectionAssert.Contains(fields, "REQUESTOR_EMAIL")
            table = Menu(form, "TabPageSIS", "DataGridSIS", Remove)
            Assert.AreEqual({"Second"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("Mail_Subject")).ToArray)

            ' File aging (the tab offers no Edit): add a folder, remove it again.
            d.Answer(Of FormFAAddEdit)(Sub(f)
                                           ' The dialog must hold exactly one TreeView. Its top
                                           ' node's children include a node named "/", where the
                                           ' walk begins.
                                           Dim tree As TreeView = ControllerDialogs.AllControls(f).OfType(Of TreeView).Single
                                           Dim node As TreeNode = tree.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "/")
                                           ' Splitting a rooted path such as /a/b/aging on "/"
                                           ' gives an empty first part, which Skip(1) drops. The
                                           ' walk then visits a, b and aging, expanding each node
                                           ' before searching its children. First throws if a part
                                           ' is missing.
                                           For Each part As String In aging.Split("/"c).Skip(1)
                                               node.Expand()
                                               node = node.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = part)
                                           Next
                                           tree.SelectedNode = node
                                           ControllerDialogs.Click(f, "Button1")
                                       End Sub)
            ' This tab has no Edit, so the new row is row 0 and must hold the full path that was
            ' selected.
            table = Menu(form, "TabPageAging", "DataGridFileLocations", Add)
            Assert.AreEqual(aging, table.Rows(0)("Directory"))
            table = Menu(form, "TabPageAging", "DataGridFileLocations", Remove)
            Assert.AreEqual(0, table.Rows.Count)

            ' Heart beat.
            For Each mail As String In {"first@example.com", "ops@example.com"}
                d.Answer(Of FormHB)(Sub(f)
                                        ControllerDialogs.Find(Of TextBox)(f, "txtMailServer").Text = "127.0.0.1"
                                        ControllerDialogs.Find(Of TextBox)(f, "txtMailFrom").Text = "interlude@example.com"
                                        ControllerDialogs.Find(Of TextBox)(f, "txtEmails").Text = mail
                                        ControllerDialogs.Find(Of TextBox)(f, "txtWSURL").Text = symphony.Url
                                        ControllerDialogs.Find(Of TextBox)(f, "txtWSSAK").Text = StandIn.SAK
                                        ControllerDialogs.Click(f, "ButtonAdd")
                                        ControllerDialogs.Click(f, "Button1")
                                    End Sub)
                Menu(form, "TabPageHealth", "DataGridHB", Add)
                If mail = "ops@example.com" Then Exit For
                d.Answer(Of FormHB)(Sub(f)
                                        ControllerDialogs.Find(Of TextBox)(f, "txtEmails").Text = "edited@example.com"
                                        ControllerDialogs.Click(f, "Button1")
                                    End Sub)
                table = Menu(form, "TabPageHealth", "DataGridHB", Edit)
                Assert.AreEqual("edited@example.com", table.Rows(0)("Emails"), "heart beat row edited")
            Next
            table = Menu(form, "TabPageHealth", "DataGridHB", Remove)
            Assert.AreEqual({"ops@example.com"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("Emails")).ToArray)

            ' Archiving.
            For Each rate As Integer In {300, 600}
                ' rate is the loop value. The 300 row is edited to 60 before 600 is added, so
                ' Remove on row 0 leaves only the 600 row.
                d.Answer(Of FormArchiveAddEdit)(Sub(f)
                                                    ControllerDialogs.Find(Of NumericUpDown)(f, "numScanRate").Value = rate
                                                    ControllerDialogs.Find(Of TextBox)(f, "TextBoxServiceURL").Text = symphony.Url
                                                    ControllerDialogs.Find(Of TextBox)(f, "TextBoxSAK").Text = StandIn.SAK
                                                    ControllerDialogs.Click(f, "Button1")
                                                End Sub)
                Menu(form, "TabPageArchiving", "DataGridArchiving", Add)
                If rate = 600 Then Exit For
                d.Answer(Of FormArchiveAddEdit)(Sub(f)
                                                    ControllerDialogs.Find(Of NumericUpDown)(f, "numScanRate").Value = 60
                                                    ControllerDialogs.Click(f, "Button1")
                                                End Sub)
                table = Menu(form, "TabPageArchiving", "DataGridArchiving", Edit)
                Assert.AreEqual(60, table.Rows(0)("ScanRate"), "archive row edited")
            Next
            table = Menu(form, "TabPageArchiving", "DataGridArchiving", Remove)
            ' The values are converted with CInt so the result is an Integer array and the
            ' comparison does not depend on the column's numeric type.
            Assert.AreEqual({600}, table.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ScanRate"))).ToArray)

            ControllerDialogs.Click(form, "ButtonOk")
            ' Either outcome counts as closing: the form disposed, or only hidden.
            Assert.IsTrue(form.IsDisposed OrElse Not form.Visible, "OK closes the window")

            Dim written As New dsSettings
            ' ReadSchema takes the schema from the file itself, so the rows load into the typed
            ' tables the assertions below read.
            written.ReadXml(file, XmlReadMode.ReadSchema)
            ' A "Left open" message means some answer's dialog did not close on its own. All
            ' messages are shown as the failure text so the dialog in question can be identified.
            CollectionAssert.IsEmpty(d.Messages.Where(Function(m) m.StartsWith("Left open")), String.Join(vbLf, d.Messages))
            Assert.AreEqual({"MAIN"}, written.EmailNotifications.Select(Function(r) r.Site).ToArray)
            Assert.AreEqual({"Second"}, written.IntegrationSiteInfo.Select(Function(r) r.Mail_Subject).ToArray)
            Assert.AreEqual("DICTATION", written.IntegrationSiteInfo(0).Job_Type)
            Assert.AreEqual(0, written.FileAging.Count)
            Assert.AreEqual({"ops@example.com"}, written.HeartBeat.Select(Function(r) r.Emails).ToArray)
            ' Two rows were added with the same URL and one was removed, yet the site must still
            ' be listed once for the row that remains.
            Assert.AreEqual({symphony.Url}, written.HeartBeatSites.Select(Function(r) r.WSURL).ToArray, "the sites stay for the health check left")
            Assert.AreEqual({600}, written.Archives.Select(Function(r) CInt(r.ScanRate)).ToArray)

            ' The service starts from the file the window wrote.
            svc.Start(writeSettings:=False)
            ' Each awaited line belongs to one part of the written file: the archive job, the
            ' e-mail notification scanner and the MAIN integration site.
            svc.WaitFor("ARCHIVE JOB WAITING TO RUN AGAIN")
            svc.WaitFor("NOTIFICATION SCANNER RUNNING")
            svc.WaitFor("MAIN: INTEGRATION SCANNER")
        End Using
    End Sub

    ''' <summary>
    ''' Each add dialog is opened as FormSettings opens it, with a mode and a new row. Its test
    ''' buttons open result windows that close by themselves, so those answers pass closes:=False
    ''' and KeepRows captures the rows as the window closes.
    ''' </summary>
    <Test>
    Public Sub TestButtonsShowTheStandInsAnswers()
        Using symphony As New StandIn, mail As New SmtpServer, d As New ControllerDialogs
            symphony.Start()
            Dim settings As New dsSettings
            Dim rows As New Dictionary(Of String, List(Of String))

            ' Each add dialog's test button, as FormSettings opens the dialog.
            Dim archive As New FormArchiveAddEdit With {.Mode = FormArchiveAddEdit.EnumModes.Add, .Row = settings.Archives.NewRow}
            d.Answer(Of FormArchiveAddEdit)(Sub(f)
                                                ControllerDialogs.Find(Of TextBox)(f, "TextBoxServiceURL").Text = symphony.Url
                                                ControllerDialogs.Find(Of TextBox)(f, "TextBoxSAK").Text = StandIn.SAK
                                                ' The inner answer is queued from inside the outer
                                                ' one, before ButtonTest is clicked. That click
                                                ' blocks in the result window's modal loop, where
                                                ' the timer hands the window to this answer.
                                                d.Answer(Of FormWSTest)(Sub(t) rows("ARCHIVE") = ControllerDialogs.KeepRows(t), closes:=False)
                                                ControllerDialogs.Click(f, "ButtonTest")
                                                ' Button2 ends the dialog, and this ShowDialog call
                                                ' then returns. If it left DialogResult at None, the
                                                ' dialog would be closed for it with a "Left open"
                                                ' message.
                                                ControllerDialogs.Click(f, "Button2")
                                            End Sub)
            archive.ShowDialog()

            Dim email As New FormEmailAddEdit With {.Mode = FormEmailAddEdit.EnumModes.Add, .Row = settings.EmailNotifications.NewRow}
            d.Answer(Of FormEmailAddEdit)(Sub(f)
                                              ControllerDialogs.Find(Of TextBox)(f, "TextBoxSite").Text = "MAIN"
                                              ControllerDialogs.Find(Of TextBox)(f, "TextBoxServiceURL").Text = symphony.Url
                                              ControllerDialogs.Find(Of TextBox)(f, "TextBoxSAK").Text = StandIn.SAK
                                              d.Answer(Of FormWSTest)(Sub(t) rows("SYMPHONY_EMAIL") = ControllerDialogs.KeepRows(t), closes:=False)
                                              ControllerDialogs.Click(f, "ButtonTest")
                                              ControllerDialogs.Click(f, "Button2")
                                          End Sub)
            email.ShowDialog()

            ' FormHB also gets the HeartBeatSites table, the same one the settings file keeps for
            ' heart beat sites.
            Dim hb As New FormHB With {.Mode = FormHB.EnumModes.Add, .Row = settings.HeartBeat.NewRow, .Sites = settings.HeartBeatSites}
            d.Answer(Of FormHB)(Sub(f)
                                    ControllerDialogs.Find(Of TextBox)(f, "txtWSURL").Text = symphony.Url
                                    ControllerDialogs.Find(Of TextBox)(f, "txtWSSAK").Text = StandIn.SAK
                                    d.Answer(Of FormWSTest)(Sub(t) rows("HEARTBEAT") = ControllerDialogs.KeepRows(t), closes:=False)
                                    ControllerDialogs.Click(f, "ButtonTest")
                                    ControllerDialogs.Click(f, "Button2")
                                End Sub)
            hb.ShowDialog()

            Dim sis As New FormSISAddEdit With {.Mode = FormSISAddEdit.EnumModes.Add, .Row = settings.IntegrationSiteInfo.NewRow, .FieldMapping = settings.IntegrationFieldMapping}
            ' The new row is given an SISID of its own before the dialog opens.
            sis.Row("SISID") = Guid.NewGuid.ToString
            d.Answer(Of FormSISAddEdit)(Sub(f)
                                            ControllerDialogs.Find(Of TextBox)(f, "TxtWSURL").Text = symphony.Url
                                            ControllerDialogs.Find(Of TextBox)(f, "TxtWSSAK").Text = StandIn.SAK
                                            ' Each method gets its own answer queued right before
                                            ' its click, because an answer is used once. The rows
                                            ' are stored under that iteration's method name.
                                            For Each method As String In {"BIGHAND", "RENRILIO"}
                                                ControllerDialogs.Find(Of ComboBox)(f, "ComboBoxMethod").Text = method
                                                d.Answer(Of FormWSTest)(Sub(t) rows(method) = ControllerDialogs.KeepRows(t), closes:=False)
                                                ControllerDialogs.Click(f, "ButtonTestWS")
                                            Next
                                            ' The mail test asks for the recipient first.
                                            ControllerDialogs.Find(Of TextBox)(f, "TextBoxMailServer").Text = "127.0.0.1"
                                            ControllerDialogs.Find(Of TextBox)(f, "TextBoxMailFrom").Text = "interlude@example.com"
                                            ' Answers match on the exact type, so Answer(Of Form)
                                            ' takes only a plain Form, which here is the recipient
                                            ' prompt. It does not match FormSMTPTest, which is
                                            ' queued next and opens after the prompt's OK.
                                            d.Answer(Of Form)(Sub(box)
                                                                  ControllerDialogs.AllControls(box).OfType(Of TextBox).Single.Text = "someone@example.com"
                                                                  ControllerDialogs.AllControls(box).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
                                                              End Sub)
                                            d.Answer(Of FormSMTPTest)(Sub(t) rows("SMTP") = ControllerDialogs.KeepRows(t), closes:=False)
                                            ControllerDialogs.Click(f, "ButtonTest")
                                            ControllerDialogs.Click(f, "Button2")
                                        End Sub)
            sis.ShowDialog()

            CollectionAssert.IsEmpty(d.Messages.Where(Function(m) m.StartsWith("Left open")), String.Join(vbLf, d.Messages))
            StringAssert.Contains("Number of jobs in archive queue:", String.Join(vbLf, rows("ARCHIVE")))
            StringAssert.Contains("Number of configured notifications:", String.Join(vbLf, rows("SYMPHONY_EMAIL")))
            StringAssert.Contains("Connected to web service", String.Join(vbLf, rows("HEARTBEAT")))
            StringAssert.Contains("Max Request Length:", String.Join(vbLf, rows("BIGHAND")))
            StringAssert.Contains("Number of transactions to process:", String.Join(vbLf, rows("RENRILIO")))
            ' 250 is the SMTP success reply code, so the test window's rows must show the local
            ' server accepting the command.
            StringAssert.Contains("250", String.Join(vbLf, rows("SMTP")))
            ' The test mail must reach the local server for the recipient typed into the prompt.
            StringAssert.Contains("The following message is a test", mail.WaitFor("someone@example.com", 20))
        End Using
    End Sub

    ''' <summary>
    ''' A click on a column header sorts the grid's view of the table; Edit and Remove then act on
    ''' the row the grid shows at its cursor, not on the table's row of that number.
    ''' </summary>
    <Test>
    Public Sub EditAndRemoveActOnTheRowTheSortedGridShows()
        ' The "N" format gives a GUID without hyphens, so each run gets its own empty folder for
        ' the settings file.
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "interlude-" & Guid.NewGuid.ToString("N"))).FullName
        Using d As New ControllerDialogs, form As New FormSettings
            PointAt(form, Path.Combine(folder, "Symphony.Interlude.Settings.XML"))
            form.Show()
            ' The grid's source is the typed e-mail table, so rows are added directly here with no
            ' dialogs.
            Dim table As dsSettings.EmailNotificationsDataTable = DirectCast(ControllerDialogs.Find(Of DataGrid)(form, "DataGridEmails").DataSource, dsSettings.EmailNotificationsDataTable)
            table.AddEmailNotificationsRow(300, "http://west.example.com/", "key", "WEST")
            table.AddEmailNotificationsRow(300, "http://main.example.com/", "key", "MAIN")
            ' Sorting by Site shows MAIN first, while table row 0 is WEST. So Edit must change
            ' MAIN, and Remove must then delete MAIN too, leaving WEST.
            table.DefaultView.Sort = "Site"
            d.Answer(Of FormEmailAddEdit)(Sub(f)
                                              ControllerDialogs.Find(Of NumericUpDown)(f, "numScanRate").Value = 60
                                              ControllerDialogs.Click(f, "Button1")
                                          End Sub)
            Menu(form, "TabPageNotify", "DataGridEmails", Edit)
            ' The row is looked up by Site rather than by position, because sorting changed which
            ' row is shown first.
            Assert.AreEqual(60, table.Select("Site = 'MAIN'")(0)("ScanRate"), "the shown row edited")
            Menu(form, "TabPageNotify", "DataGridEmails", Remove)
            Assert.AreEqual({"WEST"}, table.Select().Select(Function(r) r("Site")).ToArray)
        End Using
        Directory.Delete(folder, True)
    End Sub

End Class
