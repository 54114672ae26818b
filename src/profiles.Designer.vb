Partial Class profiles
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents pf1 As System.Windows.Forms.Button
    Friend WithEvents pf2 As System.Windows.Forms.Button
    Friend WithEvents pf3 As System.Windows.Forms.Button
    Friend WithEvents pf4 As System.Windows.Forms.Button
    Friend WithEvents pfrtn As System.Windows.Forms.Button
    Friend WithEvents checkbox1 As System.Windows.Forms.CheckBox
    Friend WithEvents aboutlbl As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(profiles))
        Me.pf4 = New System.Windows.Forms.Button()
        Me.pf3 = New System.Windows.Forms.Button()
        Me.pf2 = New System.Windows.Forms.Button()
        Me.pf1 = New System.Windows.Forms.Button()
        Me.pfrtn = New System.Windows.Forms.Button()
        Me.checkbox1 = New System.Windows.Forms.CheckBox()
        Me.aboutlbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'pf4
        '
        Me.pf4.BackColor = System.Drawing.Color.Transparent
        Me.pf4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pf4.ForeColor = System.Drawing.Color.FromArgb(CType(152, Byte), CType(145, Byte), CType(146, Byte))
        Me.pf4.Location = New System.Drawing.Point(290, 60)
        Me.pf4.Name = "pf4"
        Me.pf4.Size = New System.Drawing.Size(90, 38)
        Me.pf4.TabIndex = 3
        Me.pf4.Text = "Profile 4"
        '
        'pf3
        '
        Me.pf3.BackColor = System.Drawing.Color.Transparent
        Me.pf3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pf3.ForeColor = System.Drawing.Color.FromArgb(CType(152, Byte), CType(145, Byte), CType(146, Byte))
        Me.pf3.Location = New System.Drawing.Point(196, 60)
        Me.pf3.Name = "pf3"
        Me.pf3.Size = New System.Drawing.Size(90, 38)
        Me.pf3.TabIndex = 2
        Me.pf3.Text = "Profile 3"
        '
        'pf2
        '
        Me.pf2.BackColor = System.Drawing.Color.Transparent
        Me.pf2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pf2.ForeColor = System.Drawing.Color.FromArgb(CType(152, Byte), CType(145, Byte), CType(146, Byte))
        Me.pf2.Location = New System.Drawing.Point(290, 14)
        Me.pf2.Name = "pf2"
        Me.pf2.Size = New System.Drawing.Size(90, 42)
        Me.pf2.TabIndex = 1
        Me.pf2.Text = "Profile 2"
        '
        'pf1
        '
        Me.pf1.BackColor = System.Drawing.Color.Transparent
        Me.pf1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pf1.ForeColor = System.Drawing.Color.FromArgb(CType(152, Byte), CType(145, Byte), CType(146, Byte))
        Me.pf1.Location = New System.Drawing.Point(196, 14)
        Me.pf1.Name = "pf1"
        Me.pf1.Size = New System.Drawing.Size(90, 42)
        Me.pf1.TabIndex = 0
        Me.pf1.Text = "Profile 1"
        '
        'pfrtn
        '
        Me.pfrtn.BackColor = System.Drawing.Color.Transparent
        Me.pfrtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pfrtn.ForeColor = System.Drawing.Color.FromArgb(CType(152, Byte), CType(145, Byte), CType(146, Byte))
        Me.pfrtn.Location = New System.Drawing.Point(324, 102)
        Me.pfrtn.Name = "pfrtn"
        Me.pfrtn.Size = New System.Drawing.Size(56, 20)
        Me.pfrtn.TabIndex = 4
        Me.pfrtn.Text = "Return"
        '
        'checkbox1
        '
        Me.checkbox1.BackColor = System.Drawing.Color.Transparent
        Me.checkbox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkbox1.ForeColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.checkbox1.Location = New System.Drawing.Point(200, 104)
        Me.checkbox1.Name = "checkbox1"
        Me.checkbox1.Size = New System.Drawing.Size(108, 16)
        Me.checkbox1.TabIndex = 31
        Me.checkbox1.Text = "Play In Window?"
        '
        'aboutlbl
        '
        Me.aboutlbl.BackColor = System.Drawing.Color.Transparent
        Me.aboutlbl.ForeColor = System.Drawing.Color.Black
        Me.aboutlbl.Location = New System.Drawing.Point(6, 116)
        Me.aboutlbl.Name = "aboutlbl"
        Me.aboutlbl.Size = New System.Drawing.Size(26, 14)
        Me.aboutlbl.TabIndex = 32
        Me.aboutlbl.Text = "\\\\"
        '
        'profiles
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(400, 136)
        Me.Controls.Add(Me.aboutlbl)
        Me.Controls.Add(Me.checkbox1)
        Me.Controls.Add(Me.pfrtn)
        Me.Controls.Add(Me.pf2)
        Me.Controls.Add(Me.pf3)
        Me.Controls.Add(Me.pf4)
        Me.Controls.Add(Me.pf1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(152, Byte), CType(145, Byte), CType(146, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "profiles"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "profiles"
        Me.ResumeLayout(False)

    End Sub

End Class
