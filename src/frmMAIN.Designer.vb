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
