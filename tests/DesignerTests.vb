Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Reflection
Imports System.Windows.Forms.Design

' Mono's DesignSurface stands in for Visual Studio's designer.
Public Class DesignerTests
    ''' <summary>
    ''' Starts loading with a Form as root, so the surface has a host that can create and hold
    ''' components.
    ''' </summary>
    Private Shared Function NewHost(ByVal surface As DesignSurface) As IDesignerHost
        surface.BeginLoad(GetType(Form))
        Return surface.GetService(GetType(IDesignerHost))
    End Function

    <Fact>
    Public Sub SmartTagPanelSetsThePicker()
        Using surface As New DesignSurface
            Dim host As IDesignerHost = NewHost(surface)
            Dim picker As DateTimePicker = host.CreateComponent(GetType(DateTimePicker))
            Dim designer As ComponentDesigner = host.GetDesigner(picker)
            Assert.IsType(Of DateTimePickerDesigner)(designer)
            Dim list As DesignerActionList = Assert.Single(designer.ActionLists.Cast(Of DesignerActionList)())
            Dim items As DesignerActionItem() = list.GetSortedActionItems().Cast(Of DesignerActionItem)().ToArray()
            ' Item 0 is the About method; items 1 to 4 are property items, in this order.
            Assert.Equal({"About ShDateTimePicker", "Format", "Date Value", "Text Color", "Background Color"}, items.Select(Function(i) i.DisplayName))

            Dim values As Object() = {DateTimePicker.ShDateFormat.ShortDate, "1403/1/1", Color.Red, Color.Yellow}
            Dim properties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(list)
            For i = 1 To 4
                ' Each property is set by member name through TypeDescriptor on the list, as the
                ' smart-tag panel does. values(i - 1) lines up because item 0 is skipped.
                properties(CType(items(i), DesignerActionPropertyItem).MemberName).SetValue(list, values(i - 1))
            Next
            Assert.Equal(DateTimePicker.ShDateFormat.ShortDate, picker.Format)
            Assert.Equal("1403/1/1", picker.DateValue)
            ' Format is set before the date, so the box already shows the short form.
            Assert.Equal("1403/1/1", picker.ComboBox1.Text)
            Assert.Equal(Color.Red, picker.TextColor)
            Assert.Equal(Color.Yellow, picker.BackgroundColor)

            ' Mono leaves DesignerActionMethodItem.Invoke out: the panel's call, by name.
            Dim about As DesignerActionMethodItem = items(0)
            ' The non-public flag lets the call find the method whatever its access.
            list.GetType().GetMethod(about.MemberName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(list, Nothing)
            Dim window As About = Application.OpenForms.OfType(Of About)().Single()
            Assert.True(window.Visible)
            window.Button1.PerformClick()
            ' Its button must close the window and dispose it.
            Assert.True(window.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub MonthCalendarGetsItsDesigner()
        Using surface As New DesignSurface
            Dim host As IDesignerHost = NewHost(surface)
            ' Built with Nothing for the editor service; adding it to the host's container is what
            ' gives it a designer.
            Dim calendar As New ShMonthCalendar(Nothing)
            host.Container.Add(calendar)
            Dim designer As ControlDesigner = host.GetDesigner(calendar)
            Assert.IsType(Of MonthCalendarDesigner)(designer)
            Assert.IsType(Of MonthCalendarActionList)(Assert.Single(designer.ActionLists.Cast(Of DesignerActionList)()))
            ' Only moving is allowed, so no resize handles show.
            Assert.Equal(SelectionRules.Moveable Or SelectionRules.Visible, designer.SelectionRules)
        End Using
    End Sub
End Class
