<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSettings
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

    Friend WithEvents TabPageSIS As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridSIS As System.Windows.Forms.DataGrid
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridFileLocations As System.Windows.Forms.DataGrid
    Friend WithEvents TabPageHealth As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridHB As System.Windows.Forms.DataGrid
    Friend WithEvents TabPageArchiving As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridArchiving As System.Windows.Forms.DataGrid

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControls As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridEmails As System.Windows.Forms.DataGrid
    Friend WithEvents TabPageNotify As System.Windows.Forms.TabPage
    Friend WithEvents TabPageAging As System.Windows.Forms.TabPage
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSettings))
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridEmails = New System.Windows.Forms.DataGrid()
        Me.DataGridSIS = New System.Windows.Forms.DataGrid()
        Me.DataGridFileLocations = New System.Windows.Forms.DataGrid()
        Me.DataGridHB = New System.Windows.Forms.DataGrid()
        Me.TabControls = New System.Windows.Forms.TabControl()
        Me.TabPageNotify = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TabPageSIS = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabPageAging = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TabPageHealth = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TabPageArchiving = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridArchiving = New System.Windows.Forms.DataGrid()
        CType(Me.DataGridEmails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridSIS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridFileLocations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridHB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControls.SuspendLayout()
        Me.TabPageNotify.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPageSIS.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPageAging.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPageHealth.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPageArchiving.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridArchiving, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonOk
        '
        Me.ButtonOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOk.Location = New System.Drawing.Point(491, 363)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOk.TabIndex = 0
        Me.ButtonOk.Text = "Apply"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(571, 363)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "Cancel"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "Add"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "Edit"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "-"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "Remove"
        '
        'DataGridEmails
        '
        Me.DataGridEmails.CaptionVisible = False
        Me.DataGridEmails.ContextMenu = Me.ContextMenu1
        Me.DataGridEmails.DataMember = ""
        Me.DataGridEmails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridEmails.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridEmails.Location = New System.Drawing.Point(3, 16)
        Me.DataGridEmails.Name = "DataGridEmails"
        Me.DataGridEmails.Size = New System.Drawing.Size(634, 304)
        Me.DataGridEmails.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.DataGridEmails, "List of sites this service can communicate with")
        '
        'DataGridSIS
        '
        Me.DataGridSIS.CaptionVisible = False
        Me.DataGridSIS.ContextMenu = Me.ContextMenu1
        Me.DataGridSIS.DataMember = ""
        Me.DataGridSIS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridSIS.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridSIS.Location = New System.Drawing.Point(3, 16)
        Me.DataGridSIS.Name = "DataGridSIS"
        Me.DataGridSIS.Size = New System.Drawing.Size(634, 304)
        Me.DataGridSIS.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.DataGridSIS, "List of sites this service can communicate with")
        '
        'DataGridFileLocations
        '
        Me.DataGridFileLocations.CaptionVisible = False
        Me.DataGridFileLocations.ContextMenu = Me.ContextMenu1
        Me.DataGridFileLocations.DataMember = ""
        Me.DataGridFileLocations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridFileLocations.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridFileLocations.Location = New System.Drawing.Point(3, 16)
        Me.DataGridFileLocations.Name = "DataGridFileLocations"
        Me.DataGridFileLocations.Size = New System.Drawing.Size(634, 304)
        Me.DataGridFileLocations.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.DataGridFileLocations, "List of sites this service can communicate with")
        '
        'DataGridHB
        '
        Me.DataGridHB.CaptionVisible = False
        Me.DataGridHB.ContextMenu = Me.ContextMenu1
        Me.DataGridHB.DataMember = ""
        Me.DataGridHB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridHB.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridHB.Location = New System.Drawing.Point(3, 16)
        Me.DataGridHB.Name = "DataGridHB"
        Me.DataGridHB.Size = New System.Drawing.Size(628, 298)
        Me.DataGridHB.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.DataGridHB, "List of sites this service can communicate with")
        '
        'TabControls
        '
        Me.TabControls.Controls.Add(Me.TabPageNotify)
        Me.TabControls.Controls.Add(Me.TabPageSIS)
        Me.TabControls.Controls.Add(Me.TabPageAging)
        Me.TabControls.Controls.Add(Me.TabPageHealth)
        Me.TabControls.Controls.Add(Me.TabPageArchiving)
        Me.TabControls.Location = New System.Drawing.Point(0, 8)
        Me.TabControls.Name = "TabControls"
        Me.TabControls.SelectedIndex = 0
        Me.TabControls.Size = New System.Drawing.Size(648, 349)
        Me.TabControls.TabIndex = 9
        '
        'TabPageNotify
        '
        Me.TabPageNotify.Controls.Add(Me.GroupBox2)
        Me.TabPageNotify.Location = New System.Drawing.Point(4, 22)
        Me.TabPageNotify.Name = "TabPageNotify"
        Me.TabPageNotify.Size = New System.Drawing.Size(640, 323)
        Me.TabPageNotify.TabIndex = 1
        Me.TabPageNotify.Text = "Notification"
        Me.TabPageNotify.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DataGridEmails)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(640, 323)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'TabPageSIS
        '
        Me.TabPageSIS.Controls.Add(Me.GroupBox1)
        Me.TabPageSIS.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSIS.Name = "TabPageSIS"
        Me.TabPageSIS.Size = New System.Drawing.Size(640, 323)
        Me.TabPageSIS.TabIndex = 4
        Me.TabPageSIS.Text = "Integration"
        Me.TabPageSIS.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridSIS)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 323)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'TabPageAging
        '
        Me.TabPageAging.Controls.Add(Me.GroupBox3)
        Me.TabPageAging.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAging.Name = "TabPageAging"
        Me.TabPageAging.Size = New System.Drawing.Size(640, 323)
        Me.TabPageAging.TabIndex = 3
        Me.TabPageAging.Text = "File Aging"
        Me.TabPageAging.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DataGridFileLocations)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(640, 323)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'TabPageHealth
        '
        Me.TabPageHealth.Controls.Add(Me.GroupBox4)
        Me.TabPageHealth.Location = New System.Drawing.Point(4, 22)
        Me.TabPageHealth.Name = "TabPageHealth"
        Me.TabPageHealth.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageHealth.Size = New System.Drawing.Size(640, 323)
        Me.TabPageHealth.TabIndex = 5
        Me.TabPageHealth.Text = "Health Check"
        Me.TabPageHealth.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DataGridHB)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(634, 317)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'TabPageArchiving
        '
        Me.TabPageArchiving.Controls.Add(Me.GroupBox5)
        Me.TabPageArchiving.Location = New System.Drawing.Point(4, 22)
        Me.TabPageArchiving.Name = "TabPageArchiving"
        Me.TabPageArchiving.Size = New System.Drawing.Size(640, 323)
        Me.TabPageArchiving.TabIndex = 6
        Me.TabPageArchiving.Text = "Archiving"
        Me.TabPageArchiving.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DataGridArchiving)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(640, 323)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        '
        'DataGridArchiving
        '
        Me.DataGridArchiving.CaptionVisible = False
        Me.DataGridArchiving.ContextMenu = Me.ContextMenu1
        Me.DataGridArchiving.DataMember = ""
        Me.DataGridArchiving.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridArchiving.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridArchiving.Location = New System.Drawing.Point(3, 16)
        Me.DataGridArchiving.Name = "DataGridArchiving"
        Me.DataGridArchiving.Size = New System.Drawing.Size(634, 304)
        Me.DataGridArchiving.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.DataGridArchiving, "List of sites this service can communicate with")
        '
        'FormSettings
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(650, 392)
        Me.Controls.Add(Me.TabControls)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSettings"
        Me.ShowInTaskbar = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        CType(Me.DataGridEmails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridSIS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridFileLocations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridHB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControls.ResumeLayout(False)
        Me.TabPageNotify.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPageSIS.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPageAging.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPageHealth.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPageArchiving.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DataGridArchiving, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
