' Stands in for Zalrano.Lea.Controls.UIClasses.TimeZoneCollection, the maker's list of the
' machine's time zones (FormSISAddEdit fills its time-zone box from it).
Namespace Zalrano.Lea.Controls.UIClasses

    Public Class TimeZoneCollection

        Public ReadOnly TimeZones As New List(Of TimeZoneData)

        ''' <summary>
        ''' One entry per time zone the system knows, in TimeZoneInfo's order.
        ''' </summary>
        Public Shared Function GetTimeZoneCollection() As TimeZoneCollection
            Dim list As New TimeZoneCollection
            For Each zone As TimeZoneInfo In TimeZoneInfo.GetSystemTimeZones
                list.TimeZones.Add(New TimeZoneData(zone.Id))
            Next
            Return list
        End Function

        Public Class TimeZoneData

            ''' <summary>
            ''' The zone's identifier: its standard name on Windows ("Eastern Standard Time"), the
            ''' tz database name here ("America/New_York").
            ''' </summary>
            Public ReadOnly TimeZoneDefaultName As String

            Public Sub New(ByVal name As String)
                TimeZoneDefaultName = name
            End Sub

        End Class

    End Class

End Namespace
