<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.chk_COL1ALL = New System.Windows.Forms.CheckBox()
        Me.chk_EL = New System.Windows.Forms.CheckBox()
        Me.chk_ELD = New System.Windows.Forms.CheckBox()
        Me.chk_TIR = New System.Windows.Forms.CheckBox()
        Me.chk_NEF = New System.Windows.Forms.CheckBox()
        Me.chk_ETH = New System.Windows.Forms.CheckBox()
        Me.chk_ITH = New System.Windows.Forms.CheckBox()
        Me.chk_TAL = New System.Windows.Forms.CheckBox()
        Me.chk_RAL = New System.Windows.Forms.CheckBox()
        Me.chk_ORT = New System.Windows.Forms.CheckBox()
        Me.chk_THUL = New System.Windows.Forms.CheckBox()
        Me.chk_AMN = New System.Windows.Forms.CheckBox()
        Me.chk_All2 = New System.Windows.Forms.CheckBox()
        Me.chk_SOL = New System.Windows.Forms.CheckBox()
        Me.chk_SHAEL = New System.Windows.Forms.CheckBox()
        Me.chk_DOL = New System.Windows.Forms.CheckBox()
        Me.chk_HEL = New System.Windows.Forms.CheckBox()
        Me.chk_IO = New System.Windows.Forms.CheckBox()
        Me.chk_LUM = New System.Windows.Forms.CheckBox()
        Me.chk_KO = New System.Windows.Forms.CheckBox()
        Me.chk_FAL = New System.Windows.Forms.CheckBox()
        Me.chk_LEM = New System.Windows.Forms.CheckBox()
        Me.chk_PUL = New System.Windows.Forms.CheckBox()
        Me.chk_UM = New System.Windows.Forms.CheckBox()
        Me.chk_all3 = New System.Windows.Forms.CheckBox()
        Me.chk_MAL = New System.Windows.Forms.CheckBox()
        Me.chk_IST = New System.Windows.Forms.CheckBox()
        Me.chk_GUL = New System.Windows.Forms.CheckBox()
        Me.chk_VEX = New System.Windows.Forms.CheckBox()
        Me.chk_OHM = New System.Windows.Forms.CheckBox()
        Me.chk_LO = New System.Windows.Forms.CheckBox()
        Me.chk_SUR = New System.Windows.Forms.CheckBox()
        Me.chk_BER = New System.Windows.Forms.CheckBox()
        Me.chk_JAH = New System.Windows.Forms.CheckBox()
        Me.chk_CHAM = New System.Windows.Forms.CheckBox()
        Me.chk_ZOD = New System.Windows.Forms.CheckBox()
        Me.chk_Armour = New System.Windows.Forms.CheckBox()
        Me.chk_Helms = New System.Windows.Forms.CheckBox()
        Me.chk_Shields = New System.Windows.Forms.CheckBox()
        Me.chk_STAVE = New System.Windows.Forms.CheckBox()
        Me.chk_WANDS = New System.Windows.Forms.CheckBox()
        Me.chk_CLAWS = New System.Windows.Forms.CheckBox()
        Me.chk_MELEE = New System.Windows.Forms.CheckBox()
        Me.chk_MISSILE = New System.Windows.Forms.CheckBox()
        Me.chk_WEAPONS = New System.Windows.Forms.CheckBox()
        Me.chk_SCEPTERS = New System.Windows.Forms.CheckBox()
        Me.chk_swords = New System.Windows.Forms.CheckBox()
        Me.chk_SAM = New System.Windows.Forms.CheckBox()
        Me.chk_SAS = New System.Windows.Forms.CheckBox()
        Me.chk_SA = New System.Windows.Forms.CheckBox()
        Me.chk_SM = New System.Windows.Forms.CheckBox()
        Me.chk_ASH = New System.Windows.Forms.CheckBox()
        Me.chk_ASP = New System.Windows.Forms.CheckBox()
        Me.chk_aph = New System.Windows.Forms.CheckBox()
        Me.chk_AH = New System.Windows.Forms.CheckBox()
        Me.chk_CHM = New System.Windows.Forms.CheckBox()
        Me.chk_RUNEWORDALL = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtDISPLAY = New System.Windows.Forms.TextBox()
        Me.but_CLOSE = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk_ZOD)
        Me.GroupBox1.Controls.Add(Me.chk_CHAM)
        Me.GroupBox1.Controls.Add(Me.chk_JAH)
        Me.GroupBox1.Controls.Add(Me.chk_BER)
        Me.GroupBox1.Controls.Add(Me.chk_SUR)
        Me.GroupBox1.Controls.Add(Me.chk_LO)
        Me.GroupBox1.Controls.Add(Me.chk_OHM)
        Me.GroupBox1.Controls.Add(Me.chk_VEX)
        Me.GroupBox1.Controls.Add(Me.chk_GUL)
        Me.GroupBox1.Controls.Add(Me.chk_IST)
        Me.GroupBox1.Controls.Add(Me.chk_MAL)
        Me.GroupBox1.Controls.Add(Me.chk_all3)
        Me.GroupBox1.Controls.Add(Me.chk_UM)
        Me.GroupBox1.Controls.Add(Me.chk_PUL)
        Me.GroupBox1.Controls.Add(Me.chk_LEM)
        Me.GroupBox1.Controls.Add(Me.chk_FAL)
        Me.GroupBox1.Controls.Add(Me.chk_KO)
        Me.GroupBox1.Controls.Add(Me.chk_LUM)
        Me.GroupBox1.Controls.Add(Me.chk_IO)
        Me.GroupBox1.Controls.Add(Me.chk_HEL)
        Me.GroupBox1.Controls.Add(Me.chk_DOL)
        Me.GroupBox1.Controls.Add(Me.chk_SHAEL)
        Me.GroupBox1.Controls.Add(Me.chk_SOL)
        Me.GroupBox1.Controls.Add(Me.chk_All2)
        Me.GroupBox1.Controls.Add(Me.chk_AMN)
        Me.GroupBox1.Controls.Add(Me.chk_THUL)
        Me.GroupBox1.Controls.Add(Me.chk_ORT)
        Me.GroupBox1.Controls.Add(Me.chk_RAL)
        Me.GroupBox1.Controls.Add(Me.chk_TAL)
        Me.GroupBox1.Controls.Add(Me.chk_ITH)
        Me.GroupBox1.Controls.Add(Me.chk_ETH)
        Me.GroupBox1.Controls.Add(Me.chk_NEF)
        Me.GroupBox1.Controls.Add(Me.chk_TIR)
        Me.GroupBox1.Controls.Add(Me.chk_ELD)
        Me.GroupBox1.Controls.Add(Me.chk_EL)
        Me.GroupBox1.Controls.Add(Me.chk_COL1ALL)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Olive
        Me.GroupBox1.Location = New System.Drawing.Point(12, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 330)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Runes"
        '
        'chk_COL1ALL
        '
        Me.chk_COL1ALL.AutoSize = True
        Me.chk_COL1ALL.Location = New System.Drawing.Point(12, 20)
        Me.chk_COL1ALL.Name = "chk_COL1ALL"
        Me.chk_COL1ALL.Size = New System.Drawing.Size(88, 17)
        Me.chk_COL1ALL.TabIndex = 0
        Me.chk_COL1ALL.Text = "Select All"
        Me.chk_COL1ALL.UseVisualStyleBackColor = True
        '
        'chk_EL
        '
        Me.chk_EL.AutoSize = True
        Me.chk_EL.Location = New System.Drawing.Point(12, 48)
        Me.chk_EL.Name = "chk_EL"
        Me.chk_EL.Size = New System.Drawing.Size(32, 17)
        Me.chk_EL.TabIndex = 1
        Me.chk_EL.Text = "EL"
        Me.chk_EL.UseVisualStyleBackColor = True
        '
        'chk_ELD
        '
        Me.chk_ELD.AutoSize = True
        Me.chk_ELD.Location = New System.Drawing.Point(12, 73)
        Me.chk_ELD.Name = "chk_ELD"
        Me.chk_ELD.Size = New System.Drawing.Size(39, 17)
        Me.chk_ELD.TabIndex = 2
        Me.chk_ELD.Text = "ELD"
        Me.chk_ELD.UseVisualStyleBackColor = True
        '
        'chk_TIR
        '
        Me.chk_TIR.AutoSize = True
        Me.chk_TIR.Location = New System.Drawing.Point(12, 98)
        Me.chk_TIR.Name = "chk_TIR"
        Me.chk_TIR.Size = New System.Drawing.Size(39, 17)
        Me.chk_TIR.TabIndex = 3
        Me.chk_TIR.Text = "TIR"
        Me.chk_TIR.UseVisualStyleBackColor = True
        '
        'chk_NEF
        '
        Me.chk_NEF.AutoSize = True
        Me.chk_NEF.Location = New System.Drawing.Point(12, 123)
        Me.chk_NEF.Name = "chk_NEF"
        Me.chk_NEF.Size = New System.Drawing.Size(39, 17)
        Me.chk_NEF.TabIndex = 4
        Me.chk_NEF.Text = "NEF"
        Me.chk_NEF.UseVisualStyleBackColor = True
        '
        'chk_ETH
        '
        Me.chk_ETH.AutoSize = True
        Me.chk_ETH.Location = New System.Drawing.Point(12, 148)
        Me.chk_ETH.Name = "chk_ETH"
        Me.chk_ETH.Size = New System.Drawing.Size(39, 17)
        Me.chk_ETH.TabIndex = 5
        Me.chk_ETH.Text = "ETH"
        Me.chk_ETH.UseVisualStyleBackColor = True
        '
        'chk_ITH
        '
        Me.chk_ITH.AutoSize = True
        Me.chk_ITH.Location = New System.Drawing.Point(12, 173)
        Me.chk_ITH.Name = "chk_ITH"
        Me.chk_ITH.Size = New System.Drawing.Size(39, 17)
        Me.chk_ITH.TabIndex = 6
        Me.chk_ITH.Text = "ITH"
        Me.chk_ITH.UseVisualStyleBackColor = True
        '
        'chk_TAL
        '
        Me.chk_TAL.AutoSize = True
        Me.chk_TAL.Location = New System.Drawing.Point(12, 198)
        Me.chk_TAL.Name = "chk_TAL"
        Me.chk_TAL.Size = New System.Drawing.Size(39, 17)
        Me.chk_TAL.TabIndex = 7
        Me.chk_TAL.Text = "TAL"
        Me.chk_TAL.UseVisualStyleBackColor = True
        '
        'chk_RAL
        '
        Me.chk_RAL.AutoSize = True
        Me.chk_RAL.Location = New System.Drawing.Point(12, 223)
        Me.chk_RAL.Name = "chk_RAL"
        Me.chk_RAL.Size = New System.Drawing.Size(39, 17)
        Me.chk_RAL.TabIndex = 8
        Me.chk_RAL.Text = "RAL"
        Me.chk_RAL.UseVisualStyleBackColor = True
        '
        'chk_ORT
        '
        Me.chk_ORT.AutoSize = True
        Me.chk_ORT.Location = New System.Drawing.Point(12, 248)
        Me.chk_ORT.Name = "chk_ORT"
        Me.chk_ORT.Size = New System.Drawing.Size(39, 17)
        Me.chk_ORT.TabIndex = 9
        Me.chk_ORT.Text = "ORT"
        Me.chk_ORT.UseVisualStyleBackColor = True
        '
        'chk_THUL
        '
        Me.chk_THUL.AutoSize = True
        Me.chk_THUL.Location = New System.Drawing.Point(12, 273)
        Me.chk_THUL.Name = "chk_THUL"
        Me.chk_THUL.Size = New System.Drawing.Size(46, 17)
        Me.chk_THUL.TabIndex = 10
        Me.chk_THUL.Text = "THUL"
        Me.chk_THUL.UseVisualStyleBackColor = True
        '
        'chk_AMN
        '
        Me.chk_AMN.AutoSize = True
        Me.chk_AMN.Location = New System.Drawing.Point(12, 298)
        Me.chk_AMN.Name = "chk_AMN"
        Me.chk_AMN.Size = New System.Drawing.Size(39, 17)
        Me.chk_AMN.TabIndex = 11
        Me.chk_AMN.Text = "AMN"
        Me.chk_AMN.UseVisualStyleBackColor = True
        '
        'chk_All2
        '
        Me.chk_All2.AutoSize = True
        Me.chk_All2.Location = New System.Drawing.Point(122, 20)
        Me.chk_All2.Name = "chk_All2"
        Me.chk_All2.Size = New System.Drawing.Size(88, 17)
        Me.chk_All2.TabIndex = 12
        Me.chk_All2.Text = "Select All"
        Me.chk_All2.UseVisualStyleBackColor = True
        '
        'chk_SOL
        '
        Me.chk_SOL.AutoSize = True
        Me.chk_SOL.Location = New System.Drawing.Point(122, 48)
        Me.chk_SOL.Name = "chk_SOL"
        Me.chk_SOL.Size = New System.Drawing.Size(39, 17)
        Me.chk_SOL.TabIndex = 13
        Me.chk_SOL.Text = "SOL"
        Me.chk_SOL.UseVisualStyleBackColor = True
        '
        'chk_SHAEL
        '
        Me.chk_SHAEL.AutoSize = True
        Me.chk_SHAEL.Location = New System.Drawing.Point(122, 73)
        Me.chk_SHAEL.Name = "chk_SHAEL"
        Me.chk_SHAEL.Size = New System.Drawing.Size(53, 17)
        Me.chk_SHAEL.TabIndex = 14
        Me.chk_SHAEL.Text = "SHAEL"
        Me.chk_SHAEL.UseVisualStyleBackColor = True
        '
        'chk_DOL
        '
        Me.chk_DOL.AutoSize = True
        Me.chk_DOL.Location = New System.Drawing.Point(122, 98)
        Me.chk_DOL.Name = "chk_DOL"
        Me.chk_DOL.Size = New System.Drawing.Size(39, 17)
        Me.chk_DOL.TabIndex = 15
        Me.chk_DOL.Text = "DOL"
        Me.chk_DOL.UseVisualStyleBackColor = True
        '
        'chk_HEL
        '
        Me.chk_HEL.AutoSize = True
        Me.chk_HEL.Location = New System.Drawing.Point(122, 123)
        Me.chk_HEL.Name = "chk_HEL"
        Me.chk_HEL.Size = New System.Drawing.Size(39, 17)
        Me.chk_HEL.TabIndex = 16
        Me.chk_HEL.Text = "HEL"
        Me.chk_HEL.UseVisualStyleBackColor = True
        '
        'chk_IO
        '
        Me.chk_IO.AutoSize = True
        Me.chk_IO.Location = New System.Drawing.Point(122, 148)
        Me.chk_IO.Name = "chk_IO"
        Me.chk_IO.Size = New System.Drawing.Size(32, 17)
        Me.chk_IO.TabIndex = 17
        Me.chk_IO.Text = "IO"
        Me.chk_IO.UseVisualStyleBackColor = True
        '
        'chk_LUM
        '
        Me.chk_LUM.AutoSize = True
        Me.chk_LUM.Location = New System.Drawing.Point(122, 173)
        Me.chk_LUM.Name = "chk_LUM"
        Me.chk_LUM.Size = New System.Drawing.Size(39, 17)
        Me.chk_LUM.TabIndex = 18
        Me.chk_LUM.Text = "LUM"
        Me.chk_LUM.UseVisualStyleBackColor = True
        '
        'chk_KO
        '
        Me.chk_KO.AutoSize = True
        Me.chk_KO.Location = New System.Drawing.Point(122, 198)
        Me.chk_KO.Name = "chk_KO"
        Me.chk_KO.Size = New System.Drawing.Size(32, 17)
        Me.chk_KO.TabIndex = 19
        Me.chk_KO.Text = "KO"
        Me.chk_KO.UseVisualStyleBackColor = True
        '
        'chk_FAL
        '
        Me.chk_FAL.AutoSize = True
        Me.chk_FAL.Location = New System.Drawing.Point(122, 223)
        Me.chk_FAL.Name = "chk_FAL"
        Me.chk_FAL.Size = New System.Drawing.Size(39, 17)
        Me.chk_FAL.TabIndex = 20
        Me.chk_FAL.Text = "FAL"
        Me.chk_FAL.UseVisualStyleBackColor = True
        '
        'chk_LEM
        '
        Me.chk_LEM.AutoSize = True
        Me.chk_LEM.Location = New System.Drawing.Point(122, 248)
        Me.chk_LEM.Name = "chk_LEM"
        Me.chk_LEM.Size = New System.Drawing.Size(39, 17)
        Me.chk_LEM.TabIndex = 21
        Me.chk_LEM.Text = "LEM"
        Me.chk_LEM.UseVisualStyleBackColor = True
        '
        'chk_PUL
        '
        Me.chk_PUL.AutoSize = True
        Me.chk_PUL.Location = New System.Drawing.Point(122, 273)
        Me.chk_PUL.Name = "chk_PUL"
        Me.chk_PUL.Size = New System.Drawing.Size(39, 17)
        Me.chk_PUL.TabIndex = 22
        Me.chk_PUL.Text = "PUL"
        Me.chk_PUL.UseVisualStyleBackColor = True
        '
        'chk_UM
        '
        Me.chk_UM.AutoSize = True
        Me.chk_UM.Location = New System.Drawing.Point(122, 298)
        Me.chk_UM.Name = "chk_UM"
        Me.chk_UM.Size = New System.Drawing.Size(32, 17)
        Me.chk_UM.TabIndex = 23
        Me.chk_UM.Text = "UM"
        Me.chk_UM.UseVisualStyleBackColor = True
        '
        'chk_all3
        '
        Me.chk_all3.AutoSize = True
        Me.chk_all3.Location = New System.Drawing.Point(232, 20)
        Me.chk_all3.Name = "chk_all3"
        Me.chk_all3.Size = New System.Drawing.Size(88, 17)
        Me.chk_all3.TabIndex = 24
        Me.chk_all3.Text = "Select All"
        Me.chk_all3.UseVisualStyleBackColor = True
        '
        'chk_MAL
        '
        Me.chk_MAL.AutoSize = True
        Me.chk_MAL.Location = New System.Drawing.Point(232, 48)
        Me.chk_MAL.Name = "chk_MAL"
        Me.chk_MAL.Size = New System.Drawing.Size(39, 17)
        Me.chk_MAL.TabIndex = 25
        Me.chk_MAL.Text = "MAL"
        Me.chk_MAL.UseVisualStyleBackColor = True
        '
        'chk_IST
        '
        Me.chk_IST.AutoSize = True
        Me.chk_IST.Location = New System.Drawing.Point(232, 73)
        Me.chk_IST.Name = "chk_IST"
        Me.chk_IST.Size = New System.Drawing.Size(39, 17)
        Me.chk_IST.TabIndex = 26
        Me.chk_IST.Text = "IST"
        Me.chk_IST.UseVisualStyleBackColor = True
        '
        'chk_GUL
        '
        Me.chk_GUL.AutoSize = True
        Me.chk_GUL.Location = New System.Drawing.Point(232, 98)
        Me.chk_GUL.Name = "chk_GUL"
        Me.chk_GUL.Size = New System.Drawing.Size(39, 17)
        Me.chk_GUL.TabIndex = 27
        Me.chk_GUL.Text = "GUL"
        Me.chk_GUL.UseVisualStyleBackColor = True
        '
        'chk_VEX
        '
        Me.chk_VEX.AutoSize = True
        Me.chk_VEX.Location = New System.Drawing.Point(232, 123)
        Me.chk_VEX.Name = "chk_VEX"
        Me.chk_VEX.Size = New System.Drawing.Size(39, 17)
        Me.chk_VEX.TabIndex = 28
        Me.chk_VEX.Text = "VEX"
        Me.chk_VEX.UseVisualStyleBackColor = True
        '
        'chk_OHM
        '
        Me.chk_OHM.AutoSize = True
        Me.chk_OHM.Location = New System.Drawing.Point(232, 148)
        Me.chk_OHM.Name = "chk_OHM"
        Me.chk_OHM.Size = New System.Drawing.Size(39, 17)
        Me.chk_OHM.TabIndex = 29
        Me.chk_OHM.Text = "OHM"
        Me.chk_OHM.UseVisualStyleBackColor = True
        '
        'chk_LO
        '
        Me.chk_LO.AutoSize = True
        Me.chk_LO.Location = New System.Drawing.Point(232, 173)
        Me.chk_LO.Name = "chk_LO"
        Me.chk_LO.Size = New System.Drawing.Size(32, 17)
        Me.chk_LO.TabIndex = 30
        Me.chk_LO.Text = "LO"
        Me.chk_LO.UseVisualStyleBackColor = True
        '
        'chk_SUR
        '
        Me.chk_SUR.AutoSize = True
        Me.chk_SUR.Location = New System.Drawing.Point(232, 198)
        Me.chk_SUR.Name = "chk_SUR"
        Me.chk_SUR.Size = New System.Drawing.Size(39, 17)
        Me.chk_SUR.TabIndex = 31
        Me.chk_SUR.Text = "SUR"
        Me.chk_SUR.UseVisualStyleBackColor = True
        '
        'chk_BER
        '
        Me.chk_BER.AutoSize = True
        Me.chk_BER.Location = New System.Drawing.Point(232, 223)
        Me.chk_BER.Name = "chk_BER"
        Me.chk_BER.Size = New System.Drawing.Size(39, 17)
        Me.chk_BER.TabIndex = 32
        Me.chk_BER.Text = "BER"
        Me.chk_BER.UseVisualStyleBackColor = True
        '
        'chk_JAH
        '
        Me.chk_JAH.AutoSize = True
        Me.chk_JAH.Location = New System.Drawing.Point(232, 248)
        Me.chk_JAH.Name = "chk_JAH"
        Me.chk_JAH.Size = New System.Drawing.Size(39, 17)
        Me.chk_JAH.TabIndex = 33
        Me.chk_JAH.Text = "JAH"
        Me.chk_JAH.UseVisualStyleBackColor = True
        '
        'chk_CHAM
        '
        Me.chk_CHAM.AutoSize = True
        Me.chk_CHAM.Location = New System.Drawing.Point(232, 273)
        Me.chk_CHAM.Name = "chk_CHAM"
        Me.chk_CHAM.Size = New System.Drawing.Size(46, 17)
        Me.chk_CHAM.TabIndex = 34
        Me.chk_CHAM.Text = "CHAM"
        Me.chk_CHAM.UseVisualStyleBackColor = True
        '
        'chk_ZOD
        '
        Me.chk_ZOD.AutoSize = True
        Me.chk_ZOD.Location = New System.Drawing.Point(232, 298)
        Me.chk_ZOD.Name = "chk_ZOD"
        Me.chk_ZOD.Size = New System.Drawing.Size(39, 17)
        Me.chk_ZOD.TabIndex = 35
        Me.chk_ZOD.Text = "ZOD"
        Me.chk_ZOD.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chk_RUNEWORDALL)
        Me.GroupBox2.Controls.Add(Me.chk_CHM)
        Me.GroupBox2.Controls.Add(Me.chk_AH)
        Me.GroupBox2.Controls.Add(Me.chk_aph)
        Me.GroupBox2.Controls.Add(Me.chk_ASP)
        Me.GroupBox2.Controls.Add(Me.chk_ASH)
        Me.GroupBox2.Controls.Add(Me.chk_SM)
        Me.GroupBox2.Controls.Add(Me.chk_SA)
        Me.GroupBox2.Controls.Add(Me.chk_SAS)
        Me.GroupBox2.Controls.Add(Me.chk_SAM)
        Me.GroupBox2.Controls.Add(Me.chk_swords)
        Me.GroupBox2.Controls.Add(Me.chk_SCEPTERS)
        Me.GroupBox2.Controls.Add(Me.chk_WEAPONS)
        Me.GroupBox2.Controls.Add(Me.chk_MISSILE)
        Me.GroupBox2.Controls.Add(Me.chk_MELEE)
        Me.GroupBox2.Controls.Add(Me.chk_CLAWS)
        Me.GroupBox2.Controls.Add(Me.chk_WANDS)
        Me.GroupBox2.Controls.Add(Me.chk_STAVE)
        Me.GroupBox2.Controls.Add(Me.chk_Shields)
        Me.GroupBox2.Controls.Add(Me.chk_Helms)
        Me.GroupBox2.Controls.Add(Me.chk_Armour)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Olive
        Me.GroupBox2.Location = New System.Drawing.Point(12, 420)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(340, 300)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Item Types"
        '
        'chk_Armour
        '
        Me.chk_Armour.AutoSize = True
        Me.chk_Armour.Location = New System.Drawing.Point(12, 20)
        Me.chk_Armour.Name = "chk_Armour"
        Me.chk_Armour.Size = New System.Drawing.Size(95, 17)
        Me.chk_Armour.TabIndex = 0
        Me.chk_Armour.Text = "Body Armour"
        Me.chk_Armour.UseVisualStyleBackColor = True
        '
        'chk_Helms
        '
        Me.chk_Helms.AutoSize = True
        Me.chk_Helms.Location = New System.Drawing.Point(12, 44)
        Me.chk_Helms.Name = "chk_Helms"
        Me.chk_Helms.Size = New System.Drawing.Size(53, 17)
        Me.chk_Helms.TabIndex = 1
        Me.chk_Helms.Text = "Helms"
        Me.chk_Helms.UseVisualStyleBackColor = True
        '
        'chk_Shields
        '
        Me.chk_Shields.AutoSize = True
        Me.chk_Shields.Location = New System.Drawing.Point(12, 68)
        Me.chk_Shields.Name = "chk_Shields"
        Me.chk_Shields.Size = New System.Drawing.Size(67, 17)
        Me.chk_Shields.TabIndex = 2
        Me.chk_Shields.Text = "Shields"
        Me.chk_Shields.UseVisualStyleBackColor = True
        '
        'chk_STAVE
        '
        Me.chk_STAVE.AutoSize = True
        Me.chk_STAVE.Location = New System.Drawing.Point(12, 92)
        Me.chk_STAVE.Name = "chk_STAVE"
        Me.chk_STAVE.Size = New System.Drawing.Size(60, 17)
        Me.chk_STAVE.TabIndex = 3
        Me.chk_STAVE.Text = "Staves"
        Me.chk_STAVE.UseVisualStyleBackColor = True
        '
        'chk_WANDS
        '
        Me.chk_WANDS.AutoSize = True
        Me.chk_WANDS.Location = New System.Drawing.Point(12, 116)
        Me.chk_WANDS.Name = "chk_WANDS"
        Me.chk_WANDS.Size = New System.Drawing.Size(53, 17)
        Me.chk_WANDS.TabIndex = 4
        Me.chk_WANDS.Text = "Wands"
        Me.chk_WANDS.UseVisualStyleBackColor = True
        '
        'chk_CLAWS
        '
        Me.chk_CLAWS.AutoSize = True
        Me.chk_CLAWS.Location = New System.Drawing.Point(12, 140)
        Me.chk_CLAWS.Name = "chk_CLAWS"
        Me.chk_CLAWS.Size = New System.Drawing.Size(53, 17)
        Me.chk_CLAWS.TabIndex = 5
        Me.chk_CLAWS.Text = "Claws"
        Me.chk_CLAWS.UseVisualStyleBackColor = True
        '
        'chk_MELEE
        '
        Me.chk_MELEE.AutoSize = True
        Me.chk_MELEE.Location = New System.Drawing.Point(12, 164)
        Me.chk_MELEE.Name = "chk_MELEE"
        Me.chk_MELEE.Size = New System.Drawing.Size(109, 17)
        Me.chk_MELEE.TabIndex = 6
        Me.chk_MELEE.Text = "Melee Weapons"
        Me.chk_MELEE.UseVisualStyleBackColor = True
        '
        'chk_MISSILE
        '
        Me.chk_MISSILE.AutoSize = True
        Me.chk_MISSILE.Location = New System.Drawing.Point(12, 188)
        Me.chk_MISSILE.Name = "chk_MISSILE"
        Me.chk_MISSILE.Size = New System.Drawing.Size(123, 17)
        Me.chk_MISSILE.TabIndex = 7
        Me.chk_MISSILE.Text = "Missile Weapons"
        Me.chk_MISSILE.UseVisualStyleBackColor = True
        '
        'chk_WEAPONS
        '
        Me.chk_WEAPONS.AutoSize = True
        Me.chk_WEAPONS.Location = New System.Drawing.Point(12, 212)
        Me.chk_WEAPONS.Name = "chk_WEAPONS"
        Me.chk_WEAPONS.Size = New System.Drawing.Size(67, 17)
        Me.chk_WEAPONS.TabIndex = 8
        Me.chk_WEAPONS.Text = "Weapons"
        Me.chk_WEAPONS.UseVisualStyleBackColor = True
        '
        'chk_SCEPTERS
        '
        Me.chk_SCEPTERS.AutoSize = True
        Me.chk_SCEPTERS.Location = New System.Drawing.Point(12, 236)
        Me.chk_SCEPTERS.Name = "chk_SCEPTERS"
        Me.chk_SCEPTERS.Size = New System.Drawing.Size(74, 17)
        Me.chk_SCEPTERS.TabIndex = 9
        Me.chk_SCEPTERS.Text = "Scepters"
        Me.chk_SCEPTERS.UseVisualStyleBackColor = True
        '
        'chk_swords
        '
        Me.chk_swords.AutoSize = True
        Me.chk_swords.Location = New System.Drawing.Point(172, 20)
        Me.chk_swords.Name = "chk_swords"
        Me.chk_swords.Size = New System.Drawing.Size(60, 17)
        Me.chk_swords.TabIndex = 10
        Me.chk_swords.Text = "Swords"
        Me.chk_swords.UseVisualStyleBackColor = True
        '
        'chk_SAM
        '
        Me.chk_SAM.AutoSize = True
        Me.chk_SAM.Location = New System.Drawing.Point(172, 44)
        Me.chk_SAM.Name = "chk_SAM"
        Me.chk_SAM.Size = New System.Drawing.Size(137, 17)
        Me.chk_SAM.TabIndex = 11
        Me.chk_SAM.Text = "Swords/Axes/Maces"
        Me.chk_SAM.UseVisualStyleBackColor = True
        '
        'chk_SAS
        '
        Me.chk_SAS.AutoSize = True
        Me.chk_SAS.Location = New System.Drawing.Point(172, 68)
        Me.chk_SAS.Name = "chk_SAS"
        Me.chk_SAS.Size = New System.Drawing.Size(123, 17)
        Me.chk_SAS.TabIndex = 12
        Me.chk_SAS.Text = "Swords/Scepters"
        Me.chk_SAS.UseVisualStyleBackColor = True
        '
        'chk_SA
        '
        Me.chk_SA.AutoSize = True
        Me.chk_SA.Location = New System.Drawing.Point(172, 92)
        Me.chk_SA.Name = "chk_SA"
        Me.chk_SA.Size = New System.Drawing.Size(95, 17)
        Me.chk_SA.TabIndex = 13
        Me.chk_SA.Text = "Swords/Axes"
        Me.chk_SA.UseVisualStyleBackColor = True
        '
        'chk_SM
        '
        Me.chk_SM.AutoSize = True
        Me.chk_SM.Location = New System.Drawing.Point(172, 116)
        Me.chk_SM.Name = "chk_SM"
        Me.chk_SM.Size = New System.Drawing.Size(102, 17)
        Me.chk_SM.TabIndex = 14
        Me.chk_SM.Text = "Staves/Maces"
        Me.chk_SM.UseVisualStyleBackColor = True
        '
        'chk_ASH
        '
        Me.chk_ASH.AutoSize = True
        Me.chk_ASH.Location = New System.Drawing.Point(172, 140)
        Me.chk_ASH.Name = "chk_ASH"
        Me.chk_ASH.Size = New System.Drawing.Size(165, 17)
        Me.chk_ASH.TabIndex = 15
        Me.chk_ASH.Text = "Axes/Scepters/Hammers"
        Me.chk_ASH.UseVisualStyleBackColor = True
        '
        'chk_ASP
        '
        Me.chk_ASP.AutoSize = True
        Me.chk_ASP.Location = New System.Drawing.Point(172, 164)
        Me.chk_ASP.Name = "chk_ASP"
        Me.chk_ASP.Size = New System.Drawing.Size(158, 17)
        Me.chk_ASP.TabIndex = 16
        Me.chk_ASP.Text = "Axes/Swords/Polearms"
        Me.chk_ASP.UseVisualStyleBackColor = True
        '
        'chk_aph
        '
        Me.chk_aph.AutoSize = True
        Me.chk_aph.Location = New System.Drawing.Point(172, 188)
        Me.chk_aph.Name = "chk_aph"
        Me.chk_aph.Size = New System.Drawing.Size(165, 17)
        Me.chk_aph.TabIndex = 17
        Me.chk_aph.Text = "Axes/Polearms/Hammers"
        Me.chk_aph.UseVisualStyleBackColor = True
        '
        'chk_AH
        '
        Me.chk_AH.AutoSize = True
        Me.chk_AH.Location = New System.Drawing.Point(172, 212)
        Me.chk_AH.Name = "chk_AH"
        Me.chk_AH.Size = New System.Drawing.Size(102, 17)
        Me.chk_AH.TabIndex = 18
        Me.chk_AH.Text = "Axes/Hammers"
        Me.chk_AH.UseVisualStyleBackColor = True
        '
        'chk_CHM
        '
        Me.chk_CHM.AutoSize = True
        Me.chk_CHM.Location = New System.Drawing.Point(172, 236)
        Me.chk_CHM.Name = "chk_CHM"
        Me.chk_CHM.Size = New System.Drawing.Size(151, 17)
        Me.chk_CHM.TabIndex = 19
        Me.chk_CHM.Text = "Clubs/Hammers/Maces"
        Me.chk_CHM.UseVisualStyleBackColor = True
        '
        'chk_RUNEWORDALL
        '
        Me.chk_RUNEWORDALL.AutoSize = True
        Me.chk_RUNEWORDALL.Location = New System.Drawing.Point(12, 268)
        Me.chk_RUNEWORDALL.Name = "chk_RUNEWORDALL"
        Me.chk_RUNEWORDALL.Size = New System.Drawing.Size(109, 17)
        Me.chk_RUNEWORDALL.TabIndex = 20
        Me.chk_RUNEWORDALL.Text = "All Runewords"
        Me.chk_RUNEWORDALL.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDISPLAY)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Olive
        Me.GroupBox3.Location = New System.Drawing.Point(364, 84)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(500, 636)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Runewords"
        '
        'txtDISPLAY
        '
        Me.txtDISPLAY.BackColor = System.Drawing.Color.Black
        Me.txtDISPLAY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.txtDISPLAY.Location = New System.Drawing.Point(6, 19)
        Me.txtDISPLAY.Multiline = True
        Me.txtDISPLAY.Name = "txtDISPLAY"
        Me.txtDISPLAY.ReadOnly = True
        Me.txtDISPLAY.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDISPLAY.Size = New System.Drawing.Size(488, 611)
        Me.txtDISPLAY.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.BelneLin.My.Resources.Resources.cube
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(876, 84)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 110)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.BelneLin.My.Resources.Resources.d2
        Me.PictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(852, 66)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.BelneLin.My.Resources.Resources.d2
        Me.PictureBox3.Location = New System.Drawing.Point(876, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(110, 66)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(876, 667)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(97, 13)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "runecalc.example"
        '
        'but_CLOSE
        '
        Me.but_CLOSE.BackColor = System.Drawing.Color.Gold
        Me.but_CLOSE.Location = New System.Drawing.Point(876, 697)
        Me.but_CLOSE.Name = "but_CLOSE"
        Me.but_CLOSE.Size = New System.Drawing.Size(110, 23)
        Me.but_CLOSE.TabIndex = 7
        Me.but_CLOSE.Text = "Close"
        Me.but_CLOSE.UseVisualStyleBackColor = False
        '
        'frmMAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(998, 732)
        Me.Controls.Add(Me.but_CLOSE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BelneLin"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents chk_EL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ELD As System.Windows.Forms.CheckBox
    Friend WithEvents chk_TIR As System.Windows.Forms.CheckBox
    Friend WithEvents chk_NEF As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ETH As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ITH As System.Windows.Forms.CheckBox
    Friend WithEvents chk_TAL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_RAL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ORT As System.Windows.Forms.CheckBox
    Friend WithEvents chk_THUL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_AMN As System.Windows.Forms.CheckBox
    Friend WithEvents chk_SOL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_SHAEL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_DOL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_HEL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_IO As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LUM As System.Windows.Forms.CheckBox
    Friend WithEvents chk_KO As System.Windows.Forms.CheckBox
    Friend WithEvents chk_FAL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LEM As System.Windows.Forms.CheckBox
    Friend WithEvents chk_PUL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_UM As System.Windows.Forms.CheckBox
    Friend WithEvents chk_MAL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_IST As System.Windows.Forms.CheckBox
    Friend WithEvents chk_GUL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_VEX As System.Windows.Forms.CheckBox
    Friend WithEvents chk_OHM As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LO As System.Windows.Forms.CheckBox
    Friend WithEvents chk_SUR As System.Windows.Forms.CheckBox
    Friend WithEvents chk_BER As System.Windows.Forms.CheckBox
    Friend WithEvents chk_JAH As System.Windows.Forms.CheckBox
    Friend WithEvents chk_CHAM As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZOD As System.Windows.Forms.CheckBox
    Friend WithEvents chk_COL1ALL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_All2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_all3 As System.Windows.Forms.CheckBox
    Friend WithEvents but_CLOSE As System.Windows.Forms.Button
    Friend WithEvents txtDISPLAY As System.Windows.Forms.TextBox
    Friend WithEvents chk_STAVE As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Helms As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Shields As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Armour As System.Windows.Forms.CheckBox
    Friend WithEvents chk_SAM As System.Windows.Forms.CheckBox
    Friend WithEvents chk_MELEE As System.Windows.Forms.CheckBox
    Friend WithEvents chk_WANDS As System.Windows.Forms.CheckBox
    Friend WithEvents chk_MISSILE As System.Windows.Forms.CheckBox
    Friend WithEvents chk_CHM As System.Windows.Forms.CheckBox
    Friend WithEvents chk_SAS As System.Windows.Forms.CheckBox
    Friend WithEvents chk_WEAPONS As System.Windows.Forms.CheckBox
    Friend WithEvents chk_SCEPTERS As System.Windows.Forms.CheckBox
    Friend WithEvents chk_RUNEWORDALL As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ASH As System.Windows.Forms.CheckBox
    Friend WithEvents chk_CLAWS As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chk_ASP As System.Windows.Forms.CheckBox
    Friend WithEvents chk_aph As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents chk_swords As System.Windows.Forms.CheckBox
    Friend WithEvents chk_AH As System.Windows.Forms.CheckBox
    Friend WithEvents chk_SM As System.Windows.Forms.CheckBox
    Friend WithEvents chk_SA As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
