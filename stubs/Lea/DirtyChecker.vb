' Stands in for Zalrano.Lea.Controls.DirtyChecker, the maker's dialog component that tells
' whether the controls it watches were changed since Start.
Imports System.ComponentModel

Namespace Zalrano.Lea.Controls

    Public Class DirtyChecker
        Inherits Component

        ' Controls switched on through SetDirtyCheckingEnabled, and their values taken at Start.
        Private mvarEnabled As New List(Of Control)
        Private mvarStartValues As New Dictionary(Of Control, Object)
        Private mvarLastDirty As Boolean = False

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Marks a control as watched (True) or not watched (False).
        ''' </summary>
        Public Sub SetDirtyCheckingEnabled(ByVal ctl As Control, ByVal value As Boolean)
            If value Then
                If Not mvarEnabled.Contains(ctl) Then mvarEnabled.Add(ctl)
            Else
                mvarEnabled.Remove(ctl)
            End If
        End Sub

        ''' <summary>
        ''' Set by the dialog to count the form as changed whatever its controls hold.
        ''' </summary>
        Public Property LastDirty() As Boolean
            Get
                Return mvarLastDirty
            End Get
            Set(ByVal value As Boolean)
                mvarLastDirty = value
            End Set
        End Property

        ''' <summary>
        ''' Takes the present value of every watched control.
        ''' </summary>
        Public Sub Start()
            mvarStartValues.Clear()
            For Each ctl As Control In mvarEnabled
                mvarStartValues(ctl) = ValueOf(ctl)
            Next
        End Sub

        ''' <summary>
        ''' Stops watching: the values taken at Start are dropped.
        ''' </summary>
        Public Sub Cancel()
            mvarStartValues.Clear()
        End Sub

        ''' <summary>
        ''' True when LastDirty is set or a watched control holds another value than at Start.
        ''' </summary>
        Public ReadOnly Property IsDirty() As Boolean
            Get
                If mvarLastDirty Then Return True
                For Each ctl As Control In mvarStartValues.Keys
                    If Not Object.Equals(mvarStartValues(ctl), ValueOf(ctl)) Then Return True
                Next
                Return False
            End Get
        End Property

        Private Function ValueOf(ByVal ctl As Control) As Object
            If TypeOf ctl Is CheckBox Then Return CType(ctl, CheckBox).Checked
            If TypeOf ctl Is RadioButton Then Return CType(ctl, RadioButton).Checked
            If TypeOf ctl Is NumericUpDown Then Return CType(ctl, NumericUpDown).Value
            If TypeOf ctl Is DateTimePicker Then Return CType(ctl, DateTimePicker).Value
            Return ctl.Text
        End Function

    End Class

End Namespace
