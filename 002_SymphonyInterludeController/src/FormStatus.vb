''' <summary>
''' Keeps a capped, timestamped log of status strings in lvStatus. OnIsClosed tells listeners when
''' the window has closed.
''' </summary>
Public Class FormStatus
	Public Event OnIsClosed(ByVal sender As Object, ByVal e As EventArgs)


	Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
		MyBase.OnLoad(e)
	End Sub

	Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
		Me.Close()
	End Sub

	Public Sub AddStatusInfo(ByVal status As String)
		Try
			' Once the list has more than 100 rows, the oldest row is dropped before the new one
			' is added. The list therefore settles at 101 rows: 101 becomes 100, then 101 again.
			If lvStatus.Items.Count > 100 Then
				lvStatus.Items.Remove(lvStatus.Items(0))
			End If
			Dim lvitem As ListViewItem = lvStatus.Items.Add(String.Format("{0:MM/dd/yyyy hh:mm ttt}", Now()))
			lvitem.SubItems.Add(status)
			lvitem.EnsureVisible()
		Catch ex As Exception

		End Try
		Try
			GC.Collect()
		Catch ex As Exception

		End Try
	End Sub

	Protected Overrides Sub OnClosed(ByVal e As System.EventArgs)
        RaiseEvent OnIsClosed(Me, New EventArgs)
	End Sub
End Class
