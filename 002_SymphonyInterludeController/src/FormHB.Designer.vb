<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHB
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DirtyChecker1 As Zalrano.Lea.Controls.DirtyChecker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonTest As System.Windows.Forms.Button
    Friend WithEvents txtWSSAK As System.Windows.Forms.TextBox
    Friend WithEvents txtWSURL As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBoxEmail As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonMail As System.Windows.Forms.Button
    Friend WithEvents txtMailMessage As System.Windows.Forms.TextBox
    Friend WithEvents LabelOLID As System.Windows.Forms.Label
    Friend WithEvents txtMailFrom As System.Windows.Forms.TextBox
    Friend WithEvents txtMailServer As System.Windows.Forms.TextBox
    Friend WithEvents txtMailSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelOID As System.Windows.Forms.Label
    Friend WithEvents txtEmails As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents DataGridSites As System.Windows.Forms.DataGrid
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents DirtyChecker2 As Zalrano.Lea.Controls.DirtyChecker

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHB))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonTest = New System.Windows.Forms.Button()
        Me.ButtonMail = New System.Windows.Forms.Button()
        Me.txtMailFrom = New System.Windows.Forms.TextBox()
        Me.txtMailServer = New System.Windows.Forms.TextBox()
        Me.txtMailSubject = New System.Windows.Forms.TextBox()
        Me.DataGridSites = New System.Windows.Forms.DataGrid()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.DirtyChecker1 = New Zalrano.Lea.Controls.DirtyChecker(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtWSSAK = New System.Windows.Forms.TextBox()
        Me.txtWSURL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBoxEmail = New System.Windows.Forms.GroupBox()
        Me.txtEmails = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMailMessage = New System.Windows.Forms.TextBox()
        Me.LabelOLID = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelOID = New System.Windows.Forms.Label()
        Me.DirtyChecker2 = New Zalrano.Lea.Controls.DirtyChecker(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        CType(Me.DataGridSites, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxEmail.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Button1, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button1, False)
        Me.Button1.Location = New System.Drawing.Point(400, 475)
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
        Me.Button2.Location = New System.Drawing.Point(481, 475)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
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
        'ButtonMail
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.ButtonMail, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.ButtonMail, False)
        Me.ButtonMail.Image = CType(resources.GetObject("ButtonMail.Image"), System.Drawing.Image)
        Me.ButtonMail.Location = New System.Drawing.Point(512, 138)
        Me.ButtonMail.Name = "ButtonMail"
        Me.ButtonMail.Size = New System.Drawing.Size(32, 23)
        Me.ButtonMail.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.ButtonMail, "Verify that URL given is valid")
        '
        'txtMailFrom
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtMailFrom, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtMailFrom, True)
        Me.txtMailFrom.Location = New System.Drawing.Point(56, 40)
        Me.txtMailFrom.MaxLength = 255
        Me.txtMailFrom.Name = "txtMailFrom"
        Me.txtMailFrom.Size = New System.Drawing.Size(472, 20)
        Me.txtMailFrom.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtMailFrom, "Email address to use as source of message")
        '
        'txtMailServer
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtMailServer, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtMailServer, True)
        Me.txtMailServer.Location = New System.Drawing.Point(56, 16)
        Me.txtMailServer.MaxLength = 255
        Me.txtMailServer.Name = "txtMailServer"
        Me.txtMailServer.Size = New System.Drawing.Size(472, 20)
        Me.txtMailServer.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtMailServer, "Option name of an SMTP mail server to use")
        '
        'txtMailSubject
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtMailSubject, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtMailSubject, True)
        Me.txtMailSubject.Location = New System.Drawing.Point(56, 62)
        Me.txtMailSubject.MaxLength = 255
        Me.txtMailSubject.Name = "txtMailSubject"
        Me.txtMailSubject.Size = New System.Drawing.Size(472, 20)
        Me.txtMailSubject.TabIndex = 3
        Me.txtMailSubject.Text = "Symphony Notification Message"
        Me.ToolTip1.SetToolTip(Me.txtMailSubject, "Email subject line to use")
        '
        'DataGridSites
        '
        Me.DataGridSites.CaptionVisible = False
        Me.DataGridSites.DataMember = ""
        Me.DataGridSites.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridSites.Location = New System.Drawing.Point(3, 66)
        Me.DataGridSites.Name = "DataGridSites"
        Me.DataGridSites.Size = New System.Drawing.Size(541, 178)
        Me.DataGridSites.TabIndex = 30
        Me.DataGridSites.ContextMenu = Me.ContextMenu1
        Me.ToolTip1.SetToolTip(Me.DataGridSites, "List of sites this service can communicate with")
        '
        'ButtonAdd
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.ButtonAdd, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.ButtonAdd, False)
        Me.ButtonAdd.Image = CType(resources.GetObject("ButtonAdd.Image"), System.Drawing.Image)
        Me.ButtonAdd.Location = New System.Drawing.Point(512, 40)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(32, 23)
        Me.ButtonAdd.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.ButtonAdd, "Verify that URL given is valid")
        '
        'DirtyChecker1
        '
        Me.DirtyChecker1.LastDirty = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonAdd)
        Me.GroupBox2.Controls.Add(Me.DataGridSites)
        Me.GroupBox2.Controls.Add(Me.ButtonTest)
        Me.GroupBox2.Controls.Add(Me.txtWSSAK)
        Me.GroupBox2.Controls.Add(Me.txtWSURL)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBox2, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBox2, False)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(550, 255)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Symphony Web Service"
        '
        'txtWSSAK
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtWSSAK, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtWSSAK, True)
        Me.txtWSSAK.Location = New System.Drawing.Point(53, 40)
        Me.txtWSSAK.Name = "txtWSSAK"
        Me.txtWSSAK.Size = New System.Drawing.Size(456, 20)
        Me.txtWSSAK.TabIndex = 2
        '
        'txtWSURL
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtWSURL, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtWSURL, True)
        Me.txtWSURL.Location = New System.Drawing.Point(53, 16)
        Me.txtWSURL.Name = "txtWSURL"
        Me.txtWSURL.Size = New System.Drawing.Size(456, 20)
        Me.txtWSURL.TabIndex = 0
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
        'GroupBoxEmail
        '
        Me.GroupBoxEmail.Controls.Add(Me.txtEmails)
        Me.GroupBoxEmail.Controls.Add(Me.Label2)
        Me.GroupBoxEmail.Controls.Add(Me.ButtonMail)
        Me.GroupBoxEmail.Controls.Add(Me.txtMailMessage)
        Me.GroupBoxEmail.Controls.Add(Me.LabelOLID)
        Me.GroupBoxEmail.Controls.Add(Me.txtMailFrom)
        Me.GroupBoxEmail.Controls.Add(Me.txtMailServer)
        Me.GroupBoxEmail.Controls.Add(Me.txtMailSubject)
        Me.GroupBoxEmail.Controls.Add(Me.Label5)
        Me.GroupBoxEmail.Controls.Add(Me.Label6)
        Me.GroupBoxEmail.Controls.Add(Me.LabelOID)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBoxEmail, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBoxEmail, False)
        Me.GroupBoxEmail.Location = New System.Drawing.Point(6, 3)
        Me.GroupBoxEmail.Name = "GroupBoxEmail"
        Me.GroupBoxEmail.Size = New System.Drawing.Size(550, 211)
        Me.GroupBoxEmail.TabIndex = 8
        Me.GroupBoxEmail.TabStop = False
        Me.GroupBoxEmail.Text = "Email Information"
        '
        'txtEmails
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtEmails, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtEmails, True)
        Me.txtEmails.Location = New System.Drawing.Point(56, 138)
        Me.txtEmails.Multiline = True
        Me.txtEmails.Name = "txtEmails"
        Me.txtEmails.Size = New System.Drawing.Size(453, 63)
        Me.txtEmails.TabIndex = 43
        '
        'Label2
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label2, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label2, False)
        Me.Label2.Location = New System.Drawing.Point(6, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 23)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Mail To:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMailMessage
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.txtMailMessage, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.txtMailMessage, True)
        Me.txtMailMessage.Location = New System.Drawing.Point(56, 86)
        Me.txtMailMessage.MaxLength = 1024
        Me.txtMailMessage.Multiline = True
        Me.txtMailMessage.Name = "txtMailMessage"
        Me.txtMailMessage.Size = New System.Drawing.Size(472, 50)
        Me.txtMailMessage.TabIndex = 4
        Me.txtMailMessage.Text = "The following notification is from the Symphony Production Tracking System."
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
        'Label5
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label5, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label5, False)
        Me.Label5.Location = New System.Drawing.Point(3, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 15)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "From:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label6, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label6, False)
        Me.Label6.Location = New System.Drawing.Point(3, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 12)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Server:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'DirtyChecker2
        '
        Me.DirtyChecker2.LastDirty = False
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4})
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "Remove"
        '
        'FormHB
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(563, 501)
        Me.Controls.Add(Me.GroupBoxEmail)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me, False)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormHB"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Edit Health Monitoring Service"
        CType(Me.DataGridSites, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBoxEmail.ResumeLayout(False)
        Me.GroupBoxEmail.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
