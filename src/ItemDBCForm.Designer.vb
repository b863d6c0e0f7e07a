<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class itemdbcform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(itemdbcform))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.InfluenceButton1 = New Armor_Creator.InfluenceButton()
        Me.InfluenceButton2 = New Armor_Creator.InfluenceButton()
        Me.resultitemname = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.resultitemname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(34, 29)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(265, 74)
        Me.Button1.TabIndex = 437
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(195, 138)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(215, 50)
        Me.Button2.TabIndex = 438
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(390, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 439
        Me.Button3.Text = "How To ?"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'InfluenceButton1
        '
        Me.InfluenceButton1.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceButton1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.InfluenceButton1.Location = New System.Drawing.Point(7, 314)
        Me.InfluenceButton1.Name = "InfluenceButton1"
        Me.InfluenceButton1.Size = New System.Drawing.Size(115, 30)
        Me.InfluenceButton1.TabIndex = 440
        Me.InfluenceButton1.Text = "Open File Location"
        Me.InfluenceButton1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'InfluenceButton2
        '
        Me.InfluenceButton2.BackColor = System.Drawing.Color.Transparent
        Me.InfluenceButton2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.InfluenceButton2.Location = New System.Drawing.Point(-1, 349)
        Me.InfluenceButton2.Name = "InfluenceButton2"
        Me.InfluenceButton2.Size = New System.Drawing.Size(133, 30)
        Me.InfluenceButton2.TabIndex = 441
        Me.InfluenceButton2.Text = "Open MPQEditor.exe"
        Me.InfluenceButton2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'resultitemname
        '
        Me.resultitemname.AllowUserToAddRows = False
        Me.resultitemname.AllowUserToDeleteRows = False
        Me.resultitemname.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resultitemname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.resultitemname.Location = New System.Drawing.Point(50, 385)
        Me.resultitemname.Name = "resultitemname"
        Me.resultitemname.ReadOnly = True
        Me.resultitemname.Size = New System.Drawing.Size(33, 22)
        Me.resultitemname.TabIndex = 442
        Me.resultitemname.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(335, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 24)
        Me.Label1.TabIndex = 443
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(298, 340)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 24)
        Me.Label2.TabIndex = 444
        '
        'itemdbcform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BackgroundImage = Global.Armor_Creator.My.Resources.Resources.ItemDBC
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(467, 400)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.resultitemname)
        Me.Controls.Add(Me.InfluenceButton2)
        Me.Controls.Add(Me.InfluenceButton1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "itemdbcform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "itemdbcform"
        CType(Me.resultitemname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents InfluenceButton1 As Armor_Creator.InfluenceButton
    Friend WithEvents InfluenceButton2 As Armor_Creator.InfluenceButton
    Friend WithEvents resultitemname As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
End Class
