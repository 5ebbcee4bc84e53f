' Wraps ComboBox1 as a date field with a popup Form1 that opens when the left edge of the combo
' box is clicked. The date is kept as a slash-separated string in DValue; the DateValue setter
' splits it, stores the ShamsiToMiladi result in MiladiDate, writes the ShToDay text for the
' current Format and raises DateChanged. When the popup deactivates it is hidden and its DateValue
' is copied back through that same setter.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design


<Designer(GetType(DateTimePickerDesigner))> _
Public Class DateTimePicker

    ''' <summary>
    ''' While this equals the default Date, the Format setter shows today's date instead.
    ''' </summary>
    Private MiladiDate As Date = New Date()
    Public Event DateChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' One popup per control, reused: it is hidden on deactivate and disposed with the control.
    ''' </summary>
    Friend WithEvents frmDateValu As New Form1
    ''' <summary>
    ''' False until the popup is first shown; later clicks reposition and unhide the same form.
    ''' </summary>
    Private IsActived As Boolean = False

    Public Enum ShDateFormat
        LongDate
        ShortDate
    End Enum
    Private DateFormat As ShDateFormat = ShDateFormat.LongDate


    Private Sub frmDateValu_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles frmDateValu.Deactivate

        Me.frmDateValu.Visible = False

        Dim mystr As String = Me.frmDateValu.DateValue
        ' VB string comparison treats Nothing like an empty string, so either one leaves the
        ' control unchanged.
        If mystr <> vbNullString Then
            ' Goes through the DateValue setter, which already updates the text and raises
            ' DateChanged; the lines below then set the text again.
            Me.DateValue = Me.frmDateValu.DateValue

            Dim shamsi As New Module1.ShDate()
            ' Needs at least three slash-separated parts, otherwise str(2) throws
            ' IndexOutOfRangeException.
            Dim str() As String = Strings.Split(mystr, "/")
            MiladiDate = shamsi.ShamsiToMiladi(str(0), str(1), str(2))

            If Format = ShDateFormat.LongDate Then
                ComboBox1.Text = shamsi.ShToDay(MiladiDate, Module1.ShDate.DateFormat.LongDate)
            ElseIf Format = ShDateFormat.ShortDate Then
                ' Short format shows the popup's string as it came, without passing it through
                ' ShToDay.
                ComboBox1.Text = mystr

            End If
        End If

    End Sub
    Private Sub frmDateValu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles frmDateValu.Load
        Dim myPoint As Point
        myPoint = Me.ComboBox1.PointToScreen(Me.ComboBox1.Location)

        ' Adding Height to the screen Y places the popup just below the control.
        Me.frmDateValu.SetDesktopLocation(myPoint.X, myPoint.Y + Me.Height)
    End Sub
    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ComboBox1.Select(0, 0)

    End Sub
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        ' Every key press is swallowed, so the text changes only through DateValue, Format or the
        ' popup.
        e.SuppressKeyPress = True
    End Sub

    Private Sub ComboBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseDown
        Dim x As Integer = Me.ComboBox1.PointToClient(System.Windows.Forms.Cursor.Position).X
        Dim myPoint As Point
        ' Only clicks whose x is 0 to 29 pixels inside the combo box open the popup.
        If x < 30 Then
            If IsActived = False Then
                Me.frmDateValu.Show()
                IsActived = True
            Else
                myPoint = Me.Parent.PointToScreen(Me.Location)
                Me.frmDateValu.SetDesktopLocation(myPoint.X, myPoint.Y + Me.Height)
                Me.frmDateValu.Visible = True
            End If
        End If
    End Sub

#Region "Property"

    Private DValue As String
    <Browsable(True)> _
    <Editor(GetType(TypeEditor), GetType(UITypeEditor))> _
    Public Property DateValue() As String
        Get
            Return DValue
        End Get
        Set(ByVal value As String)
            ' Nothing also equals "" here; clearing blanks the text but keeps MiladiDate and
            ' raises no DateChanged.
            If value = "" Then
                Me.DValue = Nothing

                ComboBox1.Text = ""

            Else

                Me.DValue = value


                frmDateValu.DateValue = Me.DValue
                Dim shamsi As New Module1.ShDate()
                Dim str() As String = Strings.Split(DateValue, "/")
                MiladiDate = shamsi.ShamsiToMiladi(str(0), str(1), str(2))
                If Format = ShDateFormat.LongDate Then
                    ComboBox1.Text = shamsi.ShToDay(MiladiDate, Module1.ShDate.DateFormat.LongDate)
                Else
                    ComboBox1.Text = shamsi.ShToDay(MiladiDate, Module1.ShDate.DateFormat.ShortDate)
                End If
                ' Raised only for non-empty values, after the text has been updated.
                RaiseEvent DateChanged(Me, New System.EventArgs)
                Me.Invalidate()
            End If


        End Set


    End Property
    Public Property TextColor() As Color

        Get
            Return Me.ComboBox1.ForeColor

        End Get
        Set(ByVal value As Color)

            Me.ComboBox1.ForeColor = value

        End Set
    End Property
    Public Property BackgroundColor() As Color

        Get
            Return Me.ComboBox1.BackColor
        End Get
        Set(ByVal value As Color)

            Me.ComboBox1.BackColor = value

        End Set
    End Property

    Public Property Format() As ShDateFormat

        Get
            Return DateFormat
        End Get

        Set(ByVal value As ShDateFormat)
            ' Changing the format rewrites the text at once, from MiladiDate or from today while
            ' no date has been set.
            DateFormat = value
            Dim shamsi As New Module1.ShDate
            If DateFormat = ShDateFormat.LongDate Then
                If MiladiDate <> Nothing Then
                    ComboBox1.Text = shamsi.ShToDay(MiladiDate, Module1.ShDate.DateFormat.LongDate)
                Else
                    ComboBox1.Text = shamsi.ShToDay(System.DateTime.Today(), Module1.ShDate.DateFormat.LongDate)
                End If
            Else
                If MiladiDate <> Nothing Then
                    ComboBox1.Text = shamsi.ShToDay(MiladiDate, Module1.ShDate.DateFormat.ShortDate)
                Else
                    ComboBox1.Text = shamsi.ShToDay(System.DateTime.Today(), Module1.ShDate.DateFormat.ShortDate)
                End If

            End If

        End Set


    End Property
#End Region
End Class
