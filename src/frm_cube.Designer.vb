<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cube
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cube))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chk_helms = New System.Windows.Forms.CheckBox()
        Me.chk_armours = New System.Windows.Forms.CheckBox()
        Me.chk_shields = New System.Windows.Forms.CheckBox()
        Me.chk_weapons = New System.Windows.Forms.CheckBox()
        Me.txtcube = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(10, 372)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(292, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This is under construction and may not return all true recipies"
        '
        'chk_helms
        '
        Me.chk_helms.AutoSize = True
        Me.chk_helms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_helms.ForeColor = System.Drawing.Color.Olive
        Me.chk_helms.Location = New System.Drawing.Point(13, 13)
        Me.chk_helms.Name = "chk_helms"
        Me.chk_helms.Size = New System.Drawing.Size(71, 17)
        Me.chk_helms.TabIndex = 2
        Me.chk_helms.Text = "Helmets"
        Me.chk_helms.UseVisualStyleBackColor = True
        '
        'chk_armours
        '
        Me.chk_armours.AutoSize = True
        Me.chk_armours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_armours.ForeColor = System.Drawing.Color.Olive
        Me.chk_armours.Location = New System.Drawing.Point(13, 37)
        Me.chk_armours.Name = "chk_armours"
        Me.chk_armours.Size = New System.Drawing.Size(65, 17)
        Me.chk_armours.TabIndex = 3
        Me.chk_armours.Text = "Armour"
        Me.chk_armours.UseVisualStyleBackColor = True
        '
        'chk_shields
        '
        Me.chk_shields.AutoSize = True
        Me.chk_shields.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_shields.ForeColor = System.Drawing.Color.Olive
        Me.chk_shields.Location = New System.Drawing.Point(13, 61)
        Me.chk_shields.Name = "chk_shields"
        Me.chk_shields.Size = New System.Drawing.Size(67, 17)
        Me.chk_shields.TabIndex = 4
        Me.chk_shields.Text = "Shields"
        Me.chk_shields.UseVisualStyleBackColor = True
        '
        'chk_weapons
        '
        Me.chk_weapons.AutoSize = True
        Me.chk_weapons.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_weapons.ForeColor = System.Drawing.Color.Olive
        Me.chk_weapons.Location = New System.Drawing.Point(13, 85)
        Me.chk_weapons.Name = "chk_weapons"
        Me.chk_weapons.Size = New System.Drawing.Size(79, 17)
        Me.chk_weapons.TabIndex = 5
        Me.chk_weapons.Text = "Weapons"
        Me.chk_weapons.UseVisualStyleBackColor = True
        '
        'txtcube
        '
        Me.txtcube.BackColor = System.Drawing.Color.Black
        Me.txtcube.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.txtcube.Location = New System.Drawing.Point(12, 121)
        Me.txtcube.Multiline = True
        Me.txtcube.Name = "txtcube"
        Me.txtcube.Size = New System.Drawing.Size(321, 239)
        Me.txtcube.TabIndex = 6
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Image = My.Resources.Resources.runesingle
        Me.PictureBox2.Location = New System.Drawing.Point(146, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(46, 48)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.horadric_cube
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(226, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(108, 103)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Olive
        Me.Label2.Location = New System.Drawing.Point(134, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Runes Grid"
        '
        'frm_cube
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(346, 398)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.txtcube)
        Me.Controls.Add(Me.chk_weapons)
        Me.Controls.Add(Me.chk_shields)
        Me.Controls.Add(Me.chk_armours)
        Me.Controls.Add(Me.chk_helms)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_cube"
        Me.Text = "cube"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents chk_helms As System.Windows.Forms.CheckBox
    Friend WithEvents chk_armours As System.Windows.Forms.CheckBox
    Friend WithEvents chk_shields As System.Windows.Forms.CheckBox
    Friend WithEvents chk_weapons As System.Windows.Forms.CheckBox
    Friend WithEvents txtcube As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
