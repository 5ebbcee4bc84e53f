Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
''' <summary>
''' Drops a ShMonthCalendar down under the DateValue row; a click on a day closes it.
''' </summary>
Public Class TypeEditor
    Inherits UITypeEditor

    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        Return UITypeEditorEditStyle.DropDown
    End Function

    Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Dim editorService As IWindowsFormsEditorService = provider.GetService(GetType(IWindowsFormsEditorService))
        Dim Calendar As New ShMonthCalendar(editorService)
        Calendar.EditorUse = True
        Calendar.DateValue = value
        editorService.DropDownControl(Calendar)
        Return Calendar.DateValue
    End Function
End Class
