<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ShMonthCalendar1 = New ShDateTimePicker.ShMonthCalendar(Nothing)
        Me.SuspendLayout()
        '
        'ShMonthCalendar1
        '
        Me.ShMonthCalendar1.AutoSize = True
        Me.ShMonthCalendar1.Location = New System.Drawing.Point(0, 0)
        Me.ShMonthCalendar1.Name = "ShMonthCalendar1"
        Me.ShMonthCalendar1.Size = New System.Drawing.Size(214, 166)
        Me.ShMonthCalendar1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(214, 166)
        Me.Controls.Add(Me.ShMonthCalendar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ShMonthCalendar1 As ShDateTimePicker.ShMonthCalendar
End Class
