' Supplies the design-time smart-tag panel for the DateTimePicker control: one item opens an About
' window and four items edit the control's format, date value, text color and background color.
' Each wrapper property reads straight from the control and writes through SetControlProperty, and
' GetSortedActionItems lists them by their member names.
Imports System.Windows.Forms.Design
Imports System.ComponentModel.Design
Imports System.ComponentModel
Public Class DateTimePickerActionList
    Inherits DesignerActionList

    Private myDateControl As DateTimePicker
    Private designerActionSvc As DesignerActionUIService = Nothing
    Private dteFormat As DateTimePicker.ShDateFormat
    Public Sub New(ByVal component As IComponent)
        MyBase.New(component)
        myDateControl = CType(component, DateTimePicker)
        designerActionSvc = GetService(GetType(DesignerActionUIService))
        ' Makes the panel open by itself when the control is first placed on a design surface.
        AutoShow = True
    End Sub

    Property Forma() As DateTimePicker.ShDateFormat
        Get
            Return myDateControl.Format
        End Get
        Set(ByVal value As DateTimePicker.ShDateFormat)
            SetControlProperty("Format", value)
        End Set
    End Property

    ''' <summary>
    ''' In the panel, the date value is edited with TypeEditor instead of a plain text box.
    ''' </summary>
    <Editor(GetType(TypeEditor), GetType(System.Drawing.Design.UITypeEditor))> Property DV() As String
        Get
            Return myDateControl.DateValue
        End Get
        Set(ByVal value As String)
            SetControlProperty("DateValue", value)
        End Set
    End Property

    Property TextColor() As Color
        Get
            Return myDateControl.TextColor
        End Get
        Set(ByVal value As Color)
            SetControlProperty("TextColor", value)
        End Set
    End Property
    Property BColor() As Color
        Get
            Return myDateControl.BackgroundColor
        End Get
        Set(ByVal value As Color)
            SetControlProperty("BackgroundColor", value)
        End Set
    End Property

    Private Sub SetControlProperty(ByVal property_name As String, ByVal value As Object)
        ' Setting the value through the property descriptor lets the designer see the change. If
        ' no property has that name, Item yields Nothing and the call throws.
        TypeDescriptor.GetProperties(myDateControl).Item(property_name).SetValue(myDateControl, value)
    End Sub

    Public Overrides Function GetSortedActionItems() As System.ComponentModel.Design.DesignerActionItemCollection
        Dim s As New DesignerActionItemCollection()
        ' Each first string must match a member name of this class exactly, and the second is the
        ' label shown. The items appear in the order they are added.
        s.Add(New DesignerActionMethodItem(Me, "About", "About ShDateTimePicker"))
        s.Add(New DesignerActionPropertyItem("Forma", "Format"))
        s.Add(New DesignerActionPropertyItem("DV", "Date Value"))
        s.Add(New DesignerActionPropertyItem("TextColor", "Text Color"))
        s.Add(New DesignerActionPropertyItem("BColor", "Background Color"))
        Return s
    End Function

    Private Sub About()
        Dim f As New About()
        f.Show()
    End Sub


End Class
