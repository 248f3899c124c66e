''' <summary>
''' A dialog that checks and writes the settings of one e-mail notification entry into the
''' dsSettings.EmailNotificationsRow its caller supplies. The caller sets Row and Mode and then
''' shows the form. OnLoad sets the title and, in Edit mode, copies the row's fields into the text
''' boxes before starting DirtyChecker1. Button1 checks the scan rate, site, URL and key in that
''' order and stops at the first failure with a warning. Only when all four pass does it write the
''' fields and return OK. ButtonTest opens FormWSTest with the values as typed, and OnClosing
''' cancels DirtyChecker1 after the base handler has run.
''' </summary>
Public Class FormEmailAddEdit
  Inherits System.Windows.Forms.Form

  Private mvarRow As dsSettings.EmailNotificationsRow
  Private mvarmode As EnumModes

#Region " Code Behind Properties "
  ''' <summary>
  ''' Must be set before showing the form in both modes, because Save writes into it even when
  ''' adding. Only a dsSettings.EmailNotificationsRow can be assigned.
  ''' </summary>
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
      ' Val reads only the leading number, so empty or non-numeric text counts as 0 and ends up
      ' here. For example, "45" ends up here and "120" passes.
      MessageBox.Show( _
        "Minimum scan rate is 60 seconds!", _
        Application.ProductName, _
        MessageBoxButtons.OK, _
        MessageBoxIcon.Warning)
      Exit Sub
    End If

    If TextBoxSite.Text.Trim.Length = 0 Then
      MessageBox.Show( _
        "Site name/code is required!", _
        Application.ProductName, _
        MessageBoxButtons.OK, _
        MessageBoxIcon.Warning)
      Exit Sub
    End If

    If TextBoxServiceURL.Text.Trim.Length = 0 Then
      MessageBox.Show( _
        "Service URL is required!", _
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

    ' Int16.Parse accepts only whole numbers from -32768 to 32767. ScanRate is set first, so if
    ' parsing throws, none of the row's fields have changed yet.
    mvarRow.ScanRate = Int16.Parse(numScanRate.Text)
    mvarRow.Site = TextBoxSite.Text
    mvarRow.WSURL = TextBoxServiceURL.Text
    mvarRow.WSSAK = TextBoxSAK.Text

    ' Setting DialogResult closes a modally shown form, and ShowDialog returns OK. The Exit Sub
    ' paths leave it unset, so the dialog stays open.
    Me.DialogResult = DialogResult.OK
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Me.DialogResult = DialogResult.Cancel
  End Sub

  Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
    If mvarmode = EnumModes.Add Then
      Me.Text = "Add e-mail notification thread"
    Else
      Me.Text = "Edit e-mail notification thread"

      'Load the row values into the UI
      numScanRate.Text = mvarRow.ScanRate
      TextBoxSite.Text = mvarRow.Site.ToString
      TextBoxServiceURL.Text = mvarRow.WSURL.ToString
      TextBoxSAK.Text = mvarRow.WSSAK.ToString
    End If

    DirtyChecker1.Start()

    MyBase.OnLoad(e)
  End Sub

  Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
    Dim f As FormWSTest
    ButtonTest.Enabled = False

    ' The test dialog opens only when URL and key are filled in; the site is sent as typed.
    If TextBoxServiceURL.Text.Trim.Length > 0 AndAlso TextBoxSAK.Text.Trim.Length > 0 Then
      f = New FormWSTest
      f.wsURL = TextBoxServiceURL.Text
      f.wsSAK = TextBoxSAK.Text
      f.wsSite = TextBoxSite.Text
      f.wsMethod = "SYMPHONY_EMAIL"
      f.ShowDialog()
      f.Dispose()
    End If

    ButtonTest.Enabled = True
  End Sub

  Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
    MyBase.OnClosing(e)
    DirtyChecker1.Cancel()
  End Sub
#End Region

End Class
