''' <summary>
''' The popup of DateTimePicker: the control shows, places and hides it.
''' </summary>
Public Class Form1
    Public Property DateValue() As String
        Get
            Return Me.ShMonthCalendar1.DateValue
        End Get
        Set(ByVal value As String)
            Me.ShMonthCalendar1.DateValue = value
        End Set
    End Property
End Class
