<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Speech_To_Text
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
        Me.HuraTextBox1 = New Daily_Partner.HuraTextBox()
        Me.HuraButton3 = New Daily_Partner.HuraButton()
        Me.HuraButton4 = New Daily_Partner.HuraButton()
        Me.HuraForm1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HuraForm1
        '
        Me.HuraForm1.BackColor = System.Drawing.Color.White
        Me.HuraForm1.ColorScheme = Daily_Partner.HuraForm.ColorSchemes.Dark
        Me.HuraForm1.Controls.Add(Me.HuraButton2)
        Me.HuraForm1.Controls.Add(Me.HuraButton1)
        Me.HuraForm1.Controls.Add(Me.HuraTextBox1)
        Me.HuraForm1.Controls.Add(Me.HuraButton3)
        Me.HuraForm1.Controls.Add(Me.HuraButton4)
        Me.HuraForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HuraForm1.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.HuraForm1.ForeColor = System.Drawing.Color.Gray
        Me.HuraForm1.Location = New System.Drawing.Point(0, 0)
        Me.HuraForm1.Name = "HuraForm1"
        Me.HuraForm1.Size = New System.Drawing.Size(400, 400)
        Me.HuraForm1.TabIndex = 0
        Me.HuraForm1.Text = "Daily Partner | Speech to Text"
        '
        'HuraButton2
        '
        Me.HuraButton2.Location = New System.Drawing.Point(337, 3)
        Me.HuraButton2.Name = "HuraButton2"
        Me.HuraButton2.Size = New System.Drawing.Size(27, 24)
        Me.HuraButton2.TabIndex = 1
        Me.HuraButton2.Text = "-"
        '
        'HuraButton1
        '
        Me.HuraButton1.Location = New System.Drawing.Point(370, 3)
        Me.HuraButton1.Name = "HuraButton1"
        Me.HuraButton1.Size = New System.Drawing.Size(27, 24)
        Me.HuraButton1.TabIndex = 2
        Me.HuraButton1.Text = "X"
        '
        'HuraTextBox1
        '
        Me.HuraTextBox1.Location = New System.Drawing.Point(12, 40)
        Me.HuraTextBox1.Multiline = True
        Me.HuraTextBox1.Name = "HuraTextBox1"
        Me.HuraTextBox1.ReadOnly = True
        Me.HuraTextBox1.Size = New System.Drawing.Size(376, 300)
        Me.HuraTextBox1.TabIndex = 3
        '
        'HuraButton3
        '
        Me.HuraButton3.Location = New System.Drawing.Point(12, 350)
        Me.HuraButton3.Name = "HuraButton3"
        Me.HuraButton3.Size = New System.Drawing.Size(184, 38)
        Me.HuraButton3.TabIndex = 4
        Me.HuraButton3.Text = "Start"
        '
        'HuraButton4
        '
        Me.HuraButton4.Location = New System.Drawing.Point(204, 350)
        Me.HuraButton4.Name = "HuraButton4"
        Me.HuraButton4.Size = New System.Drawing.Size(184, 38)
        Me.HuraButton4.TabIndex = 5
        Me.HuraButton4.Text = "Stop"
        '
        'Speech_To_Text
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 400)
        Me.Controls.Add(Me.HuraForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Speech_To_Text"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Speech_To_Text"
        Me.HuraForm1.ResumeLayout(False)
        Me.HuraForm1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HuraForm1 As Daily_Partner.HuraForm
    Friend WithEvents HuraButton2 As Daily_Partner.HuraButton
    Friend WithEvents HuraButton1 As Daily_Partner.HuraButton
    Friend WithEvents HuraTextBox1 As Daily_Partner.HuraTextBox
    Friend WithEvents HuraButton3 As Daily_Partner.HuraButton
    Friend WithEvents HuraButton4 As Daily_Partner.HuraButton
End Class
