' Shows a small fixed, screen-centered status window whose constructor builds one centered label
' and displays the form at once. Callers can replace its text later through the write-only
' property.
Imports System.Drawing

Public Class DisplayStatus
    Public Class DisplayBox
        Inherits Form

        Private lbl As New Label

        Public WriteOnly Property Message() As String
            Set(ByVal value As String)
                lbl.Text = value
                ' The label is repainted immediately, so new text appears even if the caller keeps
                ' the UI thread busy.
                lbl.Refresh()
            End Set
        End Property

        Public Sub New(ByVal Message As String)
            Me.New(Application.ProductName, Message)
        End Sub

        Public Sub New(ByVal Caption As String, ByVal Message As String)

            Me.Size = New Size(320, 100)

            ' Set the text
            Me.Text = Caption

            ' Center the screen
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ControlBox = False
            Me.StartPosition = FormStartPosition.CenterScreen

            lbl.Location = New Point(0, 0)
            lbl.Size = New Size(315, 75)
            lbl.TextAlign = ContentAlignment.MiddleCenter
            lbl.Text = Message

            Me.Controls.Add(lbl)
            ' The form is shown modelessly and repainted here, so creating the object is enough to
            ' display it.
            Me.Show()
            Me.Refresh()
        End Sub
    End Class
End Class
