<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.sqloutput = New System.Windows.Forms.TextBox()
        Me.sqlcode = New System.Windows.Forms.Button()
        Me.sqlfile = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.InfluenceButton10 = New Armor_Creator.InfluenceButton()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sqloutput
        '
        Me.sqloutput.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.sqloutput.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sqloutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sqloutput.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.sqloutput.Location = New System.Drawing.Point(15, 89)
        Me.sqloutput.Multiline = True
        Me.sqloutput.Name = "sqloutput"
        Me.sqloutput.ReadOnly = True
        Me.sqloutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.sqloutput.Size = New System.Drawing.Size(664, 295)
        Me.sqloutput.TabIndex = 0
        Me.sqloutput.WordWrap = False
        '
        'sqlcode
        '
        Me.sqlcode.BackgroundImage = My.Resources.Resources.simple_textbox
        Me.sqlcode.ForeColor = System.Drawing.Color.White
        Me.sqlcode.Location = New System.Drawing.Point(206, 429)
        Me.sqlcode.Name = "sqlcode"
        Me.sqlcode.Size = New System.Drawing.Size(185, 36)
        Me.sqlcode.TabIndex = 1
        Me.sqlcode.UseVisualStyleBackColor = True
        '
        'sqlfile
        '
        Me.sqlfile.BackgroundImage = My.Resources.Resources.simple_textbox
        Me.sqlfile.ForeColor = System.Drawing.Color.White
        Me.sqlfile.Location = New System.Drawing.Point(206, 390)
        Me.sqlfile.Name = "sqlfile"
        Me.sqlfile.Size = New System.Drawing.Size(185, 34)
        Me.sqlfile.TabIndex = 2
        Me.sqlfile.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(-1, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "File Name :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(79, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 17)
        Me.Label3.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(-1, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Path :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(80, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 17)
        Me.Label5.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(-3, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "SQL Code :"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.simple_textbox
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(15, 390)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(185, 34)
        Me.Button1.TabIndex = 83
        Me.Button1.Text = "INSERT DIRECTLY TO DB"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.close
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(653, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(30, 15)
        Me.PictureBox9.TabIndex = 429
        Me.PictureBox9.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.minimize
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(624, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 15)
        Me.PictureBox1.TabIndex = 430
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.simple_textbox
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(15, 430)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(185, 34)
        Me.Button2.TabIndex = 431
        Me.Button2.Text = "REPLACE DIRECTLY TO DB"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.simple_textbox
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(397, 428)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(282, 36)
        Me.Button3.TabIndex = 432
        Me.Button3.Text = "GENERATE REPLACE ITEM ""CAN BE EXECUTED WITH ARMOR CREATOR SQL FUNCTION"""
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.simple_textbox
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(397, 390)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(282, 36)
        Me.Button4.TabIndex = 433
        Me.Button4.Text = "GENERATE INSERT ITEM ""CAN BE EXECUTED WITH ARMOR CREATOR SQL FUNCTION"""
        Me.Button4.UseVisualStyleBackColor = True
        '
        'InfluenceButton10
        '
        Me.InfluenceButton10.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceButton10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.InfluenceButton10.Location = New System.Drawing.Point(530, 30)
        Me.InfluenceButton10.Name = "InfluenceButton10"
        Me.InfluenceButton10.Size = New System.Drawing.Size(153, 30)
        Me.InfluenceButton10.TabIndex = 497
        Me.InfluenceButton10.Text = "Browse Generated Items"
        Me.InfluenceButton10.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(686, 472)
        Me.Controls.Add(Me.InfluenceButton10)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sqlfile)
        Me.Controls.Add(Me.sqlcode)
        Me.Controls.Add(Me.sqloutput)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generated Item OutPut"
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents sqloutput As TextBox
    Friend WithEvents sqlcode As Button
    Friend WithEvents sqlfile As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents InfluenceButton10 As InfluenceButton
End Class
