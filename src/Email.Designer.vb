<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Email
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
        Me.HuraForm1 = New Daily_Partner.HuraForm()
        Me.HuraButton2 = New Daily_Partner.HuraButton()
        Me.HuraButton1 = New Daily_Partner.HuraButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HuraTextBox1 = New Daily_Partner.HuraTextBox()
        Me.HuraTextBox2 = New Daily_Partner.HuraTextBox()
        Me.HuraTextBox3 = New Daily_Partner.HuraTextBox()
        Me.HuraTextBox4 = New Daily_Partner.HuraTextBox()
        Me.HuraTextBox5 = New Daily_Partner.HuraTextBox()
        Me.HuraButton3 = New Daily_Partner.HuraButton()
        Me.HuraForm1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HuraForm1
        '
        Me.HuraForm1.BackColor = System.Drawing.Color.White
        Me.HuraForm1.ColorScheme = Daily_Partner.HuraForm.ColorSchemes.Dark
        Me.HuraForm1.Controls.Add(Me.HuraButton2)
        Me.HuraForm1.Controls.Add(Me.HuraButton1)
        Me.HuraForm1.Controls.Add(Me.Label1)
        Me.HuraForm1.Controls.Add(Me.Label2)
        Me.HuraForm1.Controls.Add(Me.Label3)
        Me.HuraForm1.Controls.Add(Me.Label4)
        Me.HuraForm1.Controls.Add(Me.Label5)
        Me.HuraForm1.Controls.Add(Me.HuraTextBox1)
        Me.HuraForm1.Controls.Add(Me.HuraTextBox2)
        Me.HuraForm1.Controls.Add(Me.HuraTextBox3)
        Me.HuraForm1.Controls.Add(Me.HuraTextBox4)
        Me.HuraForm1.Controls.Add(Me.HuraTextBox5)
        Me.HuraForm1.Controls.Add(Me.HuraButton3)
        Me.HuraForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HuraForm1.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.HuraForm1.ForeColor = System.Drawing.Color.Gray
        Me.HuraForm1.Location = New System.Drawing.Point(0, 0)
        Me.HuraForm1.Name = "HuraForm1"
        Me.HuraForm1.Size = New System.Drawing.Size(420, 470)
        Me.HuraForm1.TabIndex = 0
        Me.HuraForm1.Text = "Daily Partner | E-mail"
        '
        'HuraButton2
        '
        Me.HuraButton2.Location = New System.Drawing.Point(357, 3)
        Me.HuraButton2.Name = "HuraButton2"
        Me.HuraButton2.Size = New System.Drawing.Size(27, 24)
        Me.HuraButton2.TabIndex = 1
        Me.HuraButton2.Text = "-"
        '
        'HuraButton1
        '
        Me.HuraButton1.Location = New System.Drawing.Point(390, 3)
        Me.HuraButton1.Name = "HuraButton1"
        Me.HuraButton1.Size = New System.Drawing.Size(27, 24)
        Me.HuraButton1.TabIndex = 2
        Me.HuraButton1.Text = "X"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "From:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Password:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Subject:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 185)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Message:"
        '
        'HuraTextBox1
        '
        Me.HuraTextBox1.Location = New System.Drawing.Point(90, 40)
        Me.HuraTextBox1.Name = "HuraTextBox1"
        Me.HuraTextBox1.Size = New System.Drawing.Size(318, 29)
        Me.HuraTextBox1.TabIndex = 8
        '
        'HuraTextBox2
        '
        Me.HuraTextBox2.Location = New System.Drawing.Point(90, 75)
        Me.HuraTextBox2.Name = "HuraTextBox2"
        Me.HuraTextBox2.Size = New System.Drawing.Size(318, 29)
        Me.HuraTextBox2.TabIndex = 9
        Me.HuraTextBox2.UseSystemPasswordChar = True
        '
        'HuraTextBox3
        '
        Me.HuraTextBox3.Location = New System.Drawing.Point(90, 110)
        Me.HuraTextBox3.Name = "HuraTextBox3"
        Me.HuraTextBox3.Size = New System.Drawing.Size(318, 29)
        Me.HuraTextBox3.TabIndex = 10
        '
        'HuraTextBox4
        '
        Me.HuraTextBox4.Location = New System.Drawing.Point(90, 145)
        Me.HuraTextBox4.Name = "HuraTextBox4"
        Me.HuraTextBox4.Size = New System.Drawing.Size(318, 29)
        Me.HuraTextBox4.TabIndex = 11
        '
        'HuraTextBox5
        '
        Me.HuraTextBox5.Location = New System.Drawing.Point(12, 210)
        Me.HuraTextBox5.Multiline = True
        Me.HuraTextBox5.Name = "HuraTextBox5"
        Me.HuraTextBox5.Size = New System.Drawing.Size(396, 200)
        Me.HuraTextBox5.TabIndex = 12
        '
        'HuraButton3
        '
        Me.HuraButton3.Location = New System.Drawing.Point(12, 420)
        Me.HuraButton3.Name = "HuraButton3"
        Me.HuraButton3.Size = New System.Drawing.Size(396, 38)
        Me.HuraButton3.TabIndex = 13
        Me.HuraButton3.Text = "Send"
        '
        'Email
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 470)
        Me.Controls.Add(Me.HuraForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Email"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Email"
        Me.HuraForm1.ResumeLayout(False)
        Me.HuraForm1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HuraForm1 As Daily_Partner.HuraForm
    Friend WithEvents HuraButton2 As Daily_Partner.HuraButton
    Friend WithEvents HuraButton1 As Daily_Partner.HuraButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HuraTextBox1 As Daily_Partner.HuraTextBox
    Friend WithEvents HuraTextBox2 As Daily_Partner.HuraTextBox
    Friend WithEvents HuraTextBox3 As Daily_Partner.HuraTextBox
    Friend WithEvents HuraTextBox4 As Daily_Partner.HuraTextBox
    Friend WithEvents HuraTextBox5 As Daily_Partner.HuraTextBox
    Friend WithEvents HuraButton3 As Daily_Partner.HuraButton
End Class
