<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShMonthCalendar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Me.PanMonths = New System.Windows.Forms.Panel
        Me.PanYears = New System.Windows.Forms.Panel
        Me.lblToday = New System.Windows.Forms.Label
        Me.PanDays = New System.Windows.Forms.Panel
        Me.pbxL = New System.Windows.Forms.PictureBox
        Me.pbxR = New System.Windows.Forms.PictureBox
        Me.lblHeader = New System.Windows.Forms.Label
        Me.tmrRD = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLD = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRM = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLM = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRY = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLY = New System.Windows.Forms.Timer(Me.components)
        Me.CButton51 = New ShDateTimePicker.CButton
        Me.CButton52 = New ShDateTimePicker.CButton
        Me.CButton53 = New ShDateTimePicker.CButton
        Me.CButton54 = New ShDateTimePicker.CButton
        Me.CButton47 = New ShDateTimePicker.CButton
        Me.CButton48 = New ShDateTimePicker.CButton
        Me.CButton49 = New ShDateTimePicker.CButton
        Me.CButton50 = New ShDateTimePicker.CButton
        Me.CButton46 = New ShDateTimePicker.CButton
        Me.CButton45 = New ShDateTimePicker.CButton
        Me.CButton44 = New ShDateTimePicker.CButton
        Me.CButton43 = New ShDateTimePicker.CButton
        Me.CButton55 = New ShDateTimePicker.CButton
        Me.CButton56 = New ShDateTimePicker.CButton
        Me.CButton59 = New ShDateTimePicker.CButton
        Me.CButton60 = New ShDateTimePicker.CButton
        Me.CButton57 = New ShDateTimePicker.CButton
        Me.CButton61 = New ShDateTimePicker.CButton
        Me.CButton62 = New ShDateTimePicker.CButton
        Me.CButton58 = New ShDateTimePicker.CButton
        Me.CButton63 = New ShDateTimePicker.CButton
        Me.CButton64 = New ShDateTimePicker.CButton
        Me.CButton65 = New ShDateTimePicker.CButton
        Me.CButton66 = New ShDateTimePicker.CButton
        Me.CButton5 = New ShDateTimePicker.CButton
        Me.CButton1 = New ShDateTimePicker.CButton
        Me.CButton2 = New ShDateTimePicker.CButton
        Me.CButton3 = New ShDateTimePicker.CButton
        Me.CButton4 = New ShDateTimePicker.CButton
        Me.CButton36 = New ShDateTimePicker.CButton
        Me.CButton6 = New ShDateTimePicker.CButton
        Me.CButton37 = New ShDateTimePicker.CButton
        Me.CButton7 = New ShDateTimePicker.CButton
        Me.CButton38 = New ShDateTimePicker.CButton
        Me.CButton14 = New ShDateTimePicker.CButton
        Me.CButton39 = New ShDateTimePicker.CButton
        Me.CButton13 = New ShDateTimePicker.CButton
        Me.CButton40 = New ShDateTimePicker.CButton
        Me.CButton12 = New ShDateTimePicker.CButton
        Me.CButton41 = New ShDateTimePicker.CButton
        Me.CButton11 = New ShDateTimePicker.CButton
        Me.CButton42 = New ShDateTimePicker.CButton
        Me.CButton10 = New ShDateTimePicker.CButton
        Me.CButton29 = New ShDateTimePicker.CButton
        Me.CButton9 = New ShDateTimePicker.CButton
        Me.CButton30 = New ShDateTimePicker.CButton
        Me.CButton8 = New ShDateTimePicker.CButton
        Me.CButton31 = New ShDateTimePicker.CButton
        Me.CButton21 = New ShDateTimePicker.CButton
        Me.CButton32 = New ShDateTimePicker.CButton
        Me.CButton20 = New ShDateTimePicker.CButton
        Me.CButton33 = New ShDateTimePicker.CButton
        Me.CButton19 = New ShDateTimePicker.CButton
        Me.CButton34 = New ShDateTimePicker.CButton
        Me.CButton18 = New ShDateTimePicker.CButton
        Me.CButton35 = New ShDateTimePicker.CButton
        Me.CButton17 = New ShDateTimePicker.CButton
        Me.CButton22 = New ShDateTimePicker.CButton
        Me.CButton16 = New ShDateTimePicker.CButton
        Me.CButton23 = New ShDateTimePicker.CButton
        Me.CButton15 = New ShDateTimePicker.CButton
        Me.CButton24 = New ShDateTimePicker.CButton
        Me.CButton28 = New ShDateTimePicker.CButton
        Me.CButton25 = New ShDateTimePicker.CButton
        Me.CButton27 = New ShDateTimePicker.CButton
        Me.CButton26 = New ShDateTimePicker.CButton
        Me.PanMonths.SuspendLayout()
        Me.PanYears.SuspendLayout()
        Me.PanDays.SuspendLayout()
        CType(Me.pbxL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanMonths
        '
        Me.PanMonths.BackColor = System.Drawing.Color.White
        Me.PanMonths.Controls.Add(Me.CButton51)
        Me.PanMonths.Controls.Add(Me.CButton52)
        Me.PanMonths.Controls.Add(Me.CButton53)
        Me.PanMonths.Controls.Add(Me.CButton54)
        Me.PanMonths.Controls.Add(Me.CButton47)
        Me.PanMonths.Controls.Add(Me.CButton48)
        Me.PanMonths.Controls.Add(Me.CButton49)
        Me.PanMonths.Controls.Add(Me.CButton50)
        Me.PanMonths.Controls.Add(Me.CButton46)
        Me.PanMonths.Controls.Add(Me.CButton45)
        Me.PanMonths.Controls.Add(Me.CButton44)
        Me.PanMonths.Controls.Add(Me.CButton43)
        Me.PanMonths.Location = New System.Drawing.Point(226, 24)
        Me.PanMonths.Name = "PanMonths"
        Me.PanMonths.Size = New System.Drawing.Size(206, 118)
        Me.PanMonths.TabIndex = 51
        Me.PanMonths.Visible = False
        '
        'PanYears
        '
        Me.PanYears.BackColor = System.Drawing.Color.White
        Me.PanYears.Controls.Add(Me.CButton55)
        Me.PanYears.Controls.Add(Me.CButton56)
        Me.PanYears.Controls.Add(Me.CButton59)
        Me.PanYears.Controls.Add(Me.CButton60)
        Me.PanYears.Controls.Add(Me.CButton57)
        Me.PanYears.Controls.Add(Me.CButton61)
        Me.PanYears.Controls.Add(Me.CButton62)
        Me.PanYears.Controls.Add(Me.CButton58)
        Me.PanYears.Controls.Add(Me.CButton63)
        Me.PanYears.Controls.Add(Me.CButton64)
        Me.PanYears.Controls.Add(Me.CButton65)
        Me.PanYears.Controls.Add(Me.CButton66)
        Me.PanYears.Location = New System.Drawing.Point(439, 24)
        Me.PanYears.Name = "PanYears"
        Me.PanYears.Size = New System.Drawing.Size(206, 118)
        Me.PanYears.TabIndex = 53
        Me.PanYears.Visible = False
        '
        'lblToday
        '
        Me.lblToday.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblToday.Font = New System.Drawing.Font("B Koodak", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblToday.Location = New System.Drawing.Point(3, 142)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(204, 17)
        Me.lblToday.TabIndex = 54
        Me.lblToday.Text = "Label1"
        Me.lblToday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanDays
        '
        Me.PanDays.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PanDays.BackColor = System.Drawing.Color.White
        Me.PanDays.CausesValidation = False
        Me.PanDays.Controls.Add(Me.CButton5)
        Me.PanDays.Controls.Add(Me.CButton1)
        Me.PanDays.Controls.Add(Me.CButton2)
        Me.PanDays.Controls.Add(Me.CButton3)
        Me.PanDays.Controls.Add(Me.CButton4)
        Me.PanDays.Controls.Add(Me.CButton36)
        Me.PanDays.Controls.Add(Me.CButton6)
        Me.PanDays.Controls.Add(Me.CButton37)
        Me.PanDays.Controls.Add(Me.CButton7)
        Me.PanDays.Controls.Add(Me.CButton38)
        Me.PanDays.Controls.Add(Me.CButton14)
        Me.PanDays.Controls.Add(Me.CButton39)
        Me.PanDays.Controls.Add(Me.CButton13)
        Me.PanDays.Controls.Add(Me.CButton40)
        Me.PanDays.Controls.Add(Me.CButton12)
        Me.PanDays.Controls.Add(Me.CButton41)
        Me.PanDays.Controls.Add(Me.CButton11)
        Me.PanDays.Controls.Add(Me.CButton42)
        Me.PanDays.Controls.Add(Me.CButton10)
        Me.PanDays.Controls.Add(Me.CButton29)
        Me.PanDays.Controls.Add(Me.CButton9)
        Me.PanDays.Controls.Add(Me.CButton30)
        Me.PanDays.Controls.Add(Me.CButton8)
        Me.PanDays.Controls.Add(Me.CButton31)
        Me.PanDays.Controls.Add(Me.CButton21)
        Me.PanDays.Controls.Add(Me.CButton32)
        Me.PanDays.Controls.Add(Me.CButton20)
        Me.PanDays.Controls.Add(Me.CButton33)
        Me.PanDays.Controls.Add(Me.CButton19)
        Me.PanDays.Controls.Add(Me.CButton34)
        Me.PanDays.Controls.Add(Me.CButton18)
        Me.PanDays.Controls.Add(Me.CButton35)
        Me.PanDays.Controls.Add(Me.CButton17)
        Me.PanDays.Controls.Add(Me.CButton22)
        Me.PanDays.Controls.Add(Me.CButton16)
        Me.PanDays.Controls.Add(Me.CButton23)
        Me.PanDays.Controls.Add(Me.CButton15)
        Me.PanDays.Controls.Add(Me.CButton24)
        Me.PanDays.Controls.Add(Me.CButton28)
        Me.PanDays.Controls.Add(Me.CButton25)
        Me.PanDays.Controls.Add(Me.CButton27)
        Me.PanDays.Controls.Add(Me.CButton26)
        Me.PanDays.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PanDays.Location = New System.Drawing.Point(3, 24)
        Me.PanDays.Margin = New System.Windows.Forms.Padding(0)
        Me.PanDays.Name = "PanDays"
        Me.PanDays.Size = New System.Drawing.Size(206, 118)
        Me.PanDays.TabIndex = 52
        '
        'pbxL
        '
        Me.pbxL.BackColor = System.Drawing.Color.White
        Me.pbxL.Location = New System.Drawing.Point(12, 3)
        Me.pbxL.Name = "pbxL"
        Me.pbxL.Size = New System.Drawing.Size(27, 19)
        Me.pbxL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxL.TabIndex = 50
        Me.pbxL.TabStop = False
        '
        'pbxR
        '
        Me.pbxR.BackColor = System.Drawing.Color.White
        Me.pbxR.Location = New System.Drawing.Point(183, 3)
        Me.pbxR.Name = "pbxR"
        Me.pbxR.Size = New System.Drawing.Size(27, 19)
        Me.pbxR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxR.TabIndex = 49
        Me.pbxR.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.White
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHeader.Font = New System.Drawing.Font("B Koodak", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(39, 3)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(135, 20)
        Me.lblHeader.TabIndex = 48
        Me.lblHeader.Text = "non"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tmrRD
        '
        Me.tmrRD.Interval = 10
        '
        'tmrLD
        '
        Me.tmrLD.Interval = 10
        '
        'tmrRM
        '
        Me.tmrRM.Interval = 10
        '
        'tmrLM
        '
        Me.tmrLM.Interval = 10
        '
        'tmrRY
        '
        Me.tmrRY.Interval = 10
        '
        'tmrLY
        '
        Me.tmrLY.Interval = 10
        '
        'CButton51
        '
        Me.CButton51.BackColor = System.Drawing.Color.White
        Me.CButton51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton51.Caption = "اسفند"
        Me.CButton51.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton51.Location = New System.Drawing.Point(7, 73)
        Me.CButton51.Name = "CButton51"
        Me.CButton51.Size = New System.Drawing.Size(48, 34)
        Me.CButton51.TabIndex = 11
        '
        'CButton52
        '
        Me.CButton52.BackColor = System.Drawing.Color.White
        Me.CButton52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton52.Caption = "بهمن"
        Me.CButton52.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton52.Location = New System.Drawing.Point(55, 73)
        Me.CButton52.Name = "CButton52"
        Me.CButton52.Size = New System.Drawing.Size(48, 34)
        Me.CButton52.TabIndex = 10
        '
        'CButton53
        '
        Me.CButton53.BackColor = System.Drawing.Color.White
        Me.CButton53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton53.Caption = "دی"
        Me.CButton53.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton53.Location = New System.Drawing.Point(103, 73)
        Me.CButton53.Name = "CButton53"
        Me.CButton53.Size = New System.Drawing.Size(48, 34)
        Me.CButton53.TabIndex = 9
        '
        'CButton54
        '
        Me.CButton54.BackColor = System.Drawing.Color.White
        Me.CButton54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton54.Caption = "آذر"
        Me.CButton54.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton54.Location = New System.Drawing.Point(151, 73)
        Me.CButton54.Name = "CButton54"
        Me.CButton54.Size = New System.Drawing.Size(48, 34)
        Me.CButton54.TabIndex = 8
        '
        'CButton47
        '
        Me.CButton47.BackColor = System.Drawing.Color.White
        Me.CButton47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton47.Caption = "آبان"
        Me.CButton47.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton47.Location = New System.Drawing.Point(7, 39)
        Me.CButton47.Name = "CButton47"
        Me.CButton47.Size = New System.Drawing.Size(48, 34)
        Me.CButton47.TabIndex = 7
        '
        'CButton48
        '
        Me.CButton48.BackColor = System.Drawing.Color.White
        Me.CButton48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton48.Caption = "مهر"
        Me.CButton48.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton48.Location = New System.Drawing.Point(55, 39)
        Me.CButton48.Name = "CButton48"
        Me.CButton48.Size = New System.Drawing.Size(48, 34)
        Me.CButton48.TabIndex = 6
        '
        'CButton49
        '
        Me.CButton49.BackColor = System.Drawing.Color.White
        Me.CButton49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton49.Caption = "شهریور"
        Me.CButton49.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton49.Location = New System.Drawing.Point(103, 39)
        Me.CButton49.Name = "CButton49"
        Me.CButton49.Size = New System.Drawing.Size(48, 34)
        Me.CButton49.TabIndex = 5
        '
        'CButton50
        '
        Me.CButton50.BackColor = System.Drawing.Color.White
        Me.CButton50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton50.Caption = "مرداد"
        Me.CButton50.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton50.Location = New System.Drawing.Point(151, 39)
        Me.CButton50.Name = "CButton50"
        Me.CButton50.Size = New System.Drawing.Size(48, 34)
        Me.CButton50.TabIndex = 4
        '
        'CButton46
        '
        Me.CButton46.BackColor = System.Drawing.Color.White
        Me.CButton46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton46.Caption = "تیر"
        Me.CButton46.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton46.Location = New System.Drawing.Point(7, 5)
        Me.CButton46.Name = "CButton46"
        Me.CButton46.Size = New System.Drawing.Size(48, 34)
        Me.CButton46.TabIndex = 3
        '
        'CButton45
        '
        Me.CButton45.BackColor = System.Drawing.Color.White
        Me.CButton45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton45.Caption = "خرداد"
        Me.CButton45.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton45.Location = New System.Drawing.Point(55, 5)
        Me.CButton45.Name = "CButton45"
        Me.CButton45.Size = New System.Drawing.Size(48, 34)
        Me.CButton45.TabIndex = 2
        '
        'CButton44
        '
        Me.CButton44.BackColor = System.Drawing.Color.White
        Me.CButton44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton44.Caption = "اردیبهشت"
        Me.CButton44.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton44.Location = New System.Drawing.Point(103, 5)
        Me.CButton44.Name = "CButton44"
        Me.CButton44.Size = New System.Drawing.Size(48, 34)
        Me.CButton44.TabIndex = 1
        '
        'CButton43
        '
        Me.CButton43.BackColor = System.Drawing.Color.White
        Me.CButton43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton43.Caption = "فروردین"
        Me.CButton43.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton43.Location = New System.Drawing.Point(151, 5)
        Me.CButton43.Name = "CButton43"
        Me.CButton43.Size = New System.Drawing.Size(48, 34)
        Me.CButton43.TabIndex = 0
        '
        'CButton55
        '
        Me.CButton55.BackColor = System.Drawing.Color.White
        Me.CButton55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton55.Caption = "1000"
        Me.CButton55.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton55.Location = New System.Drawing.Point(7, 7)
        Me.CButton55.Name = "CButton55"
        Me.CButton55.Size = New System.Drawing.Size(48, 34)
        Me.CButton55.TabIndex = 11
        '
        'CButton56
        '
        Me.CButton56.BackColor = System.Drawing.Color.White
        Me.CButton56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton56.Caption = "1000"
        Me.CButton56.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton56.Location = New System.Drawing.Point(55, 7)
        Me.CButton56.Name = "CButton56"
        Me.CButton56.Size = New System.Drawing.Size(48, 34)
        Me.CButton56.TabIndex = 10
        '
        'CButton59
        '
        Me.CButton59.BackColor = System.Drawing.Color.White
        Me.CButton59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton59.Caption = "1000"
        Me.CButton59.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton59.Location = New System.Drawing.Point(7, 41)
        Me.CButton59.Name = "CButton59"
        Me.CButton59.Size = New System.Drawing.Size(48, 34)
        Me.CButton59.TabIndex = 7
        '
        'CButton60
        '
        Me.CButton60.BackColor = System.Drawing.Color.White
        Me.CButton60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton60.Caption = "1000"
        Me.CButton60.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton60.Location = New System.Drawing.Point(55, 41)
        Me.CButton60.Name = "CButton60"
        Me.CButton60.Size = New System.Drawing.Size(48, 34)
        Me.CButton60.TabIndex = 6
        '
        'CButton57
        '
        Me.CButton57.BackColor = System.Drawing.Color.White
        Me.CButton57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton57.Caption = "1000"
        Me.CButton57.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton57.Location = New System.Drawing.Point(103, 7)
        Me.CButton57.Name = "CButton57"
        Me.CButton57.Size = New System.Drawing.Size(48, 34)
        Me.CButton57.TabIndex = 9
        '
        'CButton61
        '
        Me.CButton61.BackColor = System.Drawing.Color.White
        Me.CButton61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton61.Caption = "1000"
        Me.CButton61.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton61.Location = New System.Drawing.Point(103, 41)
        Me.CButton61.Name = "CButton61"
        Me.CButton61.Size = New System.Drawing.Size(48, 34)
        Me.CButton61.TabIndex = 5
        '
        'CButton62
        '
        Me.CButton62.BackColor = System.Drawing.Color.White
        Me.CButton62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton62.Caption = "1000"
        Me.CButton62.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton62.Location = New System.Drawing.Point(151, 41)
        Me.CButton62.Name = "CButton62"
        Me.CButton62.Size = New System.Drawing.Size(48, 34)
        Me.CButton62.TabIndex = 4
        '
        'CButton58
        '
        Me.CButton58.BackColor = System.Drawing.Color.White
        Me.CButton58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton58.Caption = "1000"
        Me.CButton58.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton58.Location = New System.Drawing.Point(151, 7)
        Me.CButton58.Name = "CButton58"
        Me.CButton58.Size = New System.Drawing.Size(48, 34)
        Me.CButton58.TabIndex = 8
        '
        'CButton63
        '
        Me.CButton63.BackColor = System.Drawing.Color.White
        Me.CButton63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton63.Caption = "1000"
        Me.CButton63.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton63.Location = New System.Drawing.Point(7, 75)
        Me.CButton63.Name = "CButton63"
        Me.CButton63.Size = New System.Drawing.Size(48, 34)
        Me.CButton63.TabIndex = 3
        '
        'CButton64
        '
        Me.CButton64.BackColor = System.Drawing.Color.White
        Me.CButton64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton64.Caption = "1000"
        Me.CButton64.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton64.Location = New System.Drawing.Point(55, 75)
        Me.CButton64.Name = "CButton64"
        Me.CButton64.Size = New System.Drawing.Size(48, 34)
        Me.CButton64.TabIndex = 2
        '
        'CButton65
        '
        Me.CButton65.BackColor = System.Drawing.Color.White
        Me.CButton65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton65.Caption = "1000"
        Me.CButton65.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton65.Location = New System.Drawing.Point(103, 75)
        Me.CButton65.Name = "CButton65"
        Me.CButton65.Size = New System.Drawing.Size(48, 34)
        Me.CButton65.TabIndex = 1
        '
        'CButton66
        '
        Me.CButton66.BackColor = System.Drawing.Color.White
        Me.CButton66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton66.Caption = "1000"
        Me.CButton66.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton66.Location = New System.Drawing.Point(151, 75)
        Me.CButton66.Name = "CButton66"
        Me.CButton66.Size = New System.Drawing.Size(48, 34)
        Me.CButton66.TabIndex = 0
        '
        'CButton5
        '
        Me.CButton5.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton5.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton5.BackColor = System.Drawing.Color.White
        Me.CButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton5.Caption = "."
        Me.CButton5.CausesValidation = False
        Me.CButton5.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton5.Location = New System.Drawing.Point(63, 27)
        Me.CButton5.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton5.Name = "CButton5"
        Me.CButton5.Size = New System.Drawing.Size(27, 14)
        Me.CButton5.TabIndex = 4
        '
        'CButton1
        '
        Me.CButton1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton1.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton1.BackColor = System.Drawing.Color.White
        Me.CButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton1.Caption = "."
        Me.CButton1.CausesValidation = False
        Me.CButton1.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton1.Location = New System.Drawing.Point(171, 27)
        Me.CButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(27, 14)
        Me.CButton1.TabIndex = 0
        '
        'CButton2
        '
        Me.CButton2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton2.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton2.BackColor = System.Drawing.Color.White
        Me.CButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton2.Caption = "."
        Me.CButton2.CausesValidation = False
        Me.CButton2.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton2.Location = New System.Drawing.Point(144, 27)
        Me.CButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(27, 14)
        Me.CButton2.TabIndex = 1
        '
        'CButton3
        '
        Me.CButton3.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton3.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton3.BackColor = System.Drawing.Color.White
        Me.CButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton3.Caption = "."
        Me.CButton3.CausesValidation = False
        Me.CButton3.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton3.Location = New System.Drawing.Point(117, 27)
        Me.CButton3.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(27, 14)
        Me.CButton3.TabIndex = 2
        '
        'CButton4
        '
        Me.CButton4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton4.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton4.BackColor = System.Drawing.Color.White
        Me.CButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton4.Caption = "."
        Me.CButton4.CausesValidation = False
        Me.CButton4.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton4.Location = New System.Drawing.Point(90, 27)
        Me.CButton4.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(27, 14)
        Me.CButton4.TabIndex = 3
        '
        'CButton36
        '
        Me.CButton36.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton36.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton36.BackColor = System.Drawing.Color.White
        Me.CButton36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton36.Caption = "."
        Me.CButton36.CausesValidation = False
        Me.CButton36.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton36.Location = New System.Drawing.Point(171, 97)
        Me.CButton36.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton36.Name = "CButton36"
        Me.CButton36.Size = New System.Drawing.Size(27, 14)
        Me.CButton36.TabIndex = 41
        '
        'CButton6
        '
        Me.CButton6.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton6.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton6.BackColor = System.Drawing.Color.White
        Me.CButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton6.Caption = "."
        Me.CButton6.CausesValidation = False
        Me.CButton6.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton6.Location = New System.Drawing.Point(36, 27)
        Me.CButton6.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton6.Name = "CButton6"
        Me.CButton6.Size = New System.Drawing.Size(27, 14)
        Me.CButton6.TabIndex = 5
        '
        'CButton37
        '
        Me.CButton37.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton37.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton37.BackColor = System.Drawing.Color.White
        Me.CButton37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton37.Caption = "."
        Me.CButton37.CausesValidation = False
        Me.CButton37.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton37.Location = New System.Drawing.Point(144, 97)
        Me.CButton37.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton37.Name = "CButton37"
        Me.CButton37.Size = New System.Drawing.Size(27, 14)
        Me.CButton37.TabIndex = 40
        '
        'CButton7
        '
        Me.CButton7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton7.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton7.BackColor = System.Drawing.Color.White
        Me.CButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton7.Caption = "."
        Me.CButton7.CausesValidation = False
        Me.CButton7.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton7.Location = New System.Drawing.Point(9, 27)
        Me.CButton7.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton7.Name = "CButton7"
        Me.CButton7.Size = New System.Drawing.Size(27, 14)
        Me.CButton7.TabIndex = 6
        '
        'CButton38
        '
        Me.CButton38.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton38.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton38.BackColor = System.Drawing.Color.White
        Me.CButton38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton38.Caption = "."
        Me.CButton38.CausesValidation = False
        Me.CButton38.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton38.Location = New System.Drawing.Point(117, 97)
        Me.CButton38.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton38.Name = "CButton38"
        Me.CButton38.Size = New System.Drawing.Size(27, 14)
        Me.CButton38.TabIndex = 39
        '
        'CButton14
        '
        Me.CButton14.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton14.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton14.BackColor = System.Drawing.Color.White
        Me.CButton14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton14.Caption = "."
        Me.CButton14.CausesValidation = False
        Me.CButton14.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton14.Location = New System.Drawing.Point(9, 41)
        Me.CButton14.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton14.Name = "CButton14"
        Me.CButton14.Size = New System.Drawing.Size(27, 14)
        Me.CButton14.TabIndex = 7
        '
        'CButton39
        '
        Me.CButton39.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton39.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton39.BackColor = System.Drawing.Color.White
        Me.CButton39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton39.Caption = "."
        Me.CButton39.CausesValidation = False
        Me.CButton39.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton39.Location = New System.Drawing.Point(90, 97)
        Me.CButton39.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton39.Name = "CButton39"
        Me.CButton39.Size = New System.Drawing.Size(27, 14)
        Me.CButton39.TabIndex = 38
        '
        'CButton13
        '
        Me.CButton13.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton13.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton13.BackColor = System.Drawing.Color.White
        Me.CButton13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton13.Caption = "."
        Me.CButton13.CausesValidation = False
        Me.CButton13.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton13.Location = New System.Drawing.Point(36, 41)
        Me.CButton13.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton13.Name = "CButton13"
        Me.CButton13.Size = New System.Drawing.Size(27, 14)
        Me.CButton13.TabIndex = 8
        '
        'CButton40
        '
        Me.CButton40.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton40.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton40.BackColor = System.Drawing.Color.White
        Me.CButton40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton40.Caption = "."
        Me.CButton40.CausesValidation = False
        Me.CButton40.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton40.Location = New System.Drawing.Point(63, 97)
        Me.CButton40.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton40.Name = "CButton40"
        Me.CButton40.Size = New System.Drawing.Size(27, 14)
        Me.CButton40.TabIndex = 37
        '
        'CButton12
        '
        Me.CButton12.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton12.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton12.BackColor = System.Drawing.Color.White
        Me.CButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton12.Caption = "."
        Me.CButton12.CausesValidation = False
        Me.CButton12.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton12.Location = New System.Drawing.Point(63, 41)
        Me.CButton12.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton12.Name = "CButton12"
        Me.CButton12.Size = New System.Drawing.Size(27, 14)
        Me.CButton12.TabIndex = 9
        '
        'CButton41
        '
        Me.CButton41.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton41.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton41.BackColor = System.Drawing.Color.White
        Me.CButton41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton41.Caption = "."
        Me.CButton41.CausesValidation = False
        Me.CButton41.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton41.Location = New System.Drawing.Point(36, 97)
        Me.CButton41.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton41.Name = "CButton41"
        Me.CButton41.Size = New System.Drawing.Size(27, 14)
        Me.CButton41.TabIndex = 36
        '
        'CButton11
        '
        Me.CButton11.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton11.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton11.BackColor = System.Drawing.Color.White
        Me.CButton11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton11.Caption = "."
        Me.CButton11.CausesValidation = False
        Me.CButton11.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton11.Location = New System.Drawing.Point(90, 41)
        Me.CButton11.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton11.Name = "CButton11"
        Me.CButton11.Size = New System.Drawing.Size(27, 14)
        Me.CButton11.TabIndex = 10
        '
        'CButton42
        '
        Me.CButton42.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton42.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton42.BackColor = System.Drawing.Color.White
        Me.CButton42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton42.Caption = "."
        Me.CButton42.CausesValidation = False
        Me.CButton42.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton42.Location = New System.Drawing.Point(9, 97)
        Me.CButton42.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton42.Name = "CButton42"
        Me.CButton42.Size = New System.Drawing.Size(27, 14)
        Me.CButton42.TabIndex = 35
        '
        'CButton10
        '
        Me.CButton10.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton10.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton10.BackColor = System.Drawing.Color.White
        Me.CButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton10.Caption = "."
        Me.CButton10.CausesValidation = False
        Me.CButton10.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton10.Location = New System.Drawing.Point(117, 41)
        Me.CButton10.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton10.Name = "CButton10"
        Me.CButton10.Size = New System.Drawing.Size(27, 14)
        Me.CButton10.TabIndex = 11
        '
        'CButton29
        '
        Me.CButton29.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton29.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton29.BackColor = System.Drawing.Color.White
        Me.CButton29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton29.Caption = "."
        Me.CButton29.CausesValidation = False
        Me.CButton29.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton29.Location = New System.Drawing.Point(171, 83)
        Me.CButton29.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton29.Name = "CButton29"
        Me.CButton29.Size = New System.Drawing.Size(27, 14)
        Me.CButton29.TabIndex = 34
        '
        'CButton9
        '
        Me.CButton9.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton9.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton9.BackColor = System.Drawing.Color.White
        Me.CButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton9.Caption = "."
        Me.CButton9.CausesValidation = False
        Me.CButton9.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton9.Location = New System.Drawing.Point(144, 41)
        Me.CButton9.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton9.Name = "CButton9"
        Me.CButton9.Size = New System.Drawing.Size(27, 14)
        Me.CButton9.TabIndex = 12
        '
        'CButton30
        '
        Me.CButton30.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton30.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton30.BackColor = System.Drawing.Color.White
        Me.CButton30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton30.Caption = "."
        Me.CButton30.CausesValidation = False
        Me.CButton30.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton30.Location = New System.Drawing.Point(144, 83)
        Me.CButton30.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton30.Name = "CButton30"
        Me.CButton30.Size = New System.Drawing.Size(27, 14)
        Me.CButton30.TabIndex = 33
        '
        'CButton8
        '
        Me.CButton8.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton8.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton8.BackColor = System.Drawing.Color.White
        Me.CButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton8.Caption = "."
        Me.CButton8.CausesValidation = False
        Me.CButton8.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton8.Location = New System.Drawing.Point(171, 41)
        Me.CButton8.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton8.Name = "CButton8"
        Me.CButton8.Size = New System.Drawing.Size(27, 14)
        Me.CButton8.TabIndex = 13
        '
        'CButton31
        '
        Me.CButton31.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton31.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton31.BackColor = System.Drawing.Color.White
        Me.CButton31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton31.Caption = "."
        Me.CButton31.CausesValidation = False
        Me.CButton31.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton31.Location = New System.Drawing.Point(117, 83)
        Me.CButton31.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton31.Name = "CButton31"
        Me.CButton31.Size = New System.Drawing.Size(27, 14)
        Me.CButton31.TabIndex = 32
        '
        'CButton21
        '
        Me.CButton21.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton21.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton21.BackColor = System.Drawing.Color.White
        Me.CButton21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton21.Caption = "."
        Me.CButton21.CausesValidation = False
        Me.CButton21.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton21.Location = New System.Drawing.Point(9, 55)
        Me.CButton21.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton21.Name = "CButton21"
        Me.CButton21.Size = New System.Drawing.Size(27, 14)
        Me.CButton21.TabIndex = 14
        '
        'CButton32
        '
        Me.CButton32.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton32.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton32.BackColor = System.Drawing.Color.White
        Me.CButton32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton32.Caption = "."
        Me.CButton32.CausesValidation = False
        Me.CButton32.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton32.Location = New System.Drawing.Point(90, 83)
        Me.CButton32.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton32.Name = "CButton32"
        Me.CButton32.Size = New System.Drawing.Size(27, 14)
        Me.CButton32.TabIndex = 31
        '
        'CButton20
        '
        Me.CButton20.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton20.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton20.BackColor = System.Drawing.Color.White
        Me.CButton20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton20.Caption = "."
        Me.CButton20.CausesValidation = False
        Me.CButton20.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton20.Location = New System.Drawing.Point(36, 55)
        Me.CButton20.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton20.Name = "CButton20"
        Me.CButton20.Size = New System.Drawing.Size(27, 14)
        Me.CButton20.TabIndex = 15
        '
        'CButton33
        '
        Me.CButton33.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton33.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton33.BackColor = System.Drawing.Color.White
        Me.CButton33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton33.Caption = "."
        Me.CButton33.CausesValidation = False
        Me.CButton33.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton33.Location = New System.Drawing.Point(63, 83)
        Me.CButton33.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton33.Name = "CButton33"
        Me.CButton33.Size = New System.Drawing.Size(27, 14)
        Me.CButton33.TabIndex = 30
        '
        'CButton19
        '
        Me.CButton19.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton19.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton19.BackColor = System.Drawing.Color.White
        Me.CButton19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton19.Caption = "."
        Me.CButton19.CausesValidation = False
        Me.CButton19.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton19.Location = New System.Drawing.Point(63, 55)
        Me.CButton19.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton19.Name = "CButton19"
        Me.CButton19.Size = New System.Drawing.Size(27, 14)
        Me.CButton19.TabIndex = 16
        '
        'CButton34
        '
        Me.CButton34.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton34.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton34.BackColor = System.Drawing.Color.White
        Me.CButton34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton34.Caption = "."
        Me.CButton34.CausesValidation = False
        Me.CButton34.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton34.Location = New System.Drawing.Point(36, 83)
        Me.CButton34.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton34.Name = "CButton34"
        Me.CButton34.Size = New System.Drawing.Size(27, 14)
        Me.CButton34.TabIndex = 29
        '
        'CButton18
        '
        Me.CButton18.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton18.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton18.BackColor = System.Drawing.Color.White
        Me.CButton18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton18.Caption = "."
        Me.CButton18.CausesValidation = False
        Me.CButton18.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton18.Location = New System.Drawing.Point(90, 55)
        Me.CButton18.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton18.Name = "CButton18"
        Me.CButton18.Size = New System.Drawing.Size(27, 14)
        Me.CButton18.TabIndex = 17
        '
        'CButton35
        '
        Me.CButton35.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton35.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton35.BackColor = System.Drawing.Color.White
        Me.CButton35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton35.Caption = "."
        Me.CButton35.CausesValidation = False
        Me.CButton35.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton35.Location = New System.Drawing.Point(9, 83)
        Me.CButton35.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton35.Name = "CButton35"
        Me.CButton35.Size = New System.Drawing.Size(27, 14)
        Me.CButton35.TabIndex = 28
        '
        'CButton17
        '
        Me.CButton17.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton17.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton17.BackColor = System.Drawing.Color.White
        Me.CButton17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton17.Caption = "."
        Me.CButton17.CausesValidation = False
        Me.CButton17.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton17.Location = New System.Drawing.Point(117, 55)
        Me.CButton17.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton17.Name = "CButton17"
        Me.CButton17.Size = New System.Drawing.Size(27, 14)
        Me.CButton17.TabIndex = 18
        '
        'CButton22
        '
        Me.CButton22.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton22.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton22.BackColor = System.Drawing.Color.White
        Me.CButton22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton22.Caption = "."
        Me.CButton22.CausesValidation = False
        Me.CButton22.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton22.Location = New System.Drawing.Point(171, 69)
        Me.CButton22.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton22.Name = "CButton22"
        Me.CButton22.Size = New System.Drawing.Size(27, 14)
        Me.CButton22.TabIndex = 27
        '
        'CButton16
        '
        Me.CButton16.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton16.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton16.BackColor = System.Drawing.Color.White
        Me.CButton16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton16.Caption = "."
        Me.CButton16.CausesValidation = False
        Me.CButton16.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton16.Location = New System.Drawing.Point(144, 55)
        Me.CButton16.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton16.Name = "CButton16"
        Me.CButton16.Size = New System.Drawing.Size(27, 14)
        Me.CButton16.TabIndex = 19
        '
        'CButton23
        '
        Me.CButton23.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton23.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton23.BackColor = System.Drawing.Color.White
        Me.CButton23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton23.Caption = "."
        Me.CButton23.CausesValidation = False
        Me.CButton23.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton23.Location = New System.Drawing.Point(144, 69)
        Me.CButton23.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton23.Name = "CButton23"
        Me.CButton23.Size = New System.Drawing.Size(27, 14)
        Me.CButton23.TabIndex = 26
        '
        'CButton15
        '
        Me.CButton15.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton15.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton15.BackColor = System.Drawing.Color.White
        Me.CButton15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton15.Caption = "."
        Me.CButton15.CausesValidation = False
        Me.CButton15.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton15.Location = New System.Drawing.Point(171, 55)
        Me.CButton15.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton15.Name = "CButton15"
        Me.CButton15.Size = New System.Drawing.Size(27, 14)
        Me.CButton15.TabIndex = 20
        '
        'CButton24
        '
        Me.CButton24.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton24.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton24.BackColor = System.Drawing.Color.White
        Me.CButton24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton24.Caption = "."
        Me.CButton24.CausesValidation = False
        Me.CButton24.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton24.Location = New System.Drawing.Point(117, 69)
        Me.CButton24.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton24.Name = "CButton24"
        Me.CButton24.Size = New System.Drawing.Size(27, 14)
        Me.CButton24.TabIndex = 25
        '
        'CButton28
        '
        Me.CButton28.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton28.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton28.BackColor = System.Drawing.Color.White
        Me.CButton28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton28.Caption = "."
        Me.CButton28.CausesValidation = False
        Me.CButton28.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton28.Location = New System.Drawing.Point(9, 69)
        Me.CButton28.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton28.Name = "CButton28"
        Me.CButton28.Size = New System.Drawing.Size(27, 14)
        Me.CButton28.TabIndex = 21
        '
        'CButton25
        '
        Me.CButton25.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton25.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton25.BackColor = System.Drawing.Color.White
        Me.CButton25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton25.Caption = "."
        Me.CButton25.CausesValidation = False
        Me.CButton25.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton25.Location = New System.Drawing.Point(90, 69)
        Me.CButton25.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton25.Name = "CButton25"
        Me.CButton25.Size = New System.Drawing.Size(27, 14)
        Me.CButton25.TabIndex = 24
        '
        'CButton27
        '
        Me.CButton27.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton27.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton27.BackColor = System.Drawing.Color.White
        Me.CButton27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton27.Caption = "."
        Me.CButton27.CausesValidation = False
        Me.CButton27.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton27.Location = New System.Drawing.Point(36, 69)
        Me.CButton27.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton27.Name = "CButton27"
        Me.CButton27.Size = New System.Drawing.Size(27, 14)
        Me.CButton27.TabIndex = 22
        '
        'CButton26
        '
        Me.CButton26.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CButton26.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CButton26.BackColor = System.Drawing.Color.White
        Me.CButton26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CButton26.Caption = "."
        Me.CButton26.CausesValidation = False
        Me.CButton26.IsToDay = ShDateTimePicker.CButton.IsSHToDay.No
        Me.CButton26.Location = New System.Drawing.Point(63, 69)
        Me.CButton26.Margin = New System.Windows.Forms.Padding(0)
        Me.CButton26.Name = "CButton26"
        Me.CButton26.Size = New System.Drawing.Size(27, 14)
        Me.CButton26.TabIndex = 23
        '
        'ShMonthCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.PanMonths)
        Me.Controls.Add(Me.PanYears)
        Me.Controls.Add(Me.lblToday)
        Me.Controls.Add(Me.PanDays)
        Me.Controls.Add(Me.pbxL)
        Me.Controls.Add(Me.pbxR)
        Me.Controls.Add(Me.lblHeader)
        Me.Name = "ShMonthCalendar"
        Me.Size = New System.Drawing.Size(214, 166)
        Me.PanMonths.ResumeLayout(False)
        Me.PanYears.ResumeLayout(False)
        Me.PanDays.ResumeLayout(False)
        CType(Me.pbxL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanMonths As System.Windows.Forms.Panel
    Friend WithEvents CButton51 As ShDateTimePicker.CButton
    Friend WithEvents CButton52 As ShDateTimePicker.CButton
    Friend WithEvents CButton53 As ShDateTimePicker.CButton
    Friend WithEvents CButton54 As ShDateTimePicker.CButton
    Friend WithEvents CButton47 As ShDateTimePicker.CButton
    Friend WithEvents CButton48 As ShDateTimePicker.CButton
    Friend WithEvents CButton49 As ShDateTimePicker.CButton
    Friend WithEvents CButton50 As ShDateTimePicker.CButton
    Friend WithEvents CButton46 As ShDateTimePicker.CButton
    Friend WithEvents CButton45 As ShDateTimePicker.CButton
    Friend WithEvents CButton44 As ShDateTimePicker.CButton
    Friend WithEvents CButton43 As ShDateTimePicker.CButton
    Friend WithEvents PanYears As System.Windows.Forms.Panel
    Friend WithEvents CButton55 As ShDateTimePicker.CButton
    Friend WithEvents CButton56 As ShDateTimePicker.CButton
    Friend WithEvents CButton59 As ShDateTimePicker.CButton
    Friend WithEvents CButton60 As ShDateTimePicker.CButton
    Friend WithEvents CButton57 As ShDateTimePicker.CButton
    Friend WithEvents CButton61 As ShDateTimePicker.CButton
    Friend WithEvents CButton62 As ShDateTimePicker.CButton
    Friend WithEvents CButton58 As ShDateTimePicker.CButton
    Friend WithEvents CButton63 As ShDateTimePicker.CButton
    Friend WithEvents CButton64 As ShDateTimePicker.CButton
    Friend WithEvents CButton65 As ShDateTimePicker.CButton
    Friend WithEvents CButton66 As ShDateTimePicker.CButton
    Friend WithEvents lblToday As System.Windows.Forms.Label
    Friend WithEvents CButton5 As ShDateTimePicker.CButton
    Friend WithEvents CButton1 As ShDateTimePicker.CButton
    Friend WithEvents CButton2 As ShDateTimePicker.CButton
    Friend WithEvents CButton3 As ShDateTimePicker.CButton
    Friend WithEvents CButton4 As ShDateTimePicker.CButton
    Friend WithEvents CButton36 As ShDateTimePicker.CButton
    Friend WithEvents CButton6 As ShDateTimePicker.CButton
    Friend WithEvents CButton37 As ShDateTimePicker.CButton
    Friend WithEvents CButton7 As ShDateTimePicker.CButton
    Friend WithEvents CButton38 As ShDateTimePicker.CButton
    Friend WithEvents CButton14 As ShDateTimePicker.CButton
    Friend WithEvents CButton39 As ShDateTimePicker.CButton
    Friend WithEvents CButton13 As ShDateTimePicker.CButton
    Friend WithEvents CButton40 As ShDateTimePicker.CButton
    Friend WithEvents CButton12 As ShDateTimePicker.CButton
    Friend WithEvents CButton41 As ShDateTimePicker.CButton
    Friend WithEvents CButton11 As ShDateTimePicker.CButton
    Friend WithEvents CButton42 As ShDateTimePicker.CButton
    Friend WithEvents CButton10 As ShDateTimePicker.CButton
    Friend WithEvents CButton29 As ShDateTimePicker.CButton
    Friend WithEvents CButton9 As ShDateTimePicker.CButton
    Friend WithEvents CButton30 As ShDateTimePicker.CButton
    Friend WithEvents CButton8 As ShDateTimePicker.CButton
    Friend WithEvents CButton31 As ShDateTimePicker.CButton
    Friend WithEvents CButton21 As ShDateTimePicker.CButton
    Friend WithEvents CButton32 As ShDateTimePicker.CButton
    Friend WithEvents CButton20 As ShDateTimePicker.CButton
    Friend WithEvents CButton33 As ShDateTimePicker.CButton
    Friend WithEvents CButton19 As ShDateTimePicker.CButton
    Friend WithEvents CButton34 As ShDateTimePicker.CButton
    Friend WithEvents CButton18 As ShDateTimePicker.CButton
    Friend WithEvents CButton35 As ShDateTimePicker.CButton
    Friend WithEvents CButton17 As ShDateTimePicker.CButton
    Friend WithEvents CButton22 As ShDateTimePicker.CButton
    Friend WithEvents CButton16 As ShDateTimePicker.CButton
    Friend WithEvents CButton23 As ShDateTimePicker.CButton
    Friend WithEvents CButton15 As ShDateTimePicker.CButton
    Friend WithEvents CButton24 As ShDateTimePicker.CButton
    Friend WithEvents CButton28 As ShDateTimePicker.CButton
    Friend WithEvents CButton25 As ShDateTimePicker.CButton
    Friend WithEvents CButton27 As ShDateTimePicker.CButton
    Friend WithEvents CButton26 As ShDateTimePicker.CButton
    Friend WithEvents pbxL As System.Windows.Forms.PictureBox
    Friend WithEvents pbxR As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents tmrRD As System.Windows.Forms.Timer
    Friend WithEvents tmrLD As System.Windows.Forms.Timer
    Friend WithEvents tmrRM As System.Windows.Forms.Timer
    Friend WithEvents tmrLM As System.Windows.Forms.Timer
    Friend WithEvents tmrRY As System.Windows.Forms.Timer
    Friend WithEvents tmrLY As System.Windows.Forms.Timer
    Friend WithEvents PanDays As System.Windows.Forms.Panel

End Class
