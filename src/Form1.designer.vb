Imports System.IO.File
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    Friend WithEvents exitapp As System.Windows.Forms.Button
    Friend WithEvents aboutlbl As System.Windows.Forms.Label
    Friend WithEvents pfselect As System.Windows.Forms.Button
    Friend WithEvents startgame As System.Windows.Forms.Button
    Friend WithEvents mapeditor As System.Windows.Forms.Button
    Friend WithEvents lvlselect As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents checkbox1 As System.Windows.Forms.CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.exitapp = New System.Windows.Forms.Button
        Me.aboutlbl = New System.Windows.Forms.Label
        Me.pfselect = New System.Windows.Forms.Button
        Me.startgame = New System.Windows.Forms.Button
        Me.mapeditor = New System.Windows.Forms.Button
        Me.lvlselect = New System.Windows.Forms.Button
        Me.checkbox1 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'exitapp
        '
        Me.exitapp.BackColor = System.Drawing.Color.Black
        Me.exitapp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitapp.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.exitapp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.exitapp.Location = New System.Drawing.Point(324, 102)
        Me.exitapp.Name = "exitapp"
        Me.exitapp.Size = New System.Drawing.Size(56, 20)
        Me.exitapp.TabIndex = 0
        Me.exitapp.Text = "Exit"
        '
        'aboutlbl
        '
        Me.aboutlbl.BackColor = System.Drawing.Color.Transparent
        Me.aboutlbl.ForeColor = System.Drawing.Color.Black
        Me.aboutlbl.Location = New System.Drawing.Point(6, 116)
        Me.aboutlbl.Name = "aboutlbl"
        Me.aboutlbl.Size = New System.Drawing.Size(26, 14)
        Me.aboutlbl.TabIndex = 14
        Me.aboutlbl.Text = "\\\\"
        '
        'pfselect
        '
        Me.pfselect.BackColor = System.Drawing.Color.Transparent
        Me.pfselect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pfselect.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pfselect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.pfselect.Location = New System.Drawing.Point(196, 14)
        Me.pfselect.Name = "pfselect"
        Me.pfselect.Size = New System.Drawing.Size(184, 26)
        Me.pfselect.TabIndex = 15
        Me.pfselect.Text = "Profile Select"
        '
        'startgame
        '
        Me.startgame.BackColor = System.Drawing.Color.Transparent
        Me.startgame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.startgame.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.startgame.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.startgame.Location = New System.Drawing.Point(196, 44)
        Me.startgame.Name = "startgame"
        Me.startgame.Size = New System.Drawing.Size(184, 26)
        Me.startgame.TabIndex = 18
        Me.startgame.Text = ". : Start With Default Profile : ."
        '
        'mapeditor
        '
        Me.mapeditor.BackColor = System.Drawing.Color.Transparent
        Me.mapeditor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mapeditor.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mapeditor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.mapeditor.Location = New System.Drawing.Point(196, 74)
        Me.mapeditor.Name = "mapeditor"
        Me.mapeditor.Size = New System.Drawing.Size(184, 26)
        Me.mapeditor.TabIndex = 19
        Me.mapeditor.Text = ". : Start Doom3 Map Editor : ."
        '
        'lvlselect
        '
        Me.lvlselect.BackColor = System.Drawing.Color.Transparent
        Me.lvlselect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lvlselect.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlselect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.lvlselect.Location = New System.Drawing.Point(6, 14)
        Me.lvlselect.Name = "lvlselect"
        Me.lvlselect.Size = New System.Drawing.Size(184, 26)
        Me.lvlselect.TabIndex = 16
        Me.lvlselect.Text = "Level Select"
        '
        'checkbox1
        '
        Me.checkbox1.BackColor = System.Drawing.Color.Transparent
        Me.checkbox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkbox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.checkbox1.Location = New System.Drawing.Point(200, 104)
        Me.checkbox1.Name = "checkbox1"
        Me.checkbox1.Size = New System.Drawing.Size(108, 16)
        Me.checkbox1.TabIndex = 30
        Me.checkbox1.Text = "Play In Window?"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(400, 136)
        Me.Controls.Add(Me.checkbox1)
        Me.Controls.Add(Me.mapeditor)
        Me.Controls.Add(Me.lvlselect)
        Me.Controls.Add(Me.startgame)
        Me.Controls.Add(Me.pfselect)
        Me.Controls.Add(Me.aboutlbl)
        Me.Controls.Add(Me.exitapp)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Doom3 Launcher Lite"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ResumeLayout(False)

    End Sub

End Class
