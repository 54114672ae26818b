<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class errorscreen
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
    Friend WithEvents warning As System.Windows.Forms.Label
    Friend WithEvents returnapp As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(errorscreen))
        Me.warning = New System.Windows.Forms.Label
        Me.returnapp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'warning
        '
        Me.warning.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.warning.ForeColor = System.Drawing.Color.Silver
        Me.warning.Image = CType(resources.GetObject("warning.Image"), System.Drawing.Image)
        Me.warning.Location = New System.Drawing.Point(4, 4)
        Me.warning.Name = "warning"
        Me.warning.Size = New System.Drawing.Size(206, 120)
        Me.warning.TabIndex = 0
        Me.warning.Text = "The doom3.exe could not be found. Make sure that this application is located in t" & _
            "he root of the installed folder, where the doom3.exe is located."
        Me.warning.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'returnapp
        '
        Me.returnapp.BackColor = System.Drawing.Color.Silver
        Me.returnapp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.returnapp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.returnapp.ForeColor = System.Drawing.Color.Black
        Me.returnapp.Location = New System.Drawing.Point(22, 90)
        Me.returnapp.Name = "returnapp"
        Me.returnapp.Size = New System.Drawing.Size(172, 26)
        Me.returnapp.TabIndex = 1
        Me.returnapp.Text = "OK"
        '
        'errorscreen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(214, 128)
        Me.Controls.Add(Me.returnapp)
        Me.Controls.Add(Me.warning)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "errorscreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Warning"
        Me.ResumeLayout(False)

    End Sub

End Class
