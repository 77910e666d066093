<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox5 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox9 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox10 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox11 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox12 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox13 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox14 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox15 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox16 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox17 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox18 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox19 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox20 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox21 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox22 = New System.Windows.Forms.MaskedTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.MaskedTextBox24 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox23 = New System.Windows.Forms.MaskedTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(648, 61)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(96, 20)
        Me.MaskedTextBox1.TabIndex = 1
        Me.MaskedTextBox1.Text = "R1 -  Joy [6]"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Location = New System.Drawing.Point(648, 22)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(96, 20)
        Me.MaskedTextBox2.TabIndex = 2
        Me.MaskedTextBox2.Text = "R2 -  Joy [8]"
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Location = New System.Drawing.Point(135, 22)
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Size = New System.Drawing.Size(96, 20)
        Me.MaskedTextBox3.TabIndex = 3
        Me.MaskedTextBox3.Text = "L2 -  Joy [7]"
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.Location = New System.Drawing.Point(135, 61)
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Size = New System.Drawing.Size(96, 20)
        Me.MaskedTextBox4.TabIndex = 4
        Me.MaskedTextBox4.Text = "L1 -  Joy [5]"
        '
        'MaskedTextBox5
        '
        Me.MaskedTextBox5.Location = New System.Drawing.Point(119, 130)
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.Size = New System.Drawing.Size(104, 20)
        Me.MaskedTextBox5.TabIndex = 5
        Me.MaskedTextBox5.Text = "D UP -  Joy [UP]"
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.Location = New System.Drawing.Point(58, 190)
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.Size = New System.Drawing.Size(93, 20)
        Me.MaskedTextBox6.TabIndex = 6
        Me.MaskedTextBox6.Text = "D Left -  Joy [Left]"
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.Location = New System.Drawing.Point(202, 190)
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.Size = New System.Drawing.Size(105, 20)
        Me.MaskedTextBox7.TabIndex = 7
        Me.MaskedTextBox7.Text = "D Right -  Joy [Right]"
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.Location = New System.Drawing.Point(119, 251)
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.Size = New System.Drawing.Size(112, 20)
        Me.MaskedTextBox8.TabIndex = 8
        Me.MaskedTextBox8.Text = "D Down -  Joy [Down]"
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.Location = New System.Drawing.Point(648, 115)
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.Size = New System.Drawing.Size(96, 20)
        Me.MaskedTextBox9.TabIndex = 9
        Me.MaskedTextBox9.Text = "▲ -  Joy [1]"
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.Location = New System.Drawing.Point(580, 185)
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.Size = New System.Drawing.Size(96, 20)
        Me.MaskedTextBox10.TabIndex = 10
        Me.MaskedTextBox10.Text = "■ -  Joy [4]"
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.Location = New System.Drawing.Point(648, 255)
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.Size = New System.Drawing.Size(96, 20)
        Me.MaskedTextBox11.TabIndex = 11
        Me.MaskedTextBox11.Text = "X -  Joy [3]"
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.Location = New System.Drawing.Point(717, 185)
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.Size = New System.Drawing.Size(96, 20)
        Me.MaskedTextBox12.TabIndex = 12
        Me.MaskedTextBox12.Text = "O -  Joy [2]"
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.Location = New System.Drawing.Point(321, 152)
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.Size = New System.Drawing.Size(83, 20)
        Me.MaskedTextBox13.TabIndex = 13
        Me.MaskedTextBox13.Text = "Start -  Joy [9]"
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.Location = New System.Drawing.Point(463, 152)
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.Size = New System.Drawing.Size(96, 20)
        Me.MaskedTextBox14.TabIndex = 14
        Me.MaskedTextBox14.Text = "Select -  Joy [10]"
        '
        'MaskedTextBox15
        '
        Me.MaskedTextBox15.Location = New System.Drawing.Point(321, 309)
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.Size = New System.Drawing.Size(94, 20)
        Me.MaskedTextBox15.TabIndex = 18
        Me.MaskedTextBox15.Text = "AX- -  Joy [X-Axis]"
        '
        'MaskedTextBox16
        '
        Me.MaskedTextBox16.Location = New System.Drawing.Point(256, 350)
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        Me.MaskedTextBox16.Size = New System.Drawing.Size(94, 20)
        Me.MaskedTextBox16.TabIndex = 17
        Me.MaskedTextBox16.Text = "AY- -  Joy [Y-Axis]"
        '
        'MaskedTextBox17
        '
        Me.MaskedTextBox17.Location = New System.Drawing.Point(198, 309)
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.Size = New System.Drawing.Size(93, 20)
        Me.MaskedTextBox17.TabIndex = 16
        Me.MaskedTextBox17.Text = "AX+ -  Joy [X-Axis]"
        '
        'MaskedTextBox18
        '
        Me.MaskedTextBox18.Location = New System.Drawing.Point(256, 266)
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        Me.MaskedTextBox18.Size = New System.Drawing.Size(94, 20)
        Me.MaskedTextBox18.TabIndex = 15
        Me.MaskedTextBox18.Text = "AY+ -  Joy [Y+Axis]"
        '
        'MaskedTextBox19
        '
        Me.MaskedTextBox19.Location = New System.Drawing.Point(517, 350)
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        Me.MaskedTextBox19.Size = New System.Drawing.Size(114, 20)
        Me.MaskedTextBox19.TabIndex = 22
        Me.MaskedTextBox19.Text = "D Down - -  KB [None]"
        '
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.Location = New System.Drawing.Point(589, 309)
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        Me.MaskedTextBox20.Size = New System.Drawing.Size(107, 20)
        Me.MaskedTextBox20.TabIndex = 21
        Me.MaskedTextBox20.Text = "D Right- -  KB [None]"
        '
        'MaskedTextBox21
        '
        Me.MaskedTextBox21.Location = New System.Drawing.Point(466, 309)
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        Me.MaskedTextBox21.Size = New System.Drawing.Size(93, 20)
        Me.MaskedTextBox21.TabIndex = 20
        Me.MaskedTextBox21.Text = "A2X+ -  KB [None]"
        '
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.Location = New System.Drawing.Point(526, 266)
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        Me.MaskedTextBox22.Size = New System.Drawing.Size(94, 20)
        Me.MaskedTextBox22.TabIndex = 19
        Me.MaskedTextBox22.Text = "A2Y+ -  KB [None]"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(863, 536)
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"USB Vibration Joystick"})
        Me.ComboBox1.Location = New System.Drawing.Point(249, 542)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(167, 21)
        Me.ComboBox1.TabIndex = 24
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(884, 595)
        Me.TabControl1.TabIndex = 29
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.MaskedTextBox16)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox15)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox19)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox12)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox17)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox21)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox18)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox20)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox22)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox24)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox23)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox14)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox11)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox13)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox6)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox7)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox10)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox5)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox9)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox8)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox2)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox3)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox1)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox4)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(876, 569)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Player 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(151, 545)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Select Controller :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(422, 545)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Vibration Feedback :"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Yes"})
        Me.ComboBox2.Location = New System.Drawing.Point(533, 542)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(167, 21)
        Me.ComboBox2.TabIndex = 30
        '
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.Location = New System.Drawing.Point(526, 439)
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        Me.MaskedTextBox24.Size = New System.Drawing.Size(94, 20)
        Me.MaskedTextBox24.TabIndex = 31
        Me.MaskedTextBox24.Text = "R3 -  Joy [12]"
        '
        'MaskedTextBox23
        '
        Me.MaskedTextBox23.Location = New System.Drawing.Point(256, 439)
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        Me.MaskedTextBox23.Size = New System.Drawing.Size(94, 20)
        Me.MaskedTextBox23.TabIndex = 30
        Me.MaskedTextBox23.Text = "L3 -  Joy [11]"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(887, 569)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Player 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(907, 621)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.Text = "ESX - Controller Configuration"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox11 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox12 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox13 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox14 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox15 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox16 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox17 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox18 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox19 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox20 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox21 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox22 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents MaskedTextBox24 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox23 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
