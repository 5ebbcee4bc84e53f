' A dialog whose Button1 click handler simply closes the form.
Imports System
Public Class About
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()


    End Sub
End Class
