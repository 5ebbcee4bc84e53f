''' <summary>
''' The library's start: a DateTimePicker and, as the designer's Properties window, a PropertyGrid
''' on it. Each new DateValue goes to standard output.
''' </summary>
Public Class MainForm
    Inherits Form
    Private WithEvents Picker As New ShDateTimePicker.DateTimePicker
    Private Grid As New PropertyGrid

    Public Sub New()
        Me.Text = "ShDateTimePicker"
        Me.ClientSize = New Size(420, 420)
        Me.Picker.Location = New Point(12, 12)
        Me.Picker.Format = ShDateTimePicker.DateTimePicker.ShDateFormat.LongDate
        Me.Grid.SetBounds(12, 52, 396, 356)
        Me.Grid.SelectedObject = Me.Picker
        Me.Controls.Add(Me.Picker)
        Me.Controls.Add(Me.Grid)
    End Sub

    Private Sub Picker_DateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Picker.DateChanged
        Console.WriteLine(Me.Picker.DateValue)
    End Sub

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New MainForm)
    End Sub
End Class
