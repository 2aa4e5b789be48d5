<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calculator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calculator))
        Me.HuraForm1 = New Daily_Partner.HuraForm()
        Me.HuraButton7 = New Daily_Partner.HuraButton()
        Me.HuraGroupBox2 = New Daily_Partner.HuraGroupBox()
        Me.HuraButton6 = New Daily_Partner.HuraButton()
        Me.HuraButton1 = New Daily_Partner.HuraButton()
        Me.HuraButton20 = New Daily_Partner.HuraButton()
        Me.HuraButton19 = New Daily_Partner.HuraButton()
        Me.HuraButton18 = New Daily_Partner.HuraButton()
        Me.HuraButton17 = New Daily_Partner.HuraButton()
        Me.HuraButton16 = New Daily_Partner.HuraButton()
        Me.HuraButton15 = New Daily_Partner.HuraButton()
        Me.three = New Daily_Partner.HuraButton()
        Me.two = New Daily_Partner.HuraButton()
        Me.six = New Daily_Partner.HuraButton()
        Me.five = New Daily_Partner.HuraButton()
        Me.nine = New Daily_Partner.HuraButton()
        Me.eight = New Daily_Partner.HuraButton()
        Me.seven = New Daily_Partner.HuraButton()
        Me.four = New Daily_Partner.HuraButton()
        Me.one = New Daily_Partner.HuraButton()
        Me.HuraButton5 = New Daily_Partner.HuraButton()
        Me.HuraButton4 = New Daily_Partner.HuraButton()
        Me.HuraButton3 = New Daily_Partner.HuraButton()
        Me.HuraButton2 = New Daily_Partner.HuraButton()
        Me.zero = New Daily_Partner.HuraButton()
        Me.HuraGroupBox1 = New Daily_Partner.HuraGroupBox()
        Me.HuraTextBox1 = New Daily_Partner.HuraTextBox()
        Me.HuraButton8 = New Daily_Partner.HuraButton()
        Me.HuraForm1.SuspendLayout()
        Me.HuraGroupBox2.SuspendLayout()
        Me.HuraGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HuraForm1
        '
        Me.HuraForm1.AccentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraForm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraForm1.ColorScheme = Daily_Partner.HuraForm.ColorSchemes.Dark
        Me.HuraForm1.Controls.Add(Me.HuraButton8)
        Me.HuraForm1.Controls.Add(Me.HuraButton7)
        Me.HuraForm1.Controls.Add(Me.HuraGroupBox2)
        Me.HuraForm1.Controls.Add(Me.HuraGroupBox1)
        Me.HuraForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HuraForm1.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.HuraForm1.ForeColor = System.Drawing.Color.Gray
        Me.HuraForm1.Location = New System.Drawing.Point(0, 0)
        Me.HuraForm1.Name = "HuraForm1"
        Me.HuraForm1.Size = New System.Drawing.Size(376, 433)
        Me.HuraForm1.TabIndex = 0
        Me.HuraForm1.Text = "Daily Partner | Calculator"
        '
        'HuraButton7
        '
        Me.HuraButton7.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton7.BaseColour = System.Drawing.Color.White
        Me.HuraButton7.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton7.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton7.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton7.Location = New System.Drawing.Point(346, 3)
        Me.HuraButton7.Name = "HuraButton7"
        Me.HuraButton7.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton7.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton7.Size = New System.Drawing.Size(27, 24)
        Me.HuraButton7.TabIndex = 22
        Me.HuraButton7.Text = "X"
        '
        'HuraGroupBox2
        '
        Me.HuraGroupBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HuraGroupBox2.BackColor = System.Drawing.Color.White
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton6)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton1)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton20)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton19)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton18)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton17)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton16)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton15)
        Me.HuraGroupBox2.Controls.Add(Me.three)
        Me.HuraGroupBox2.Controls.Add(Me.two)
        Me.HuraGroupBox2.Controls.Add(Me.six)
        Me.HuraGroupBox2.Controls.Add(Me.five)
        Me.HuraGroupBox2.Controls.Add(Me.nine)
        Me.HuraGroupBox2.Controls.Add(Me.eight)
        Me.HuraGroupBox2.Controls.Add(Me.seven)
        Me.HuraGroupBox2.Controls.Add(Me.four)
        Me.HuraGroupBox2.Controls.Add(Me.one)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton5)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton4)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton3)
        Me.HuraGroupBox2.Controls.Add(Me.HuraButton2)
        Me.HuraGroupBox2.Controls.Add(Me.zero)
        Me.HuraGroupBox2.Location = New System.Drawing.Point(12, 134)
        Me.HuraGroupBox2.Name = "HuraGroupBox2"
        Me.HuraGroupBox2.Size = New System.Drawing.Size(354, 291)
        Me.HuraGroupBox2.TabIndex = 3
        Me.HuraGroupBox2.Text = "HuraGroupBox2"
        '
        'HuraButton6
        '
        Me.HuraButton6.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton6.BaseColour = System.Drawing.Color.White
        Me.HuraButton6.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton6.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton6.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton6.Location = New System.Drawing.Point(75, 3)
        Me.HuraButton6.Name = "HuraButton6"
        Me.HuraButton6.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton6.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton6.Size = New System.Drawing.Size(135, 26)
        Me.HuraButton6.TabIndex = 21
        Me.HuraButton6.Text = "CE"
        '
        'HuraButton1
        '
        Me.HuraButton1.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton1.BaseColour = System.Drawing.Color.White
        Me.HuraButton1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton1.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton1.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton1.Location = New System.Drawing.Point(216, 3)
        Me.HuraButton1.Name = "HuraButton1"
        Me.HuraButton1.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton1.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton1.Size = New System.Drawing.Size(135, 26)
        Me.HuraButton1.TabIndex = 20
        Me.HuraButton1.Text = "C"
        '
        'HuraButton20
        '
        Me.HuraButton20.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton20.BaseColour = System.Drawing.Color.White
        Me.HuraButton20.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton20.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton20.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton20.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton20.Location = New System.Drawing.Point(286, 35)
        Me.HuraButton20.Name = "HuraButton20"
        Me.HuraButton20.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton20.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton20.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton20.TabIndex = 19
        Me.HuraButton20.Text = "x^"
        '
        'HuraButton19
        '
        Me.HuraButton19.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton19.BaseColour = System.Drawing.Color.White
        Me.HuraButton19.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton19.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton19.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton19.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton19.Location = New System.Drawing.Point(286, 99)
        Me.HuraButton19.Name = "HuraButton19"
        Me.HuraButton19.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton19.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton19.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton19.TabIndex = 18
        Me.HuraButton19.Text = "√"
        '
        'HuraButton18
        '
        Me.HuraButton18.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton18.BaseColour = System.Drawing.Color.White
        Me.HuraButton18.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton18.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton18.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton18.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton18.Location = New System.Drawing.Point(286, 163)
        Me.HuraButton18.Name = "HuraButton18"
        Me.HuraButton18.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton18.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton18.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton18.TabIndex = 17
        Me.HuraButton18.Text = "1/x"
        '
        'HuraButton17
        '
        Me.HuraButton17.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton17.BaseColour = System.Drawing.Color.White
        Me.HuraButton17.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton17.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton17.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton17.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton17.Location = New System.Drawing.Point(216, 35)
        Me.HuraButton17.Name = "HuraButton17"
        Me.HuraButton17.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton17.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton17.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton17.TabIndex = 16
        Me.HuraButton17.Text = "/"
        '
        'HuraButton16
        '
        Me.HuraButton16.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton16.BaseColour = System.Drawing.Color.White
        Me.HuraButton16.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton16.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton16.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton16.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton16.Location = New System.Drawing.Point(216, 99)
        Me.HuraButton16.Name = "HuraButton16"
        Me.HuraButton16.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton16.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton16.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton16.TabIndex = 15
        Me.HuraButton16.Text = "*"
        '
        'HuraButton15
        '
        Me.HuraButton15.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton15.BaseColour = System.Drawing.Color.White
        Me.HuraButton15.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton15.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton15.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton15.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton15.Location = New System.Drawing.Point(216, 163)
        Me.HuraButton15.Name = "HuraButton15"
        Me.HuraButton15.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton15.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton15.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton15.TabIndex = 14
        Me.HuraButton15.Text = "-"
        '
        'three
        '
        Me.three.BackColor = System.Drawing.Color.Transparent
        Me.three.BaseColour = System.Drawing.Color.White
        Me.three.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.three.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.three.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.three.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.three.Location = New System.Drawing.Point(145, 163)
        Me.three.Name = "three"
        Me.three.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.three.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.three.Size = New System.Drawing.Size(65, 58)
        Me.three.TabIndex = 13
        Me.three.Text = "3"
        '
        'two
        '
        Me.two.BackColor = System.Drawing.Color.Transparent
        Me.two.BaseColour = System.Drawing.Color.White
        Me.two.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.two.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.two.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.two.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.two.Location = New System.Drawing.Point(74, 163)
        Me.two.Name = "two"
        Me.two.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.two.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.two.Size = New System.Drawing.Size(65, 58)
        Me.two.TabIndex = 12
        Me.two.Text = "2"
        '
        'six
        '
        Me.six.BackColor = System.Drawing.Color.Transparent
        Me.six.BaseColour = System.Drawing.Color.White
        Me.six.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.six.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.six.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.six.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.six.Location = New System.Drawing.Point(145, 99)
        Me.six.Name = "six"
        Me.six.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.six.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.six.Size = New System.Drawing.Size(65, 58)
        Me.six.TabIndex = 11
        Me.six.Text = "6"
        '
        'five
        '
        Me.five.BackColor = System.Drawing.Color.Transparent
        Me.five.BaseColour = System.Drawing.Color.White
        Me.five.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.five.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.five.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.five.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.five.Location = New System.Drawing.Point(74, 99)
        Me.five.Name = "five"
        Me.five.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.five.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.five.Size = New System.Drawing.Size(65, 58)
        Me.five.TabIndex = 10
        Me.five.Text = "5"
        '
        'nine
        '
        Me.nine.BackColor = System.Drawing.Color.Transparent
        Me.nine.BaseColour = System.Drawing.Color.White
        Me.nine.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.nine.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nine.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.nine.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nine.Location = New System.Drawing.Point(145, 35)
        Me.nine.Name = "nine"
        Me.nine.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.nine.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nine.Size = New System.Drawing.Size(65, 58)
        Me.nine.TabIndex = 9
        Me.nine.Text = "9"
        '
        'eight
        '
        Me.eight.BackColor = System.Drawing.Color.Transparent
        Me.eight.BaseColour = System.Drawing.Color.White
        Me.eight.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.eight.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eight.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.eight.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eight.Location = New System.Drawing.Point(74, 35)
        Me.eight.Name = "eight"
        Me.eight.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.eight.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eight.Size = New System.Drawing.Size(65, 58)
        Me.eight.TabIndex = 8
        Me.eight.Text = "8"
        '
        'seven
        '
        Me.seven.BackColor = System.Drawing.Color.Transparent
        Me.seven.BaseColour = System.Drawing.Color.White
        Me.seven.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.seven.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seven.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.seven.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.seven.Location = New System.Drawing.Point(3, 35)
        Me.seven.Name = "seven"
        Me.seven.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.seven.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.seven.Size = New System.Drawing.Size(65, 58)
        Me.seven.TabIndex = 7
        Me.seven.Text = "7"
        '
        'four
        '
        Me.four.BackColor = System.Drawing.Color.Transparent
        Me.four.BaseColour = System.Drawing.Color.White
        Me.four.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.four.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.four.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.four.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.four.Location = New System.Drawing.Point(3, 99)
        Me.four.Name = "four"
        Me.four.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.four.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.four.Size = New System.Drawing.Size(65, 58)
        Me.four.TabIndex = 6
        Me.four.Text = "4"
        '
        'one
        '
        Me.one.BackColor = System.Drawing.Color.Transparent
        Me.one.BaseColour = System.Drawing.Color.White
        Me.one.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.one.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.one.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.one.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.one.Location = New System.Drawing.Point(3, 163)
        Me.one.Name = "one"
        Me.one.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.one.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.one.Size = New System.Drawing.Size(65, 58)
        Me.one.TabIndex = 5
        Me.one.Text = "1"
        '
        'HuraButton5
        '
        Me.HuraButton5.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton5.BaseColour = System.Drawing.Color.White
        Me.HuraButton5.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton5.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton5.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton5.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton5.Location = New System.Drawing.Point(287, 227)
        Me.HuraButton5.Name = "HuraButton5"
        Me.HuraButton5.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton5.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton5.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton5.TabIndex = 4
        Me.HuraButton5.Text = "="
        '
        'HuraButton4
        '
        Me.HuraButton4.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton4.BaseColour = System.Drawing.Color.White
        Me.HuraButton4.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton4.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton4.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton4.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton4.Location = New System.Drawing.Point(216, 227)
        Me.HuraButton4.Name = "HuraButton4"
        Me.HuraButton4.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton4.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton4.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton4.TabIndex = 3
        Me.HuraButton4.Text = "+"
        '
        'HuraButton3
        '
        Me.HuraButton3.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton3.BaseColour = System.Drawing.Color.White
        Me.HuraButton3.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton3.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton3.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton3.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton3.Location = New System.Drawing.Point(145, 227)
        Me.HuraButton3.Name = "HuraButton3"
        Me.HuraButton3.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton3.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton3.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton3.TabIndex = 2
        Me.HuraButton3.Text = "."
        '
        'HuraButton2
        '
        Me.HuraButton2.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton2.BaseColour = System.Drawing.Color.White
        Me.HuraButton2.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton2.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HuraButton2.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton2.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton2.Location = New System.Drawing.Point(74, 227)
        Me.HuraButton2.Name = "HuraButton2"
        Me.HuraButton2.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton2.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton2.Size = New System.Drawing.Size(65, 58)
        Me.HuraButton2.TabIndex = 1
        Me.HuraButton2.Text = "+/-"
        '
        'zero
        '
        Me.zero.BackColor = System.Drawing.Color.Transparent
        Me.zero.BaseColour = System.Drawing.Color.White
        Me.zero.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.zero.Font = New System.Drawing.Font("Verdana Pro Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zero.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.zero.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.zero.Location = New System.Drawing.Point(3, 227)
        Me.zero.Name = "zero"
        Me.zero.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.zero.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.zero.Size = New System.Drawing.Size(65, 58)
        Me.zero.TabIndex = 0
        Me.zero.Text = "0"
        '
        'HuraGroupBox1
        '
        Me.HuraGroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HuraGroupBox1.BackColor = System.Drawing.Color.White
        Me.HuraGroupBox1.Controls.Add(Me.HuraTextBox1)
        Me.HuraGroupBox1.Location = New System.Drawing.Point(12, 58)
        Me.HuraGroupBox1.Name = "HuraGroupBox1"
        Me.HuraGroupBox1.Size = New System.Drawing.Size(354, 51)
        Me.HuraGroupBox1.TabIndex = 2
        Me.HuraGroupBox1.Text = "HuraGroupBox1"
        '
        'HuraTextBox1
        '
        Me.HuraTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.HuraTextBox1.BackgroundColour = System.Drawing.Color.White
        Me.HuraTextBox1.BorderColour = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.HuraTextBox1.Location = New System.Drawing.Point(3, 11)
        Me.HuraTextBox1.MaxLength = 32767
        Me.HuraTextBox1.Multiline = False
        Me.HuraTextBox1.Name = "HuraTextBox1"
        Me.HuraTextBox1.ReadOnly = False
        Me.HuraTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.HuraTextBox1.Size = New System.Drawing.Size(348, 29)
        Me.HuraTextBox1.Style = Daily_Partner.HuraTextBox.Styles.Normal
        Me.HuraTextBox1.TabIndex = 1
        Me.HuraTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.HuraTextBox1.TextColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraTextBox1.UseSystemPasswordChar = False
        '
        'HuraButton8
        '
        Me.HuraButton8.BackColor = System.Drawing.Color.Transparent
        Me.HuraButton8.BaseColour = System.Drawing.Color.White
        Me.HuraButton8.BorderColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HuraButton8.FontColour = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.HuraButton8.HoverColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton8.Location = New System.Drawing.Point(313, 3)
        Me.HuraButton8.Name = "HuraButton8"
        Me.HuraButton8.PressedColour = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HuraButton8.ProgressColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HuraButton8.Size = New System.Drawing.Size(27, 24)
        Me.HuraButton8.TabIndex = 23
        Me.HuraButton8.Text = "-"
        '
        'Calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(376, 433)
        Me.Controls.Add(Me.HuraForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Calculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculator"
        Me.HuraForm1.ResumeLayout(False)
        Me.HuraGroupBox2.ResumeLayout(False)
        Me.HuraGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HuraForm1 As Daily_Partner.HuraForm
    Friend WithEvents HuraGroupBox1 As Daily_Partner.HuraGroupBox
    Friend WithEvents HuraTextBox1 As Daily_Partner.HuraTextBox
    Friend WithEvents HuraGroupBox2 As Daily_Partner.HuraGroupBox
    Friend WithEvents zero As HuraButton
    Friend WithEvents HuraButton2 As HuraButton
    Friend WithEvents HuraButton3 As HuraButton
    Friend WithEvents HuraButton5 As HuraButton
    Friend WithEvents three As HuraButton
    Friend WithEvents two As HuraButton
    Friend WithEvents six As HuraButton
    Friend WithEvents five As HuraButton
    Friend WithEvents nine As HuraButton
    Friend WithEvents eight As HuraButton
    Friend WithEvents seven As HuraButton
    Friend WithEvents four As HuraButton
    Friend WithEvents one As HuraButton
    Friend WithEvents HuraButton17 As HuraButton
    Friend WithEvents HuraButton16 As HuraButton
    Friend WithEvents HuraButton15 As HuraButton
    Friend WithEvents HuraButton4 As HuraButton
    Friend WithEvents HuraButton20 As HuraButton
    Friend WithEvents HuraButton19 As HuraButton
    Friend WithEvents HuraButton18 As HuraButton
    Friend WithEvents HuraButton6 As HuraButton
    Friend WithEvents HuraButton1 As HuraButton
    Friend WithEvents HuraButton7 As HuraButton
    Friend WithEvents HuraButton8 As HuraButton
End Class
