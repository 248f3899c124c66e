<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFAAddEdit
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.numScanRate = New System.Windows.Forms.NumericUpDown
        Me.numRetain = New System.Windows.Forms.NumericUpDown
        Me.DirtyChecker1 = New Zalrano.Lea.Controls.DirtyChecker(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBoxSub = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ExplorerTree1 = New Zalrano.Lea.Controls.UIControls.ExplorerTree
        Me.Label11 = New System.Windows.Forms.Label
        Me.DirtyChecker2 = New Zalrano.Lea.Controls.DirtyChecker(Me.components)
        CType(Me.numScanRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRetain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Button1, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button1, False)
        Me.Button1.Location = New System.Drawing.Point(391, 223)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Save"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Button2, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Button2, False)
        Me.Button2.Location = New System.Drawing.Point(472, 223)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Cancel"
        '
        'numScanRate
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.numScanRate, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.numScanRate, False)
        Me.numScanRate.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numScanRate.Location = New System.Drawing.Point(363, 38)
        Me.numScanRate.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.numScanRate.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numScanRate.Name = "numScanRate"
        Me.numScanRate.Size = New System.Drawing.Size(80, 20)
        Me.numScanRate.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.numScanRate, "How often this service will scan for changes")
        Me.numScanRate.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numRetain
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.numRetain, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.numRetain, False)
        Me.numRetain.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numRetain.Location = New System.Drawing.Point(363, 77)
        Me.numRetain.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.numRetain.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numRetain.Name = "numRetain"
        Me.numRetain.Size = New System.Drawing.Size(80, 20)
        Me.numRetain.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.numRetain, "How many days a file or folder will remain")
        Me.numRetain.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'DirtyChecker1
        '
        Me.DirtyChecker1.LastDirty = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.numRetain)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.CheckBoxSub)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.ExplorerTree1)
        Me.GroupBox3.Controls.Add(Me.numScanRate)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.GroupBox3, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.GroupBox3, False)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(549, 213)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "General Information"
        '
        'Label2
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label2, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label2, False)
        Me.Label2.Location = New System.Drawing.Point(360, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Retain (days):"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxSub
        '
        Me.CheckBoxSub.AutoSize = True
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.CheckBoxSub, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.CheckBoxSub, False)
        Me.CheckBoxSub.Location = New System.Drawing.Point(363, 182)
        Me.CheckBoxSub.Name = "CheckBoxSub"
        Me.CheckBoxSub.Size = New System.Drawing.Size(114, 17)
        Me.CheckBoxSub.TabIndex = 2
        Me.CheckBoxSub.Text = "Include Subfolders"
        Me.CheckBoxSub.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label1, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label1, False)
        Me.Label1.Location = New System.Drawing.Point(10, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Target Folder:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExplorerTree1
        '
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.ExplorerTree1, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.ExplorerTree1, False)
        Me.ExplorerTree1.Location = New System.Drawing.Point(13, 38)
        Me.ExplorerTree1.Name = "ExplorerTree1"
        Me.ExplorerTree1.ShowHiddenFolders = True
        Me.ExplorerTree1.Size = New System.Drawing.Size(330, 163)
        Me.ExplorerTree1.StartUpDirectory = Zalrano.Lea.Controls.UIControls.ExplorerTree.StartDir.MyComputer
        Me.ExplorerTree1.TabIndex = 0
        '
        'Label11
        '
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me.Label11, False)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me.Label11, False)
        Me.Label11.Location = New System.Drawing.Point(360, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Scan Rate (hours):"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DirtyChecker2
        '
        Me.DirtyChecker2.LastDirty = False
        '
        'FormFAAddEdit
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(554, 249)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.DirtyChecker1.SetDirtyCheckingEnabled(Me, False)
        Me.DirtyChecker2.SetDirtyCheckingEnabled(Me, False)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormFAAddEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Edit File Aging Service"
        CType(Me.numScanRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRetain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DirtyChecker1 As Zalrano.Lea.Controls.DirtyChecker
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents numScanRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExplorerTree1 As Zalrano.Lea.Controls.UIControls.ExplorerTree
    Friend WithEvents CheckBoxSub As System.Windows.Forms.CheckBox
    Friend WithEvents numRetain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DirtyChecker2 As Zalrano.Lea.Controls.DirtyChecker
End Class
