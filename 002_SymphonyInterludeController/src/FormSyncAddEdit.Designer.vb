<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSyncAddEdit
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

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DirtyChecker1 As Zalrano.Lea.Controls.DirtyChecker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxPWD As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxUID As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonTest As System.Windows.Forms.Button
    Friend WithEvents TextBoxSAK As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxServiceURL As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSiteID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelOID As System.Windows.Forms.Label
    Friend WithEvents cbDatabase As System.Windows.Forms.ComboBox
    Friend WithEvents txtPWD As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtUID As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtServer As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents numScanRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DirtyChecker2 As Zalrano.Lea.Controls.DirtyChecker
    Friend WithEvents ComboBoxMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSite As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSyncAddEdit))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonTest = New System.Windows.Forms.Button()
        Me.TextBoxSiteID = New System.Windows.Forms.TextBox()
        Me.cbDatabase = New System.Windows.Forms.ComboBox()
        Me.txtPWD = New System.Windows.Forms.TextBox()
        Me.TxtUID = New System.Windows.Forms.TextBox()
        Me.TxtServer = New System.Windows.Forms.TextBox()
        Me.numScanRate = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxMethod = New System.Windows.Forms.ComboBox()
        Me.TextBoxSite = New System.Windows.Forms.TextBox()
        Me.DirtyChecker1 = New Zalrano.Lea.Controls.DirtyChecker(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxPWD = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxUID = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxSAK = New System.Windows.Forms.TextBox()
        Me.TextBoxServiceURL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelOID = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DirtyChecker2 = New Zalrano.Lea.Controls.DirtyChecker(Me.components)
        CType(Me.numScanRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Button1, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button1, False)
        Me.Button1.Location = New System.Drawing.Point(391, 286)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Save"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Button2, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button2, False)
        Me.Button2.Location = New System.Drawing.Point(472, 286)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Cancel"
        '
        'ButtonTest
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.ButtonTest, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.ButtonTest, False)
        Me.ButtonTest.Image = CType(resources.GetObject("ButtonTest.Image"), System.Drawing.Image)
        Me.ButtonTest.Location = New System.Drawing.Point(512, 16)
        Me.ButtonTest.Name = "ButtonTest"
        Me.ButtonTest.Size = New System.Drawing.Size(32, 23)
        Me.ButtonTest.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ButtonTest, "Verify that URL given is valid")
        '
        'TextBoxSiteID
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxSiteID, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxSiteID, True)
        Me.TextBoxSiteID.Location = New System.Drawing.Point(53, 62)
        Me.TextBoxSiteID.MaxLength = 10
        Me.TextBoxSiteID.Name = "TextBoxSiteID"
        Me.TextBoxSiteID.Size = New System.Drawing.Size(126, 20)
        Me.TextBoxSiteID.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxSiteID, "The work site number on the Oliver system")
        '
        'cbDatabase
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.cbDatabase, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.cbDatabase, False)
        Me.cbDatabase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDatabase.Location = New System.Drawing.Point(64, 88)
        Me.cbDatabase.Name = "cbDatabase"
        Me.cbDatabase.Size = New System.Drawing.Size(472, 21)
        Me.cbDatabase.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cbDatabase, "SQL database to use")
        '
        'txtPWD
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtPWD, True)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtPWD, False)
        Me.txtPWD.Location = New System.Drawing.Point(64, 64)
        Me.txtPWD.MaxLength = 255
        Me.txtPWD.Name = "txtPWD"
        Me.txtPWD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPWD.Size = New System.Drawing.Size(216, 20)
        Me.txtPWD.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtPWD, "SQL Server login account password")
        '
        'TxtUID
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TxtUID, True)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TxtUID, False)
        Me.TxtUID.Location = New System.Drawing.Point(64, 40)
        Me.TxtUID.MaxLength = 255
        Me.TxtUID.Name = "TxtUID"
        Me.TxtUID.Size = New System.Drawing.Size(216, 20)
        Me.TxtUID.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TxtUID, "SQL Login account")
        '
        'TxtServer
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TxtServer, True)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TxtServer, False)
        Me.TxtServer.Location = New System.Drawing.Point(64, 16)
        Me.TxtServer.MaxLength = 255
        Me.TxtServer.Name = "TxtServer"
        Me.TxtServer.Size = New System.Drawing.Size(472, 20)
        Me.TxtServer.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TxtServer, "Name/IP of SQL Server")
        '
        'numScanRate
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.numScanRate, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.numScanRate, False)
        Me.numScanRate.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numScanRate.Location = New System.Drawing.Point(456, 16)
        Me.numScanRate.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numScanRate.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numScanRate.Name = "numScanRate"
        Me.numScanRate.Size = New System.Drawing.Size(80, 20)
        Me.numScanRate.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.numScanRate, "How often this service will scan for changes")
        Me.numScanRate.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'ComboBoxMethod
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.ComboBoxMethod, True)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.ComboBoxMethod, False)
        Me.ComboBoxMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMethod.Items.AddRange(New Object() {"nQueue"})
        Me.ComboBoxMethod.Location = New System.Drawing.Point(56, 16)
        Me.ComboBoxMethod.Name = "ComboBoxMethod"
        Me.ComboBoxMethod.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxMethod.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxMethod, "Type of operation method to use")
        '
        'TextBoxSite
        '
        Me.TextBoxSite.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxSite, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxSite, True)
        Me.TextBoxSite.Location = New System.Drawing.Point(224, 16)
        Me.TextBoxSite.MaxLength = 10
        Me.TextBoxSite.Name = "TextBoxSite"
        Me.TextBoxSite.Size = New System.Drawing.Size(120, 20)
        Me.TextBoxSite.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxSite, "The Symphony site that data is to synchonized with")
        '
        'DirtyChecker1
        '
        Me.DirtyChecker1.LastDirty = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbDatabase)
        Me.GroupBox1.Controls.Add(Me.txtPWD)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TxtUID)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TxtServer)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBox1, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBox1, False)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(550, 120)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database Connection"
        '
        'Label1
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label1, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label1, False)
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 20)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Password"
        '
        'Label8
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label8, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label8, False)
        Me.Label8.Location = New System.Drawing.Point(8, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 20)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Account"
        '
        'Label9
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label9, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label9, False)
        Me.Label9.Location = New System.Drawing.Point(8, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 20)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Database:"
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxPWD)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBoxUID)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ButtonTest)
        Me.GroupBox2.Controls.Add(Me.TextBoxSAK)
        Me.GroupBox2.Controls.Add(Me.TextBoxServiceURL)
        Me.GroupBox2.Controls.Add(Me.TextBoxSiteID)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.LabelOID)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBox2, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBox2, False)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 181)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(550, 99)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sync Information"
        '
        'TextBoxPWD
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxPWD, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxPWD, True)
        Me.TextBoxPWD.Location = New System.Drawing.Point(412, 64)
        Me.TextBoxPWD.MaxLength = 20
        Me.TextBoxPWD.Name = "TextBoxPWD"
        Me.TextBoxPWD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPWD.Size = New System.Drawing.Size(126, 20)
        Me.TextBoxPWD.TabIndex = 6
        '
        'Label7
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label7, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label7, False)
        Me.Label7.Location = New System.Drawing.Point(351, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Password:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxUID
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxUID, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxUID, True)
        Me.TextBoxUID.Location = New System.Drawing.Point(219, 64)
        Me.TextBoxUID.MaxLength = 20
        Me.TextBoxUID.Name = "TextBoxUID"
        Me.TextBoxUID.Size = New System.Drawing.Size(127, 20)
        Me.TextBoxUID.TabIndex = 5
        '
        'Label6
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label6, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label6, False)
        Me.Label6.Location = New System.Drawing.Point(187, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 16)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "User:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxSAK
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxSAK, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxSAK, True)
        Me.TextBoxSAK.Location = New System.Drawing.Point(53, 40)
        Me.TextBoxSAK.Name = "TextBoxSAK"
        Me.TextBoxSAK.Size = New System.Drawing.Size(488, 20)
        Me.TextBoxSAK.TabIndex = 2
        '
        'TextBoxServiceURL
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxServiceURL, True)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.TextBoxServiceURL, False)
        Me.TextBoxServiceURL.Location = New System.Drawing.Point(53, 16)
        Me.TextBoxServiceURL.Name = "TextBoxServiceURL"
        Me.TextBoxServiceURL.Size = New System.Drawing.Size(456, 20)
        Me.TextBoxServiceURL.TabIndex = 0
        '
        'Label4
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label4, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label4, False)
        Me.Label4.Location = New System.Drawing.Point(6, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 15)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "S.A.K:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label3, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label3, False)
        Me.Label3.Location = New System.Drawing.Point(6, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 12)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Service:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOID
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.LabelOID, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.LabelOID, False)
        Me.LabelOID.Location = New System.Drawing.Point(7, 64)
        Me.LabelOID.Name = "LabelOID"
        Me.LabelOID.Size = New System.Drawing.Size(44, 16)
        Me.LabelOID.TabIndex = 23
        Me.LabelOID.Text = "Site ID:"
        Me.LabelOID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxSite)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ComboBoxMethod)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.numScanRate)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBox3, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBox3, False)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(549, 46)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "General Information"
        '
        'Label2
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label2, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label2, False)
        Me.Label2.Location = New System.Drawing.Point(195, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 15)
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
        'Label11
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label11, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label11, False)
        Me.Label11.Location = New System.Drawing.Point(360, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 23)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Scan Rate (secs):"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DirtyChecker2
        '
        Me.DirtyChecker2.LastDirty = False
        '
        'FormSyncAddEdit
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(554, 312)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me, False)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSyncAddEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Edit Site Synchronizing Service"
        CType(Me.numScanRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
