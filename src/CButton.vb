' Draws a clickable day cell. Once Caption is set, each paint clears the control to white, picks
' one of four resource images from the IsToDay state, the hover state and the width, then draws
' the caption centred in bold. The MouseHover and MouseLeave handlers flip MouseP and invalidate,
' so the image follows the pointer. A base Click is re-raised as CButtonClick with the control as
' sender. Rect is captured on Load and reused when the IsToDay setter forces an immediate paint.
Imports System
Imports System.ComponentModel
<System.ComponentModel.ToolboxItem(False), System.ComponentModel.ToolboxItemFilter("Prevent", System.ComponentModel.ToolboxItemFilterType.Prevent)> _
Public Class CButton
    ''' <summary>
    ''' Set to Hover by MouseHover and back to Leave by MouseLeave; painting reads it only in the No
    ''' state.
    ''' </summary>
    Private Enum MousePos
        Hover = 0
        Leave = 1
    End Enum
    ''' <summary>
    ''' Chooses the image family in CButton_Paint: Yes uses the today images, SelectedDay the small
    ''' normal image, and No depends on hover.
    ''' </summary>
    Enum IsSHToDay
        Yes = 0
        No = 1
        SelectedDay = 2
    End Enum
    Public Event CButtonClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Private MouseP As MousePos = MousePos.Leave
    Private strCap As String = Nothing
    Private Bcolor As Color = Color.White
    Private penColor As Color = Color.Black
    ''' <summary>
    ''' Big variants are used when Width exceeds 40 pixels and small ones at 40 or below; each is
    ''' stretched to Width by Height.
    ''' </summary>
    Private ImageBig As Image = My.Resources._1
    Private ImageSmall As Image = My.Resources._2
    Private ImageTodayBig As Image = My.Resources._3
    Private ImageTodaySmall As Image = My.Resources._4
    ''' <summary>
    ''' Filled from ClientRectangle on Load and used as the clip area when the IsToDay setter paints
    ''' directly.
    ''' </summary>
    Private Rect As Rectangle
    Private IsToDate As IsSHToDay = IsSHToDay.No
    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf CButton_Load
        AddHandler Me.MouseHover, AddressOf CButton_MouseHover
        AddHandler Me.MouseLeave, AddressOf CButton_MouseLeave
    End Sub
    Private Sub CButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        RaiseEvent CButtonClick(Me, New System.EventArgs)
    End Sub
    Private Sub CButton_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Rect = Me.ClientRectangle
    End Sub
    Private Sub CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        MouseP = MousePos.Hover
        Me.Invalidate()
    End Sub
    Private Sub CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        MouseP = MousePos.Leave
        Me.Invalidate()
    End Sub
    Public Property Caption() As String
        Get
            Return strCap
        End Get
        Set(ByVal value As String)
            strCap = value
            Me.Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Shadows the base ForeColor, so the inherited colour is left alone; the setter does not
    ''' invalidate, so a new colour shows at the next repaint.
    ''' </summary>
    Public Shadows Property ForeColor() As System.Drawing.Color
        Get
            Return penColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            penColor = value
        End Set
    End Property
    Public Shadows Property IsToDay() As IsSHToDay
        Get
            Return IsToDate
        End Get
        Set(ByVal value As IsSHToDay)
            IsToDate = value

            ' Paints at once on a fresh Graphics instead of invalidating; before Load has run,
            ' Rect is still an empty rectangle.
            Using G As Graphics = Me.CreateGraphics
                CButton_Paint(Me, New PaintEventArgs(G, Rect))
            End Using

        End Set
    End Property
    Private Sub CButton_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' With no caption this handler draws nothing, not even the white background.
        If strCap IsNot Nothing Then
            e.Graphics.Clear(Color.White)


            Dim TextF As New StringFormat
            TextF.Alignment = StringAlignment.Center
            Dim TextFont As New Font("B Koodak", 9, FontStyle.Bold, GraphicsUnit.Point)
            Dim btext As New SolidBrush(Me.penColor)
            Dim TextTop As Integer
            Dim TextRect As Rectangle = Me.ClientRectangle

            ' Vertical offset that centres the text, e.g. button height 51 and text height 21 give
            ' (51 - 21) / 2 = 15. An odd difference such as 31 gives 15.5, which rounds to even,
            ' so 16.
            TextTop = CInt(TextRect.Height - e.Graphics.MeasureString(strCap, TextFont).Height) / 2

            TextRect.Offset(0, TextTop)


            ' Today cells show an image whether hovered or not: a 40 pixel wide cell gets the
            ' small one, 41 or more the big one.
            If IsToDay = IsSHToDay.Yes Then
                If Width <= 40 Then
                    e.Graphics.DrawImage(Me.ImageTodaySmall, 0, 0, Width, Height)
                    e.Graphics.DrawString(strCap, TextFont, btext, TextRect, TextF)
                Else
                    e.Graphics.DrawImage(Me.ImageTodayBig, 0, 0, Width, Height)
                    e.Graphics.DrawString(strCap, TextFont, btext, TextRect, TextF)
                End If

            Else
                ' A selected day keeps the small image at any width.
                If IsToDay = IsSHToDay.SelectedDay Then
                    e.Graphics.DrawImage(Me.ImageSmall, 0, 0, Width, Height)
                    e.Graphics.DrawString(strCap, TextFont, btext, TextRect, TextF)
                Else

                    If MouseP = MousePos.Hover Then
                        If Width <= 40 Then
                            e.Graphics.DrawImage(Me.ImageSmall, 0, 0, Width, Height)
                            e.Graphics.DrawString(strCap, TextFont, btext, TextRect, TextF)
                        Else
                            e.Graphics.DrawImage(Me.ImageBig, 0, 0, Width, Height)
                            e.Graphics.DrawString(strCap, TextFont, btext, TextRect, TextF)
                        End If

                    Else
                        ' Neither hovered, today nor selected: only the caption over the white
                        ' background.
                        e.Graphics.DrawString(strCap, TextFont, btext, TextRect, TextF)
                    End If

                End If
            End If
            TextF.Dispose()
            TextFont.Dispose()
            btext.Dispose()

        End If
    End Sub

End Class
