' Smart-tag list for the month calendar control. It keeps a typed reference to the control and the
' action UI service, but declares no items or properties of its own.
Imports System.Windows.Forms.Design
Imports System.ComponentModel.Design
Imports System.ComponentModel

Public Class MonthCalendarActionList
    Inherits DesignerActionList

    Private myDateControl As ShMonthCalendar
    Private designerActionSvc As DesignerActionUIService = Nothing
    Public Sub New(ByVal component As IComponent)
        MyBase.New(component)
        myDateControl = CType(component, ShMonthCalendar)
        designerActionSvc = GetService(GetType(DesignerActionUIService))
        AutoShow = True
    End Sub


End Class
