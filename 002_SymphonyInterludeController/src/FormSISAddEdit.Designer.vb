<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSISAddEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSISAddEdit))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbJobType = New System.Windows.Forms.ComboBox
        Me.TxtWSSAK = New System.Windows.Forms.TextBox
        Me.TxtWSURL = New System.Windows.Forms.TextBox
        Me.ComboBoxMethod = New System.Windows.Forms.ComboBox
        Me.TextBoxSite = New System.Windows.Forms.TextBox
        Me.ButtonTest = New System.Windows.Forms.Button
        Me.TextBoxMailFrom = New System.Windows.Forms.TextBox
        Me.TextBoxMailServer = New System.Windows.Forms.TextBox
        Me.TextBoxMailSubject = New System.Windows.Forms.TextBox
        Me.cbTZOffset = New System.Windows.Forms.ComboBox
        Me.ButtonTestWS = New System.Windows.Forms.Button
        Me.txtInputPath = New System.Windows.Forms.TextBox
        Me.txtOutputPath = New System.Windows.Forms.TextBox
        Me.GroupBoxSIS = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBoxInputPath = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBoxGeneral = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBoxOutputPath = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBoxFieldMapping = New System.Windows.Forms.GroupBox
        Me.dgvSIS = New System.Windows.Forms.DataGridView
        Me.Field = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Mapped = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBoxEmail = New System.Windows.Forms.GroupBox
        Me.TextBoxMailMessage = New System.Windows.Forms.TextBox
        Me.LabelOLID = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelOID = New System.Windows.Forms.Label
        Me.DirtyChecker1 = New Zalrano.Lea.Controls.DirtyChecker(Me.components)
        Me.DirtyChecker2 = New Zalrano.Lea.Controls.DirtyChecker(Me.components)
        Me.DsSettings = New Symphony.Interlude.Controller.dsSettings
        Me.GroupBoxSIS.SuspendLayout()
        Me.GroupBoxInputPath.SuspendLayout()
        Me.GroupBoxGeneral.SuspendLayout()
        Me.GroupBoxOutputPath.SuspendLayout()
        Me.GroupBoxFieldMapping.SuspendLayout()
        CType(Me.dgvSIS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxEmail.SuspendLayout()
        CType(Me.DsSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Button1, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button1, False)
        Me.Button1.Location = New System.Drawing.Point(391, 648)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Save"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Button2, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button2, False)
        Me.Button2.Location = New System.Drawing.Point(472, 648)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Cancel"
        '
        'cbJobType
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.cbJobType, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.cbJobType, True)
        Me.cbJobType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbJobType.Location = New System.Drawing.Point(64, 63)
        Me.cbJobType.Name = "cbJobType"
        Me.cbJobType.Size = New System.Drawing.Size(472, 21)
        Me.cbJobType.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cbJobType, "Type of job to post as")
        '
        'TxtWSSAK
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TxtWSSAK, True)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TxtWSSAK, True)
        Me.TxtWSSAK.Location = New System.Drawing.Point(64, 40)
        Me.TxtWSSAK.MaxLength = 255
        Me.TxtWSSAK.Name = "TxtWSSAK"
        Me.TxtWSSAK.Size = New System.Drawing.Size(472, 20)
        Me.TxtWSSAK.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TxtWSSAK, "SQL Login account")
        '
        'TxtWSURL
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TxtWSURL, True)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TxtWSURL, True)
        Me.TxtWSURL.Location = New System.Drawing.Point(64, 16)
        Me.TxtWSURL.MaxLength = 255
        Me.TxtWSURL.Name = "TxtWSURL"
        Me.TxtWSURL.Size = New System.Drawing.Size(472, 20)
        Me.TxtWSURL.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TxtWSURL, "Name/IP of SQL Server")
        '
        'ComboBoxMethod
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.ComboBoxMethod, True)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.ComboBoxMethod, True)
        Me.ComboBoxMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMethod.Items.AddRange(New Object() {"BIGHAND", "RENRILIO"})
        Me.ComboBoxMethod.Location = New System.Drawing.Point(56, 16)
        Me.ComboBoxMethod.Name = "ComboBoxMethod"
        Me.ComboBoxMethod.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxMethod.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxMethod, "Type of operation method to use")
        '
        'TextBoxSite
        '
        Me.TextBoxSite.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxSite, True)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxSite, True)
        Me.TextBoxSite.Location = New System.Drawing.Point(215, 17)
        Me.TextBoxSite.MaxLength = 10
        Me.TextBoxSite.Name = "TextBoxSite"
        Me.TextBoxSite.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxSite.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxSite, "The Symphony site that data is to synchonized with")
        '
        'ButtonTest
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.ButtonTest, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.ButtonTest, False)
        Me.ButtonTest.Image = CType(resources.GetObject("ButtonTest.Image"), System.Drawing.Image)
        Me.ButtonTest.Location = New System.Drawing.Point(496, 138)
        Me.ButtonTest.Name = "ButtonTest"
        Me.ButtonTest.Size = New System.Drawing.Size(32, 23)
        Me.ButtonTest.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.ButtonTest, "Verify that URL given is valid")
        '
        'TextBoxMailFrom
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxMailFrom, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxMailFrom, True)
        Me.TextBoxMailFrom.Location = New System.Drawing.Point(56, 40)
        Me.TextBoxMailFrom.MaxLength = 255
        Me.TextBoxMailFrom.Name = "TextBoxMailFrom"
        Me.TextBoxMailFrom.Size = New System.Drawing.Size(472, 20)
        Me.TextBoxMailFrom.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxMailFrom, "Email address to use as source of message")
        '
        'TextBoxMailServer
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxMailServer, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxMailServer, True)
        Me.TextBoxMailServer.Location = New System.Drawing.Point(56, 16)
        Me.TextBoxMailServer.MaxLength = 255
        Me.TextBoxMailServer.Name = "TextBoxMailServer"
        Me.TextBoxMailServer.Size = New System.Drawing.Size(472, 20)
        Me.TextBoxMailServer.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBoxMailServer, "Option name of an SMTP mail server to use")
        '
        'TextBoxMailSubject
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxMailSubject, True)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxMailSubject, False)
        Me.TextBoxMailSubject.Location = New System.Drawing.Point(56, 62)
        Me.TextBoxMailSubject.MaxLength = 255
        Me.TextBoxMailSubject.Name = "TextBoxMailSubject"
        Me.TextBoxMailSubject.Size = New System.Drawing.Size(472, 20)
        Me.TextBoxMailSubject.TabIndex = 3
        Me.TextBoxMailSubject.Text = "Symphony Notification Message"
        Me.ToolTip1.SetToolTip(Me.TextBoxMailSubject, "Email subject line to use")
        '
        'cbTZOffset
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.cbTZOffset, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.cbTZOffset, True)
        Me.cbTZOffset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTZOffset.Location = New System.Drawing.Point(388, 17)
        Me.cbTZOffset.Name = "cbTZOffset"
        Me.cbTZOffset.Size = New System.Drawing.Size(158, 21)
        Me.cbTZOffset.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.cbTZOffset, "Type of job to post as")
        '
        'ButtonTestWS
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.ButtonTestWS, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.ButtonTestWS, False)
        Me.ButtonTestWS.Image = CType(resources.GetObject("ButtonTestWS.Image"), System.Drawing.Image)
        Me.ButtonTestWS.Location = New System.Drawing.Point(504, 90)
        Me.ButtonTestWS.Name = "ButtonTestWS"
        Me.ButtonTestWS.Size = New System.Drawing.Size(32, 23)
        Me.ButtonTestWS.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.ButtonTestWS, "Verify that URL given is valid")
        '
        'txtInputPath
        '
        Me.txtInputPath.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtInputPath, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtInputPath, False)
        Me.txtInputPath.Location = New System.Drawing.Point(10, 21)
        Me.txtInputPath.MaxLength = 255
        Me.txtInputPath.Name = "txtInputPath"
        Me.txtInputPath.ReadOnly = True
        Me.txtInputPath.Size = New System.Drawing.Size(503, 20)
        Me.txtInputPath.TabIndex = 0
        '
        'txtOutputPath
        '
        Me.txtOutputPath.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtOutputPath, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtOutputPath, False)
        Me.txtOutputPath.Location = New System.Drawing.Point(11, 21)
        Me.txtOutputPath.MaxLength = 255
        Me.txtOutputPath.Name = "txtOutputPath"
        Me.txtOutputPath.ReadOnly = True
        Me.txtOutputPath.Size = New System.Drawing.Size(501, 20)
        Me.txtOutputPath.TabIndex = 0
        '
        'GroupBoxSIS
        '
        Me.GroupBoxSIS.Controls.Add(Me.ButtonTestWS)
        Me.GroupBoxSIS.Controls.Add(Me.cbJobType)
        Me.GroupBoxSIS.Controls.Add(Me.TxtWSSAK)
        Me.GroupBoxSIS.Controls.Add(Me.Label8)
        Me.GroupBoxSIS.Controls.Add(Me.Label9)
        Me.GroupBoxSIS.Controls.Add(Me.TxtWSURL)
        Me.GroupBoxSIS.Controls.Add(Me.Label10)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBoxSIS, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBoxSIS, False)
        Me.GroupBoxSIS.Location = New System.Drawing.Point(2, 53)
        Me.GroupBoxSIS.Name = "GroupBoxSIS"
        Me.GroupBoxSIS.Size = New System.Drawing.Size(550, 124)
        Me.GroupBoxSIS.TabIndex = 1
        Me.GroupBoxSIS.TabStop = False
        Me.GroupBoxSIS.Text = "Symphony Integration Web Service"
        '
        'Label8
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label8, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label8, False)
        Me.Label8.Location = New System.Drawing.Point(8, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 20)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "S.A.K."
        '
        'Label9
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label9, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label9, False)
        Me.Label9.Location = New System.Drawing.Point(8, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 15)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Job Type"
        '
        'Label10
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label10, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label10, False)
        Me.Label10.Location = New System.Drawing.Point(8, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 20)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Server"
        '
        'GroupBoxInputPath
        '
        Me.GroupBoxInputPath.Controls.Add(Me.Button3)
        Me.GroupBoxInputPath.Controls.Add(Me.txtInputPath)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBoxInputPath, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBoxInputPath, False)
        Me.GroupBoxInputPath.Location = New System.Drawing.Point(2, 183)
        Me.GroupBoxInputPath.Name = "GroupBoxInputPath"
        Me.GroupBoxInputPath.Size = New System.Drawing.Size(550, 50)
        Me.GroupBoxInputPath.TabIndex = 2
        Me.GroupBoxInputPath.TabStop = False
        Me.GroupBoxInputPath.Text = "Input Path"
        '
        'Button3
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Button3, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button3, False)
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(519, 21)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 24)
        Me.Button3.TabIndex = 1
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBoxGeneral
        '
        Me.GroupBoxGeneral.Controls.Add(Me.cbTZOffset)
        Me.GroupBoxGeneral.Controls.Add(Me.Label1)
        Me.GroupBoxGeneral.Controls.Add(Me.TextBoxSite)
        Me.GroupBoxGeneral.Controls.Add(Me.Label2)
        Me.GroupBoxGeneral.Controls.Add(Me.ComboBoxMethod)
        Me.GroupBoxGeneral.Controls.Add(Me.Label5)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBoxGeneral, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBoxGeneral, False)
        Me.GroupBoxGeneral.Location = New System.Drawing.Point(3, 4)
        Me.GroupBoxGeneral.Name = "GroupBoxGeneral"
        Me.GroupBoxGeneral.Size = New System.Drawing.Size(549, 46)
        Me.GroupBoxGeneral.TabIndex = 0
        Me.GroupBoxGeneral.TabStop = False
        Me.GroupBoxGeneral.Text = "General Information"
        '
        'Label1
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label1, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label1, False)
        Me.Label1.Location = New System.Drawing.Point(323, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 15)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Time zone:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label2, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label2, False)
        Me.Label2.Location = New System.Drawing.Point(183, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Site:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label5, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label5, False)
        Me.Label5.Location = New System.Drawing.Point(8, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Method:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxOutputPath
        '
        Me.GroupBoxOutputPath.Controls.Add(Me.Button4)
        Me.GroupBoxOutputPath.Controls.Add(Me.txtOutputPath)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBoxOutputPath, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBoxOutputPath, False)
        Me.GroupBoxOutputPath.Location = New System.Drawing.Point(3, 239)
        Me.GroupBoxOutputPath.Name = "GroupBoxOutputPath"
        Me.GroupBoxOutputPath.Size = New System.Drawing.Size(549, 50)
        Me.GroupBoxOutputPath.TabIndex = 3
        Me.GroupBoxOutputPath.TabStop = False
        Me.GroupBoxOutputPath.Text = "Output Path"
        '
        'Button4
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Button4, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button4, False)
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(518, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 24)
        Me.Button4.TabIndex = 1
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBoxFieldMapping
        '
        Me.GroupBoxFieldMapping.Controls.Add(Me.dgvSIS)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBoxFieldMapping, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBoxFieldMapping, False)
        Me.GroupBoxFieldMapping.Location = New System.Drawing.Point(2, 295)
        Me.GroupBoxFieldMapping.Name = "GroupBoxFieldMapping"
        Me.GroupBoxFieldMapping.Size = New System.Drawing.Size(550, 173)
        Me.GroupBoxFieldMapping.TabIndex = 6
        Me.GroupBoxFieldMapping.TabStop = False
        Me.GroupBoxFieldMapping.Text = "Field Mapping"
        '
        'dgvSIS
        '
        Me.dgvSIS.AllowUserToAddRows = False
        Me.dgvSIS.AllowUserToDeleteRows = False
        Me.dgvSIS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSIS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Field, Me.Mapped})
        Me.dgvSIS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSIS.Location = New System.Drawing.Point(3, 16)
        Me.dgvSIS.Name = "dgvSIS"
        Me.dgvSIS.RowHeadersVisible = False
        Me.dgvSIS.Size = New System.Drawing.Size(544, 154)
        Me.dgvSIS.TabIndex = 0
        '
        'Field
        '
        Me.Field.Frozen = True
        Me.Field.HeaderText = "Field"
        Me.Field.Name = "Field"
        Me.Field.Width = 250
        '
        'Mapped
        '
        Me.Mapped.Frozen = True
        Me.Mapped.HeaderText = "Mapped To"
        Me.Mapped.Name = "Mapped"
        Me.Mapped.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Mapped.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Mapped.Width = 300
        '
        'GroupBoxEmail
        '
        Me.GroupBoxEmail.Controls.Add(Me.ButtonTest)
        Me.GroupBoxEmail.Controls.Add(Me.TextBoxMailMessage)
        Me.GroupBoxEmail.Controls.Add(Me.LabelOLID)
        Me.GroupBoxEmail.Controls.Add(Me.TextBoxMailFrom)
        Me.GroupBoxEmail.Controls.Add(Me.TextBoxMailServer)
        Me.GroupBoxEmail.Controls.Add(Me.TextBoxMailSubject)
        Me.GroupBoxEmail.Controls.Add(Me.Label4)
        Me.GroupBoxEmail.Controls.Add(Me.Label3)
        Me.GroupBoxEmail.Controls.Add(Me.LabelOID)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBoxEmail, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBoxEmail, False)
        Me.GroupBoxEmail.Location = New System.Drawing.Point(3, 474)
        Me.GroupBoxEmail.Name = "GroupBoxEmail"
        Me.GroupBoxEmail.Size = New System.Drawing.Size(549, 168)
        Me.GroupBoxEmail.TabIndex = 7
        Me.GroupBoxEmail.TabStop = False
        Me.GroupBoxEmail.Text = "Email Information"
        '
        'TextBoxMailMessage
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxMailMessage, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxMailMessage, True)
        Me.TextBoxMailMessage.Location = New System.Drawing.Point(56, 86)
        Me.TextBoxMailMessage.MaxLength = 1024
        Me.TextBoxMailMessage.Multiline = True
        Me.TextBoxMailMessage.Name = "TextBoxMailMessage"
        Me.TextBoxMailMessage.Size = New System.Drawing.Size(472, 50)
        Me.TextBoxMailMessage.TabIndex = 4
        Me.TextBoxMailMessage.Text = "The following notification is from the Symphony Production Tracking System."
        '
        'LabelOLID
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.LabelOLID, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.LabelOLID, False)
        Me.LabelOLID.Location = New System.Drawing.Point(3, 86)
        Me.LabelOLID.Name = "LabelOLID"
        Me.LabelOLID.Size = New System.Drawing.Size(73, 16)
        Me.LabelOLID.TabIndex = 39
        Me.LabelOLID.Text = "Message:"
        Me.LabelOLID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label4, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label4, False)
        Me.Label4.Location = New System.Drawing.Point(3, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "From:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label3, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label3, False)
        Me.Label3.Location = New System.Drawing.Point(3, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 12)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Server:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOID
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.LabelOID, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.LabelOID, False)
        Me.LabelOID.Location = New System.Drawing.Point(3, 66)
        Me.LabelOID.Name = "LabelOID"
        Me.LabelOID.Size = New System.Drawing.Size(50, 16)
        Me.LabelOID.TabIndex = 23
        Me.LabelOID.Text = "Subject:"
        Me.LabelOID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DirtyChecker1
        '
        Me.DirtyChecker1.LastDirty = False
        '
        'DirtyChecker2
        '
        Me.DirtyChecker2.LastDirty = False
        '
        'DsSettings
        '
        Me.DsSettings.DataSetName = "dsSettings"
        Me.DsSettings.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormSISAddEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(554, 674)
        Me.Controls.Add(Me.GroupBoxEmail)
        Me.Controls.Add(Me.GroupBoxFieldMapping)
        Me.Controls.Add(Me.GroupBoxOutputPath)
        Me.Controls.Add(Me.GroupBoxGeneral)
        Me.Controls.Add(Me.GroupBoxInputPath)
        Me.Controls.Add(Me.GroupBoxSIS)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me, False)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSISAddEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Edit Integration Thread"
        Me.GroupBoxSIS.ResumeLayout(False)
        Me.GroupBoxSIS.PerformLayout()
        Me.GroupBoxInputPath.ResumeLayout(False)
        Me.GroupBoxInputPath.PerformLayout()
        Me.GroupBoxGeneral.ResumeLayout(False)
        Me.GroupBoxGeneral.PerformLayout()
        Me.GroupBoxOutputPath.ResumeLayout(False)
        Me.GroupBoxOutputPath.PerformLayout()
        Me.GroupBoxFieldMapping.ResumeLayout(False)
        CType(Me.dgvSIS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxEmail.ResumeLayout(False)
        Me.GroupBoxEmail.PerformLayout()
        CType(Me.DsSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DirtyChecker1 As Zalrano.Lea.Controls.DirtyChecker
    Friend WithEvents GroupBoxSIS As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxInputPath As System.Windows.Forms.GroupBox
    Friend WithEvents cbJobType As System.Windows.Forms.ComboBox
    Friend WithEvents TxtWSSAK As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtWSURL As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxGeneral As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMethod As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSite As System.Windows.Forms.TextBox
    Friend WithEvents txtInputPath As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxOutputPath As System.Windows.Forms.GroupBox
    Friend WithEvents txtOutputPath As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents IntegrationFieldMappingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSettings As Symphony.Interlude.Controller.dsSettings
    Friend WithEvents DirtyChecker2 As Zalrano.Lea.Controls.DirtyChecker
    Friend WithEvents GroupBoxFieldMapping As System.Windows.Forms.GroupBox
    Friend WithEvents dgvSIS As System.Windows.Forms.DataGridView
    Friend WithEvents Field As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mapped As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents GroupBoxEmail As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonTest As System.Windows.Forms.Button
    Friend WithEvents TextBoxMailMessage As System.Windows.Forms.TextBox
    Friend WithEvents LabelOLID As System.Windows.Forms.Label
    Friend WithEvents TextBoxMailFrom As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMailServer As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMailSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelOID As System.Windows.Forms.Label
    Friend WithEvents cbTZOffset As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonTestWS As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
