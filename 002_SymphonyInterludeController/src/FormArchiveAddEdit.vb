''' <summary>
''' A modal dialog that adds or edits one archive settings row. The caller sets Row and Mode before
''' showing it, and OnLoad sets the title; in Edit mode it also copies the row's scan rate, service
''' URL and key into the text boxes. The OK button checks the input, writes it back into the row and
''' returns OK, while Cancel leaves the row untouched. The test button opens FormWSTest with the
''' typed URL and key.
''' </summary>
Public Class FormArchiveAddEdit
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Row must hold a dsSettings.ArchivesRow before the form is shown, because the Row setter
  ''' converts the given DataRow to that type and both OnLoad and the OK handler use it.
  ''' </summary>
  Private mvarRow As dsSettings.ArchivesRow
  Private mvarmode As EnumModes

#Region " Code Behind Properties "
  Public Property Row() As System.Data.DataRow
    Get
      Return mvarRow
    End Get
    Set(ByVal Value As System.Data.DataRow)
      mvarRow = Value
    End Set
  End Property

  Public Property Mode() As EnumModes
    Get
      Return mvarmode
    End Get
    Set(ByVal Value As EnumModes)
      mvarmode = Value
    End Set
  End Property
#End Region

#Region " Form Controls "
  Public Enum EnumModes
    Add
    Edit
  End Enum

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    'Verify input
    If Val(numScanRate.Text.Trim) < 60 Then
      MessageBox.Show( _
        "Minimum scan rate is 60 seconds!", _
        Application.ProductName, _
        MessageBoxButtons.OK, _
        MessageBoxIcon.Warning)
      Exit Sub
    End If

    If TextBoxServiceURL.Text.Trim.Length = 0 Then
      MessageBox.Show( _
        "Site name/code is required!", _
        Application.ProductName, _
        MessageBoxButtons.OK, _
        MessageBoxIcon.Warning)
      Exit Sub
    End If

    If TextBoxSAK.Text.Trim.Length = 0 Then
      MessageBox.Show( _
        "Server Access Key (SAK) is required!", _
        Application.ProductName, _
        MessageBoxButtons.OK, _
        MessageBoxIcon.Warning)
      Exit Sub
    End If

    ' The row changes only after all three checks pass, so a rejected entry leaves it as it was.
    mvarRow.ScanRate = Int16.Parse(numScanRate.Text)
    mvarRow.WSURL = TextBoxServiceURL.Text
    mvarRow.WSSAK = TextBoxSAK.Text

    ' Setting DialogResult on a modal form closes it and hands OK to the caller.
    Me.DialogResult = DialogResult.OK
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Me.DialogResult = DialogResult.Cancel
  End Sub

  Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
    ' Add mode keeps the designer defaults in the boxes and never reads the row.
    If mvarmode = EnumModes.Add Then
      Me.Text = "Add archiving thread"
    Else
      Me.Text = "Edit archiving thread"

      'Load the row values into the UI
      numScanRate.Text = mvarRow.ScanRate
      TextBoxServiceURL.Text = mvarRow.WSURL.ToString
      TextBoxSAK.Text = mvarRow.WSSAK.ToString
    End If

    DirtyChecker1.Start()
    DirtyChecker2.Start()

    MyBase.OnLoad(e)
  End Sub

  Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
    Dim f As FormWSTest
    ButtonTest.Enabled = False

    ' The test form opens only when both URL and key are non-blank, and the button is re-enabled
    ' afterwards either way.
    If TextBoxServiceURL.Text.Trim.Length > 0 Then
      ButtonTest.Enabled = False
      If TextBoxServiceURL.Text.Trim.Length > 0 AndAlso TextBoxSAK.Text.Trim.Length > 0 Then
        f = New FormWSTest
        f.wsURL = TextBoxServiceURL.Text
        f.wsSAK = TextBoxSAK.Text
        f.wsMethod = "ARCHIVE"
        f.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so it is disposed here.
        f.Dispose()
      End If
      ButtonTest.Enabled = True
    End If

    ButtonTest.Enabled = True
  End Sub

  Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
    ' Both dirty checkers are cancelled even if a Closing handler set e.Cancel.
    MyBase.OnClosing(e)
    DirtyChecker1.Cancel()
    DirtyChecker2.Cancel()
  End Sub
#End Region

End Class
