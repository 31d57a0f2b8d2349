<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 55)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Instrument"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Agilent 6890", "Packed column inlet (3.0 x 92 mm liners)", "Programmed inlet (3.0 x 73 mm liners)", "Large volume inlet (3.0 x 71 mm liners)", "Split/splitless inlet (5.0 x 81 mm liners)", "PerkinElmer split/splitless", "Split inlet (5.0 x 100 mm liners)", "PTV inlet (2.0 x 88 mm liners)", "PerkinElmer PSS", "Packed column inlet (6.0 x 112 mm liners)", "Shimadzu GC-2010", "Shimadzu GC-17A", "Shimadzu wide-bore inlet", "Thermo TRACE", "Agilent 5890", "Agilent 7890", "Agilent 6850", "Bruker/Varian 1177", "Varian 1079", "Varian SPI", "Agilent 7820", "Agilent 8890"})
        Me.ComboBox1.Location = New System.Drawing.Point(10, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(310, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 73)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 100)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.Text = "Injection mode"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(150, 20)
        Me.RadioButton1.TabIndex = 3
        Me.RadioButton1.Text = "Split"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(150, 20)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.Text = "Splitless"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(10, 70)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(150, 20)
        Me.RadioButton3.TabIndex = 5
        Me.RadioButton3.Text = "Split or splitless"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(170, 20)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(150, 20)
        Me.RadioButton4.TabIndex = 6
        Me.RadioButton4.Text = "Direct"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(170, 45)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(150, 20)
        Me.RadioButton5.TabIndex = 7
        Me.RadioButton5.Text = "Other"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(170, 70)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(150, 20)
        Me.RadioButton6.TabIndex = 8
        Me.RadioButton6.Text = "Any"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox8)
        Me.GroupBox3.Controls.Add(Me.CheckBox9)
        Me.GroupBox3.Controls.Add(Me.CheckBox10)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 179)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 155)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.Text = "Applications"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.Text = "General purpose"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.Text = "Active compounds"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(10, 70)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox3.TabIndex = 12
        Me.CheckBox3.Text = "Dirty samples"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(10, 95)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox4.TabIndex = 13
        Me.CheckBox4.Text = "High concentration"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(10, 120)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox5.TabIndex = 14
        Me.CheckBox5.Text = "Trace analysis"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(170, 20)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox6.TabIndex = 15
        Me.CheckBox6.Text = "Fast GC"
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(170, 45)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox7.TabIndex = 16
        Me.CheckBox7.Text = "Volatile compounds"
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(170, 70)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox8.TabIndex = 17
        Me.CheckBox8.Text = "Wide boiling range"
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(170, 95)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox9.TabIndex = 18
        Me.CheckBox9.Text = "Clean samples"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(170, 120)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox10.TabIndex = 19
        Me.CheckBox10.Text = "T1 deactivation"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ListBox4)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 340)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 170)
        Me.GroupBox4.TabIndex = 20
        Me.GroupBox4.Text = "Fitting liners"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(10, 20)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(310, 134)
        Me.ListBox4.TabIndex = 21
        '
        'PictureBox1
        '
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Location = New System.Drawing.Point(360, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(390, 150)
        Me.PictureBox1.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(360, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(390, 20)
        Me.Label10.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(360, 194)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(390, 20)
        Me.Label11.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(360, 216)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(390, 20)
        Me.Label12.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(360, 238)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(390, 20)
        Me.Label13.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(360, 260)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(390, 20)
        Me.Label14.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(360, 282)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(390, 20)
        Me.Label15.TabIndex = 28
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(360, 304)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(390, 20)
        Me.Label16.TabIndex = 29
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(360, 326)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(390, 20)
        Me.Label17.TabIndex = 30
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(360, 356)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(220, 30)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "Vapour Volume Calculator"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.WindowsApplication1.My.Resources.Resources.Help
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Location = New System.Drawing.Point(718, 478)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 32
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 522)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form1"
        Me.Text = "Liner Selection"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
