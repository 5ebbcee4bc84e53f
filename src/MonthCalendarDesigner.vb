' Design-time behaviour for the month calendar control: it keeps the component and attaches the
' month calendar action list as its smart tag.
Imports System.Windows.Forms.Design
Imports System.ComponentModel.Design
Imports System.ComponentModel
Public Class MonthCalendarDesigner
    Inherits ControlDesigner
    Private lists As DesignerActionListCollection
    Private _MonthCalendar As ShMonthCalendar = Nothing


    Public Overrides Sub Initialize(ByVal component As System.ComponentModel.IComponent)
        MyBase.Initialize(component)
        _MonthCalendar = component
    End Sub
    Public Overrides ReadOnly Property ActionLists() As System.ComponentModel.Design.DesignerActionListCollection
        Get
            ' Builds the collection once on first access and returns the same instance after that.
            If lists Is Nothing Then
                lists = New DesignerActionListCollection
                lists.Add(New MonthCalendarActionList(Me.Component))
            End If
            Return lists
        End Get
    End Property
    Public Overrides ReadOnly Property SelectionRules() As System.Windows.Forms.Design.SelectionRules
        Get
          ' Sizeable is left out, so the control can be moved but shows no resize handles.
          Return SelectionRules.Moveable Or SelectionRules.Visible
        End Get
    End Property


End Class
