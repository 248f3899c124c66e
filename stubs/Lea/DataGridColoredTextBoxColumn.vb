' Stands in for Zalrano.Lea.Controls.UIClasses.DataGridSupport.DataGridColumnControls.
' DataGridColoredTextBoxColumn, the maker's DataGrid text column (settings grids).

Namespace Zalrano.Lea.Controls.UIClasses.DataGridSupport.DataGridColumnControls

    Public Class DataGridColoredTextBoxColumn
        Inherits DataGridTextBoxColumn

        Private mvarNumericOnly As Boolean = False

        Public Sub New()
            AddHandler TextBox.KeyPress, AddressOf TextBox_KeyPress
        End Sub

        ''' <summary>
        ''' When True, only digits can be typed into the column.
        ''' </summary>
        Public Property NumericOnly() As Boolean
            Get
                Return mvarNumericOnly
            End Get
            Set(ByVal value As Boolean)
                mvarNumericOnly = value
            End Set
        End Property

        Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            If mvarNumericOnly AndAlso Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
            End If
        End Sub

    End Class

End Namespace
