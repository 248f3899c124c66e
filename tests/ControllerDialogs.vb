Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Answers the modal windows a controller click opens, as its user would: a WinForms timer on the
''' test thread (it ticks inside every modal loop) hands the next open window of the awaited type
''' to its answer, once. A message box is answered Yes or OK and its text kept in Messages.
''' </summary>
Public Class ControllerDialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 100}
    Private ReadOnly answers As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly seen As New HashSet(Of Form)

    Public Sub New()
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    ''' <summary>
    ''' The next window of type T that opens gets this answer; one that closes itself (a test
    ''' window) is left open by its answer.
    ''' </summary>
    Public Sub Answer(Of T As Form)(answer As Action(Of T), Optional closes As Boolean = True)
        answers.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f)
                                                                               answer(DirectCast(f, T))
                                                                               ' An answer that didn't close its window fails the test, without hanging it.
                                                                               If closes AndAlso f.DialogResult = DialogResult.None Then
                                                                                   Messages.Add("Left open: " & f.Text)
                                                                                   f.Close()
                                                                               End If
                                                                           End Sub))
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If seen.Contains(f) OrElse Not f.Visible Then Continue For
            If f.GetType.Name = "MessageBoxForm" Then
                seen.Add(f)
                Messages.Add(String.Join(" ", AllControls(f).Select(Function(c) c.Text)) & " " & MessageText(f))
                Dim button As Control = AllControls(f).FirstOrDefault(Function(c) TypeOf c Is Button AndAlso c.Text.Replace("&", "") = "Yes")
                If button Is Nothing Then button = AllControls(f).First(Function(c) TypeOf c Is Button)
                DirectCast(button, Button).PerformClick()
                Return
            End If
            Dim i As Integer = answers.FindIndex(Function(a) a.Key Is f.GetType)
            If i >= 0 Then
                Dim answer As Action(Of Form) = answers(i).Value
                answers.RemoveAt(i)
                seen.Add(f)
                ' Run after this tick: Mono doesn't tick a timer again inside its own tick, and an
                ' answer may open the next modal window.
                f.BeginInvoke(New MethodInvoker(Sub() answer(f)))
                Return
            End If
        Next
    End Sub

    ''' <summary>Mono's message box draws its text itself; it keeps it in a private field.</summary>
    Private Shared Function MessageText(f As Form) As String
        Dim field As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field Is Nothing Then Return ""
        Return CStr(field.GetValue(f))
    End Function

    Public Shared Sub PumpUntil(condition As Func(Of Boolean), what As String, Optional seconds As Integer = 60)
        Dim until As DateTime = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Assert.Fail("Timed out waiting for " & what)
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>A control of the window by its designer name.</summary>
    Public Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return DirectCast(parent.Controls.Find(name, True).Single, T)
    End Function

    Public Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function

    ''' <summary>Clicks a designer button of the window.</summary>
    Public Shared Sub Click(parent As Control, name As String)
        Find(Of Button)(parent, name).PerformClick()
    End Sub

    ''' <summary>
    ''' The rows a FormWSTest or FormSMTPTest lists, read as the window closes (it closes itself).
    ''' </summary>
    Public Shared Function KeepRows(f As Form) As List(Of String)
        Dim rows As New List(Of String)
        AddHandler f.FormClosing, Sub()
                                      For Each item As ListViewItem In Find(Of ListView)(f, "ListView1").Items
                                          rows.Add(String.Join(" ", item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)))
                                      Next
                                  End Sub
        Return rows
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class
