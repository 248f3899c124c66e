<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEmailAddEdit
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DirtyChecker1 As Zalrano.Lea.Controls.DirtyChecker
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonTest As System.Windows.Forms.Button
    Friend WithEvents TextBoxSAK As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxServiceURL As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSite As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numScanRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonTest = New System.Windows.Forms.Button()
        Me.numScanRate = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxSite = New System.Windows.Forms.TextBox()
        Me.DirtyChecker1 = New Zalrano.Lea.Controls.DirtyChecker(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxSAK = New System.Windows.Forms.TextBox()
        Me.TextBoxServiceURL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.numScanRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button1, False)
        Me.Button1.Location = New System.Drawing.Point(391, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Save"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button2, False)
        Me.Button2.Location = New System.Drawing.Point(472, 136)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Cancel"
        '
        'ButtonTest
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.ButtonTest, False)
        Me.ButtonTest.Location = New System.Drawing.Point(496, 15)
        Me.ButtonTest.Name = "ButtonTest"
        Me.ButtonTest.Size = New System.Drawing.Size(48, 23)
        Me.ButtonTest.TabIndex = 1
        Me.ButtonTest.Text = "Test"
        Me.ToolTip1.SetToolTip(Me.ButtonTest, "Verify that URL given is valid")
        '
        'numScanRate
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.numScanRate, False)
        Me.numScanRate.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numScanRate.Location = New System.Drawing.Point(102, 17)
        Me.numScanRate.Maximum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numScanRate.Minimum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.numScanRate.Name = "numScanRate"
        Me.numScanRate.Size = New System.Drawing.Size(80, 20)
        Me.numScanRate.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.numScanRate, "How often this service will scan for changes")
        Me.numScanRate.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'TextBoxSite
        '
        Me.TextBoxSite.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxSite, True)
        Me.TextBoxSite.Location = New System.Drawing.Point(250, 17)
        Me.TextBoxSite.MaxLength = 10
        Me.TextBoxSite.Name = "TextBoxSite"
        Me.TextBoxSite.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxSite.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.TextBoxSite, "The Symphony site whose e-mail notifications are sent")
        '
        'DirtyChecker1
        '
        Me.DirtyChecker1.LastDirty = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.numScanRate)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TextBoxSite)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBox3, False)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(549, 46)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "General Information"
        '
        'Label11
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label11, False)
        Me.Label11.Location = New System.Drawing.Point(6, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 23)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Scan Rate (secs):"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label2, False)
        Me.Label2.Location = New System.Drawing.Point(210, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Site:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonTest)
        Me.GroupBox2.Controls.Add(Me.TextBoxSAK)
        Me.GroupBox2.Controls.Add(Me.TextBoxServiceURL)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBox2, False)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(550, 71)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Connection Information"
        '
        'TextBoxSAK
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxSAK, True)
        Me.TextBoxSAK.Location = New System.Drawing.Point(53, 40)
        Me.TextBoxSAK.Name = "TextBoxSAK"
        Me.TextBoxSAK.Size = New System.Drawing.Size(488, 20)
        Me.TextBoxSAK.TabIndex = 2
        '
        'TextBoxServiceURL
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.TextBoxServiceURL, True)
        Me.TextBoxServiceURL.Location = New System.Drawing.Point(53, 16)
        Me.TextBoxServiceURL.Name = "TextBoxServiceURL"
        Me.TextBoxServiceURL.Size = New System.Drawing.Size(440, 20)
        Me.TextBoxServiceURL.TabIndex = 0
        '
        'Label4
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label4, False)
        Me.Label4.Location = New System.Drawing.Point(6, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 15)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "S.A.K:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label5, False)
        Me.Label5.Location = New System.Drawing.Point(6, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Service:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormEmailAddEdit
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(554, 162)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me, False)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormEmailAddEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Edit E-mail Notification Thread"
        CType(Me.numScanRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
