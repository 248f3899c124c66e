' Edits a file-aging settings row in a modal dialog: the caller assigns Row (and Mode), shows the
' form, and reads DialogResult. Button1 writes the selected folder, scan interval, subfolder flag
' and retain value into that same row and returns OK. Button2 returns Cancel without touching the
' row. Both dirty checkers start on load and are cancelled on closing.
Imports Zalrano.Lea.Controls.UIClasses
Imports Zalrano.Lea.Controls

Public Class FormFAAddEdit
    Private Loading As Boolean = True
    Private mvarRow As dsSettings.FileAgingRow
    Private mvarmode As EnumModes
    Private str As StringFunctions = New StringFunctions

#Region "Properties"
    ''' <summary>
    ''' The setter narrows to dsSettings.FileAgingRow, so assigning any other DataRow type fails
    ''' with an InvalidCastException.
    ''' </summary>
    Public Property Row() As DataRow
        Get
            Return mvarRow
        End Get
        Set(ByVal Value As DataRow)
            mvarRow = Value
        End Set
    End Property

    Public Enum EnumModes
        Add
        Edit
    End Enum

    Public Property Mode() As EnumModes
        Get
            Return mvarmode
        End Get
        Set(ByVal Value As EnumModes)
            mvarmode = Value
        End Set
    End Property
#End Region

#Region "Save and Close"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The tree's root item is refused, so a save always stores a real folder path. Otherwise
        ' the dialog stays open with a message.
        If ExplorerTree1.SelectedItem IsNot ExplorerTree1.RootItem Then
            ' The caller's row is changed in place, and the changes are kept even if the caller
            ' ignores the result.
            mvarRow.Directory = ExplorerTree1.SelectedItem.Path
            mvarRow.Interval = Me.numScanRate.Value
            mvarRow.IncludeSub = Me.CheckBoxSub.Checked
            mvarRow.Retain = numRetain.Value
            ' Setting DialogResult closes a modal form, which runs OnClosing and cancels the dirty
            ' checkers.
            DialogResult = Windows.Forms.DialogResult.OK

        Else
            MessageBox.Show("You must select a path for scanning")
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub
#End Region

#Region "Form events"
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        Text = "Add file aging path"

        DirtyChecker1.Start()
        DirtyChecker2.Start()


    End Sub
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        DirtyChecker1.Cancel()
        DirtyChecker2.Cancel()

    End Sub

#End Region


    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub
End Class
