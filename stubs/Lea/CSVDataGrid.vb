' Stands in for Zalrano.Lea.Controls.UIControls.CSVDataGrid, the maker's delimited-file reader
' used by the data-feed watcher. It is a DataTable here, so it works without a display.

Namespace Zalrano.Lea.Controls.UIControls

    Public Class CSVDataGrid
        Inherits DataTable

        Private mvarFilename As String = ""

        Public Property Filename() As String
            Get
                Return mvarFilename
            End Get
            Set(ByVal value As String)
                mvarFilename = value
            End Set
        End Property

        ''' <summary>
        ''' Reads Filename into this table: the first line gives the column names, every further
        ''' non-empty line one row, fields split on the delimiter.
        ''' </summary>
        Public Sub BindFile(ByVal delimiter As String)
            Clear()
            Columns.Clear()
            Using reader As New StreamReader(mvarFilename)
                Dim line As String = reader.ReadLine
                If line Is Nothing Then Return
                For Each name As String In line.Split(New String() {delimiter}, StringSplitOptions.None)
                    Columns.Add(name.Trim)
                Next
                line = reader.ReadLine
                Do While line IsNot Nothing
                    If line.Trim.Length > 0 Then
                        Dim fields() As String = line.Split(New String() {delimiter}, StringSplitOptions.None)
                        Dim row As DataRow = NewRow()
                        For i As Integer = 0 To Math.Min(fields.Length, Columns.Count) - 1
                            row(i) = fields(i)
                        Next
                        Rows.Add(row)
                    End If
                    line = reader.ReadLine
                Loop
            End Using
        End Sub

    End Class

End Namespace
