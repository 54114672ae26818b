<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class levelselect
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents profile1 As System.Windows.Forms.RadioButton
    Friend WithEvents profile2 As System.Windows.Forms.RadioButton
    Friend WithEvents profile3 As System.Windows.Forms.RadioButton
    Friend WithEvents profile4 As System.Windows.Forms.RadioButton
    Friend WithEvents lsclose As System.Windows.Forms.Button
    Friend WithEvents checkwindow As System.Windows.Forms.CheckBox
    Friend WithEvents profile5 As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(levelselect))
        Me.checkwindow = New System.Windows.Forms.CheckBox
        Me.lsclose = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.profile5 = New System.Windows.Forms.RadioButton
        Me.profile4 = New System.Windows.Forms.RadioButton
        Me.profile3 = New System.Windows.Forms.RadioButton
        Me.profile2 = New System.Windows.Forms.RadioButton
        Me.profile1 = New System.Windows.Forms.RadioButton
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'checkwindow
        '
        Me.checkwindow.BackColor = System.Drawing.Color.Transparent
        Me.checkwindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkwindow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.checkwindow.Location = New System.Drawing.Point(172, 312)
        Me.checkwindow.Name = "checkwindow"
        Me.checkwindow.Size = New System.Drawing.Size(108, 16)
        Me.checkwindow.TabIndex = 29
        Me.checkwindow.Text = "Play In Window?"
        '
        'lsclose
        '
        Me.lsclose.BackColor = System.Drawing.Color.Transparent
        Me.lsclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lsclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsclose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lsclose.Location = New System.Drawing.Point(168, 332)
        Me.lsclose.Name = "lsclose"
        Me.lsclose.Size = New System.Drawing.Size(112, 20)
        Me.lsclose.TabIndex = 28
        Me.lsclose.Text = "Return"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.profile5)
        Me.GroupBox2.Controls.Add(Me.profile4)
        Me.GroupBox2.Controls.Add(Me.profile3)
        Me.GroupBox2.Controls.Add(Me.profile2)
        Me.GroupBox2.Controls.Add(Me.profile1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(164, 188)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 120)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Profile To Play With"
        '
        'profile5
        '
        Me.profile5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profile5.Location = New System.Drawing.Point(8, 96)
        Me.profile5.Name = "profile5"
        Me.profile5.Size = New System.Drawing.Size(108, 20)
        Me.profile5.TabIndex = 4
        Me.profile5.Text = "Use Default User"
        '
        'profile4
        '
        Me.profile4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profile4.Location = New System.Drawing.Point(28, 76)
        Me.profile4.Name = "profile4"
        Me.profile4.Size = New System.Drawing.Size(64, 20)
        Me.profile4.TabIndex = 3
        Me.profile4.Text = "Profile 4"
        '
        'profile3
        '
        Me.profile3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profile3.Location = New System.Drawing.Point(28, 56)
        Me.profile3.Name = "profile3"
        Me.profile3.Size = New System.Drawing.Size(64, 20)
        Me.profile3.TabIndex = 2
        Me.profile3.Text = "Profile 3"
        '
        'profile2
        '
        Me.profile2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profile2.Location = New System.Drawing.Point(28, 36)
        Me.profile2.Name = "profile2"
        Me.profile2.Size = New System.Drawing.Size(64, 20)
        Me.profile2.TabIndex = 1
        Me.profile2.Text = "Profile 2"
        '
        'profile1
        '
        Me.profile1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profile1.Location = New System.Drawing.Point(28, 16)
        Me.profile1.Name = "profile1"
        Me.profile1.Size = New System.Drawing.Size(64, 20)
        Me.profile1.TabIndex = 0
        Me.profile1.Text = "Profile 1"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Gray
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.Location = New System.Drawing.Point(152, 164)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(144, 20)
        Me.Button27.TabIndex = 26
        Me.Button27.Tag = "site3"
        Me.Button27.Text = "Site 3"
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Gray
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.Black
        Me.Button26.Location = New System.Drawing.Point(152, 144)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(144, 20)
        Me.Button26.TabIndex = 25
        Me.Button26.Tag = "recycling2"
        Me.Button26.Text = "Recycling Sector 2"
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Gray
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.Black
        Me.Button25.Location = New System.Drawing.Point(152, 124)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(144, 20)
        Me.Button25.TabIndex = 24
        Me.Button25.Tag = "recycling1"
        Me.Button25.Text = "Monorail Skybridge"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Gray
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Black
        Me.Button24.Location = New System.Drawing.Point(152, 104)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(144, 20)
        Me.Button24.TabIndex = 23
        Me.Button24.Tag = "monorail"
        Me.Button24.Text = "Monorail"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Gray
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Black
        Me.Button23.Location = New System.Drawing.Point(152, 84)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(144, 20)
        Me.Button23.TabIndex = 22
        Me.Button23.Tag = "mc_underground"
        Me.Button23.Text = "Mars City Underground"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Gray
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.Black
        Me.Button22.Location = New System.Drawing.Point(152, 64)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(144, 20)
        Me.Button22.TabIndex = 21
        Me.Button22.Tag = "mars_city2"
        Me.Button22.Text = "Mars City 2"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Gray
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.Location = New System.Drawing.Point(152, 44)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(144, 20)
        Me.Button21.TabIndex = 20
        Me.Button21.Tag = "mars_city1"
        Me.Button21.Text = "Mars City 1"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Gray
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.Location = New System.Drawing.Point(152, 24)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(144, 20)
        Me.Button20.TabIndex = 19
        Me.Button20.Tag = "hellhole"
        Me.Button20.Text = "Primary Excavation"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Gray
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Location = New System.Drawing.Point(152, 4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(144, 20)
        Me.Button19.TabIndex = 18
        Me.Button19.Tag = "hell1"
        Me.Button19.Text = "Hell"
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Gray
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.Location = New System.Drawing.Point(4, 344)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(144, 20)
        Me.Button18.TabIndex = 17
        Me.Button18.Tag = "enpro"
        Me.Button18.Text = "EnPro Plant"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Gray
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Location = New System.Drawing.Point(4, 324)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(144, 20)
        Me.Button17.TabIndex = 16
        Me.Button17.Tag = "delta5"
        Me.Button17.Text = "Delta Complex"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Gray
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Location = New System.Drawing.Point(4, 304)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(144, 20)
        Me.Button16.TabIndex = 15
        Me.Button16.Tag = "delta4"
        Me.Button16.Text = "Delta Labs Level 4"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Gray
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(4, 284)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(144, 20)
        Me.Button15.TabIndex = 14
        Me.Button15.Tag = "delta3"
        Me.Button15.Text = "Delta Labs Level 3"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Gray
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(4, 264)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(144, 20)
        Me.Button14.TabIndex = 13
        Me.Button14.Tag = "delta2b"
        Me.Button14.Text = "Delta Labs Level 2B"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Gray
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(4, 244)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(144, 20)
        Me.Button13.TabIndex = 12
        Me.Button13.Tag = "delta2a"
        Me.Button13.Text = "Delta Labs Level 2A"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Gray
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(4, 224)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(144, 20)
        Me.Button12.TabIndex = 11
        Me.Button12.Tag = "delta1"
        Me.Button12.Text = "Delta Labs Level 1"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Gray
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(4, 204)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(144, 20)
        Me.Button11.TabIndex = 10
        Me.Button11.Tag = "cpu"
        Me.Button11.Text = "Central Processing"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Gray
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(4, 184)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(144, 20)
        Me.Button10.TabIndex = 9
        Me.Button10.Tag = "cpuboss"
        Me.Button10.Text = "CPU Complex"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Gray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(4, 164)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(144, 20)
        Me.Button9.TabIndex = 8
        Me.Button9.Tag = "comm1"
        Me.Button9.Text = "Communications"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Gray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(4, 144)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(144, 20)
        Me.Button8.TabIndex = 7
        Me.Button8.Tag = "commoutside"
        Me.Button8.Text = "Communications Transfer"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Gray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(4, 124)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(144, 20)
        Me.Button7.TabIndex = 6
        Me.Button7.Tag = "caverns2"
        Me.Button7.Text = "Caverns Area 2"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Gray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(4, 104)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(144, 20)
        Me.Button6.TabIndex = 5
        Me.Button6.Tag = "caverns1"
        Me.Button6.Text = "Caverns Area 1"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(4, 84)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(144, 20)
        Me.Button5.TabIndex = 4
        Me.Button5.Tag = "alphalabs4"
        Me.Button5.Text = " Alpha Labs Sector 4"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(4, 64)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(144, 20)
        Me.Button4.TabIndex = 3
        Me.Button4.Tag = "alphalabs3"
        Me.Button4.Text = " Alpha Labs Sector 3"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(4, 44)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(144, 20)
        Me.Button3.TabIndex = 2
        Me.Button3.Tag = "alphalabs2"
        Me.Button3.Text = " Alpha Labs Sector 2"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(4, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(144, 20)
        Me.Button2.TabIndex = 1
        Me.Button2.Tag = "alphalabs1"
        Me.Button2.Text = " Alpha Labs Sector 1"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(144, 20)
        Me.Button1.TabIndex = 0
        Me.Button1.Tag = "admin"
        Me.Button1.Text = " Administration"
        '
        'levelselect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(300, 375)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.checkwindow)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.lsclose)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "levelselect"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "levelselect"
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
