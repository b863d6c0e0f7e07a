<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.InfluenceTheme1 = New Armor_Creator.InfluenceTheme()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.InfluenceCheckBox4 = New Armor_Creator.InfluenceCheckBox()
        Me.InfluenceCheckBox3 = New Armor_Creator.InfluenceCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InfluenceCheckBox2 = New Armor_Creator.InfluenceCheckBox()
        Me.InfluenceButton1 = New Armor_Creator.InfluenceButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.InfluenceTextBox1 = New Armor_Creator.InfluenceTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InfluenceCheckBox1 = New Armor_Creator.InfluenceCheckBox()
        Me.InfluenceTextBox2 = New Armor_Creator.InfluenceTextBox()
        Me.InfluenceTheme1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'InfluenceTheme1
        '
        Me.InfluenceTheme1.CloseButtonExitsApp = False
        Me.InfluenceTheme1.Controls.Add(Me.Panel1)
        Me.InfluenceTheme1.Controls.Add(Me.InfluenceTextBox2)
        Me.InfluenceTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfluenceTheme1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.InfluenceTheme1.Location = New System.Drawing.Point(0, 0)
        Me.InfluenceTheme1.MinimizeButton = False
        Me.InfluenceTheme1.Name = "InfluenceTheme1"
        Me.InfluenceTheme1.Size = New System.Drawing.Size(364, 249)
        Me.InfluenceTheme1.TabIndex = 0
        Me.InfluenceTheme1.Text = "Settings"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.InfluenceCheckBox4)
        Me.Panel1.Controls.Add(Me.InfluenceCheckBox3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.InfluenceCheckBox2)
        Me.Panel1.Controls.Add(Me.InfluenceButton1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.InfluenceTextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.InfluenceCheckBox1)
        Me.Panel1.Location = New System.Drawing.Point(-22, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1033, 629)
        Me.Panel1.TabIndex = 2
        '
        'InfluenceCheckBox4
        '
        Me.InfluenceCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceCheckBox4.Checked = False
        Me.InfluenceCheckBox4.ForeColor = System.Drawing.Color.White
        Me.InfluenceCheckBox4.Location = New System.Drawing.Point(34, 191)
        Me.InfluenceCheckBox4.Name = "InfluenceCheckBox4"
        Me.InfluenceCheckBox4.Size = New System.Drawing.Size(128, 16)
        Me.InfluenceCheckBox4.TabIndex = 15
        Me.InfluenceCheckBox4.Text = "Manually Update"
        '
        'InfluenceCheckBox3
        '
        Me.InfluenceCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceCheckBox3.Checked = False
        Me.InfluenceCheckBox3.ForeColor = System.Drawing.Color.White
        Me.InfluenceCheckBox3.Location = New System.Drawing.Point(34, 169)
        Me.InfluenceCheckBox3.Name = "InfluenceCheckBox3"
        Me.InfluenceCheckBox3.Size = New System.Drawing.Size(244, 16)
        Me.InfluenceCheckBox3.TabIndex = 14
        Me.InfluenceCheckBox3.Text = "Automatically Update when available"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(34, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(347, 30)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Update when new version available :"
        '
        'InfluenceCheckBox2
        '
        Me.InfluenceCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceCheckBox2.Checked = False
        Me.InfluenceCheckBox2.ForeColor = System.Drawing.Color.White
        Me.InfluenceCheckBox2.Location = New System.Drawing.Point(34, 147)
        Me.InfluenceCheckBox2.Name = "InfluenceCheckBox2"
        Me.InfluenceCheckBox2.Size = New System.Drawing.Size(160, 16)
        Me.InfluenceCheckBox2.TabIndex = 9
        Me.InfluenceCheckBox2.Text = "Ask me before updating"
        '
        'InfluenceButton1
        '
        Me.InfluenceButton1.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceButton1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfluenceButton1.Location = New System.Drawing.Point(300, 181)
        Me.InfluenceButton1.Name = "InfluenceButton1"
        Me.InfluenceButton1.Size = New System.Drawing.Size(74, 30)
        Me.InfluenceButton1.TabIndex = 6
        Me.InfluenceButton1.Text = "Apply"
        Me.InfluenceButton1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(281, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "kb"
        '
        'InfluenceTextBox1
        '
        Me.InfluenceTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceTextBox1.ForeColor = System.Drawing.Color.White
        Me.InfluenceTextBox1.Location = New System.Drawing.Point(172, 58)
        Me.InfluenceTextBox1.MaxLength = 32767
        Me.InfluenceTextBox1.Name = "InfluenceTextBox1"
        Me.InfluenceTextBox1.Size = New System.Drawing.Size(106, 25)
        Me.InfluenceTextBox1.TabIndex = 4
        Me.InfluenceTextBox1.Text = "20"
        Me.InfluenceTextBox1.TextAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.InfluenceTextBox1.UseSystemPasswordChar = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(34, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 30)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Delete cache when file size reaches :"
        '
        'InfluenceCheckBox1
        '
        Me.InfluenceCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceCheckBox1.Checked = False
        Me.InfluenceCheckBox1.ForeColor = System.Drawing.Color.White
        Me.InfluenceCheckBox1.Location = New System.Drawing.Point(34, 62)
        Me.InfluenceCheckBox1.Name = "InfluenceCheckBox1"
        Me.InfluenceCheckBox1.Size = New System.Drawing.Size(128, 16)
        Me.InfluenceCheckBox1.TabIndex = 2
        Me.InfluenceCheckBox1.Text = "Auto-Delete Cache"
        '
        'InfluenceTextBox2
        '
        Me.InfluenceTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceTextBox2.ForeColor = System.Drawing.Color.White
        Me.InfluenceTextBox2.Location = New System.Drawing.Point(87, 0)
        Me.InfluenceTextBox2.MaxLength = 32767
        Me.InfluenceTextBox2.Name = "InfluenceTextBox2"
        Me.InfluenceTextBox2.Size = New System.Drawing.Size(135, 25)
        Me.InfluenceTextBox2.TabIndex = 8
        Me.InfluenceTextBox2.TextAlignment = System.Windows.Forms.HorizontalAlignment.Left
        Me.InfluenceTextBox2.UseSystemPasswordChar = False
        Me.InfluenceTextBox2.Visible = False
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 249)
        Me.Controls.Add(Me.InfluenceTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.TopMost = True
        Me.InfluenceTheme1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents InfluenceTheme1 As InfluenceTheme
    Friend WithEvents Panel1 As Panel
    Friend WithEvents InfluenceButton1 As InfluenceButton
    Friend WithEvents Label2 As Label
    Friend WithEvents InfluenceTextBox1 As InfluenceTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents InfluenceCheckBox1 As InfluenceCheckBox
    Friend WithEvents InfluenceTextBox2 As InfluenceTextBox
    Friend WithEvents InfluenceCheckBox4 As InfluenceCheckBox
    Friend WithEvents InfluenceCheckBox3 As InfluenceCheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents InfluenceCheckBox2 As InfluenceCheckBox
End Class
