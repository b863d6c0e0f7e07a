<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.InfluenceTheme1 = New Armor_Creator.InfluenceTheme()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox1 = New Armor_Creator.InfluenceTextBox()
        Me.InfluenceButton2 = New Armor_Creator.InfluenceButton()
        Me.InfluenceTheme1.SuspendLayout()
        Me.SuspendLayout()
        '
        'InfluenceTheme1
        '
        Me.InfluenceTheme1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.InfluenceTheme1.CloseButtonExitsApp = False
        Me.InfluenceTheme1.Controls.Add(Me.Label1)
        Me.InfluenceTheme1.Controls.Add(Me.InfluenceTextBox1)
        Me.InfluenceTheme1.Controls.Add(Me.InfluenceButton2)
        Me.InfluenceTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfluenceTheme1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.InfluenceTheme1.ForeColor = System.Drawing.Color.White
        Me.InfluenceTheme1.Location = New System.Drawing.Point(0, 0)
        Me.InfluenceTheme1.MinimizeButton = False
        Me.InfluenceTheme1.Name = "InfluenceTheme1"
        Me.InfluenceTheme1.Size = New System.Drawing.Size(798, 99)
        Me.InfluenceTheme1.TabIndex = 0
        Me.InfluenceTheme1.Text = "Update Link - Credits : Rowan"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(12, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(628, 27)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'InfluenceTextBox1
        '
        Me.InfluenceTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceTextBox1.ForeColor = System.Drawing.Color.White
        Me.InfluenceTextBox1.Location = New System.Drawing.Point(12, 35)
        Me.InfluenceTextBox1.MaxLength = 32767
        Me.InfluenceTextBox1.Name = "InfluenceTextBox1"
        Me.InfluenceTextBox1.Size = New System.Drawing.Size(631, 25)
        Me.InfluenceTextBox1.TabIndex = 3
        Me.InfluenceTextBox1.TextAlignment = System.Windows.Forms.HorizontalAlignment.Left
        Me.InfluenceTextBox1.UseSystemPasswordChar = False
        '
        'InfluenceButton2
        '
        Me.InfluenceButton2.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceButton2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.InfluenceButton2.Location = New System.Drawing.Point(649, 33)
        Me.InfluenceButton2.Name = "InfluenceButton2"
        Me.InfluenceButton2.Size = New System.Drawing.Size(137, 27)
        Me.InfluenceButton2.TabIndex = 2
        Me.InfluenceButton2.Text = "VISIT"
        Me.InfluenceButton2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 99)
        Me.Controls.Add(Me.InfluenceTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form6"
        Me.Text = "Update Link - Credits : Rowan"
        Me.InfluenceTheme1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InfluenceTheme1 As Armor_Creator.InfluenceTheme
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InfluenceTextBox1 As Armor_Creator.InfluenceTextBox
    Friend WithEvents InfluenceButton2 As Armor_Creator.InfluenceButton
End Class
