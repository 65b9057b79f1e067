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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.time = New System.Windows.Forms.TextBox()
        Me.normalbonus = New System.Windows.Forms.TextBox()
        Me.capturebonus = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Rank5 = New System.Windows.Forms.TextBox()
        Me.Rank4 = New System.Windows.Forms.TextBox()
        Me.Rank3 = New System.Windows.Forms.TextBox()
        Me.Rank2 = New System.Windows.Forms.TextBox()
        Me.Rank1 = New System.Windows.Forms.TextBox()
        Me.Rank55 = New System.Windows.Forms.TextBox()
        Me.Rank44 = New System.Windows.Forms.TextBox()
        Me.Rank33 = New System.Windows.Forms.TextBox()
        Me.Rank22 = New System.Windows.Forms.TextBox()
        Me.Rank11 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(525, 330)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BackgroundImage = CType(resources.GetObject("TabPage4.BackgroundImage"), System.Drawing.Image)
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(517, 304)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "C&C Generals"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(469, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 17)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "2.0.1.2"
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.time)
        Me.TabPage1.Controls.Add(Me.normalbonus)
        Me.TabPage1.Controls.Add(Me.capturebonus)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(517, 304)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Oil Settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(92, 209)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(257, 58)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Change"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'time
        '
        Me.time.Location = New System.Drawing.Point(249, 164)
        Me.time.Name = "time"
        Me.time.Size = New System.Drawing.Size(100, 20)
        Me.time.TabIndex = 6
        Me.time.Text = "12"
        '
        'normalbonus
        '
        Me.normalbonus.Location = New System.Drawing.Point(249, 129)
        Me.normalbonus.Name = "normalbonus"
        Me.normalbonus.Size = New System.Drawing.Size(100, 20)
        Me.normalbonus.TabIndex = 5
        Me.normalbonus.Text = "200"
        '
        'capturebonus
        '
        Me.capturebonus.Location = New System.Drawing.Point(249, 90)
        Me.capturebonus.Name = "capturebonus"
        Me.capturebonus.Size = New System.Drawing.Size(100, 20)
        Me.capturebonus.TabIndex = 4
        Me.capturebonus.Text = "1000"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(54, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Time between bonus (sec.)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(117, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Normal bonus"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(113, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Capture bonus"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(52, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "U can change the oil settings here."
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Rank5)
        Me.TabPage2.Controls.Add(Me.Rank4)
        Me.TabPage2.Controls.Add(Me.Rank3)
        Me.TabPage2.Controls.Add(Me.Rank2)
        Me.TabPage2.Controls.Add(Me.Rank1)
        Me.TabPage2.Controls.Add(Me.Rank55)
        Me.TabPage2.Controls.Add(Me.Rank44)
        Me.TabPage2.Controls.Add(Me.Rank33)
        Me.TabPage2.Controls.Add(Me.Rank22)
        Me.TabPage2.Controls.Add(Me.Rank11)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(517, 304)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Rank Settings"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(96, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(317, 24)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "U can change the rank settings here."
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(138, 236)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(253, 50)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "Change"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Location = New System.Drawing.Point(304, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Rank points:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Location = New System.Drawing.Point(142, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Skillpoints needed:"
        '
        'Rank5
        '
        Me.Rank5.Location = New System.Drawing.Point(291, 200)
        Me.Rank5.Name = "Rank5"
        Me.Rank5.Size = New System.Drawing.Size(100, 20)
        Me.Rank5.TabIndex = 14
        Me.Rank5.Text = "3"
        '
        'Rank4
        '
        Me.Rank4.Location = New System.Drawing.Point(291, 174)
        Me.Rank4.Name = "Rank4"
        Me.Rank4.Size = New System.Drawing.Size(100, 20)
        Me.Rank4.TabIndex = 13
        Me.Rank4.Text = "1"
        '
        'Rank3
        '
        Me.Rank3.Location = New System.Drawing.Point(291, 148)
        Me.Rank3.Name = "Rank3"
        Me.Rank3.Size = New System.Drawing.Size(100, 20)
        Me.Rank3.TabIndex = 12
        Me.Rank3.Text = "1"
        '
        'Rank2
        '
        Me.Rank2.Location = New System.Drawing.Point(291, 122)
        Me.Rank2.Name = "Rank2"
        Me.Rank2.Size = New System.Drawing.Size(100, 20)
        Me.Rank2.TabIndex = 11
        Me.Rank2.Text = "1"
        '
        'Rank1
        '
        Me.Rank1.Location = New System.Drawing.Point(291, 96)
        Me.Rank1.Name = "Rank1"
        Me.Rank1.Size = New System.Drawing.Size(100, 20)
        Me.Rank1.TabIndex = 10
        Me.Rank1.Text = "1"
        '
        'Rank55
        '
        Me.Rank55.Location = New System.Drawing.Point(138, 200)
        Me.Rank55.Name = "Rank55"
        Me.Rank55.Size = New System.Drawing.Size(100, 20)
        Me.Rank55.TabIndex = 9
        Me.Rank55.Text = "5000"
        '
        'Rank44
        '
        Me.Rank44.Location = New System.Drawing.Point(138, 174)
        Me.Rank44.Name = "Rank44"
        Me.Rank44.Size = New System.Drawing.Size(100, 20)
        Me.Rank44.TabIndex = 8
        Me.Rank44.Text = "2500"
        '
        'Rank33
        '
        Me.Rank33.Location = New System.Drawing.Point(138, 148)
        Me.Rank33.Name = "Rank33"
        Me.Rank33.Size = New System.Drawing.Size(100, 20)
        Me.Rank33.TabIndex = 7
        Me.Rank33.Text = "1500"
        '
        'Rank22
        '
        Me.Rank22.Location = New System.Drawing.Point(138, 122)
        Me.Rank22.Name = "Rank22"
        Me.Rank22.Size = New System.Drawing.Size(100, 20)
        Me.Rank22.TabIndex = 6
        Me.Rank22.Text = "800"
        '
        'Rank11
        '
        Me.Rank11.Location = New System.Drawing.Point(138, 96)
        Me.Rank11.Name = "Rank11"
        Me.Rank11.Size = New System.Drawing.Size(100, 20)
        Me.Rank11.TabIndex = 5
        Me.Rank11.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Location = New System.Drawing.Point(55, 203)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Rank 5"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Location = New System.Drawing.Point(55, 177)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Rank 4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Location = New System.Drawing.Point(55, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Rank 3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(55, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Rank 2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(55, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Rank 1"
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(517, 304)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Update!"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(71, 169)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(238, 78)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Update!"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(141, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 26)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Update!"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(35, 61)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(402, 72)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(521, 328)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Map.ini Creator by Draretra"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents time As System.Windows.Forms.TextBox
    Friend WithEvents normalbonus As System.Windows.Forms.TextBox
    Friend WithEvents capturebonus As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Rank5 As System.Windows.Forms.TextBox
    Friend WithEvents Rank4 As System.Windows.Forms.TextBox
    Friend WithEvents Rank3 As System.Windows.Forms.TextBox
    Friend WithEvents Rank2 As System.Windows.Forms.TextBox
    Friend WithEvents Rank1 As System.Windows.Forms.TextBox
    Friend WithEvents Rank55 As System.Windows.Forms.TextBox
    Friend WithEvents Rank44 As System.Windows.Forms.TextBox
    Friend WithEvents Rank33 As System.Windows.Forms.TextBox
    Friend WithEvents Rank22 As System.Windows.Forms.TextBox
    Friend WithEvents Rank11 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label

End Class
