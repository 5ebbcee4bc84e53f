Imports System.Windows.Forms.Design
Imports System.ComponentModel.Design
''' <summary>
''' Builds its action-list collection once, on first request, and then returns that same cached
''' collection, which holds one DateTimePickerActionList bound to the designed component.
''' </summary>
Public Class DateTimePickerDesigner
    Inherits ControlDesigner
    Private lists As DesignerActionListCollection

    Public Overrides ReadOnly Property ActionLists() As System.ComponentModel.Design.DesignerActionListCollection
        Get
            If lists Is Nothing Then
                lists = New DesignerActionListCollection
                lists.Add(New DateTimePickerActionList(Me.Component))
            End If
            Return lists
        End Get
    End Property
End Class
