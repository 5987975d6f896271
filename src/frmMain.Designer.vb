<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ConfigB As System.Windows.Forms.Button
    Friend WithEvents InitPCB As System.Windows.Forms.Button
    Friend WithEvents _Picture6_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents HFRD22r2 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame11 As System.Windows.Forms.GroupBox
    Friend WithEvents Units As System.Windows.Forms.ComboBox
    Friend WithEvents RxPWR As System.Windows.Forms.TextBox
    Friend WithEvents APDV As System.Windows.Forms.TextBox
    Friend WithEvents APDC As System.Windows.Forms.TextBox
    Friend WithEvents Supply As System.Windows.Forms.TextBox
    Friend WithEvents Temp As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Frame9 As System.Windows.Forms.GroupBox
    Friend WithEvents Resistance As System.Windows.Forms.ComboBox
    Friend WithEvents Command8 As System.Windows.Forms.Button
    Friend WithEvents VidR As System.Windows.Forms.TextBox
    Friend WithEvents Command7 As System.Windows.Forms.Button
    Friend WithEvents APCR As System.Windows.Forms.TextBox
    Friend WithEvents Command6 As System.Windows.Forms.Button
    Friend WithEvents APDR As System.Windows.Forms.TextBox
    Friend WithEvents Command5 As System.Windows.Forms.Button
    Friend WithEvents ModR As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Frame10 As System.Windows.Forms.GroupBox
    Friend WithEvents ByteData As System.Windows.Forms.TextBox
    Friend WithEvents ByteAdd As System.Windows.Forms.TextBox
    Friend WithEvents cmdRdByte As System.Windows.Forms.Button
    Friend WithEvents cmdWrByte As System.Windows.Forms.Button
    Friend WithEvents AddSpace As System.Windows.Forms.TextBox
    Friend WithEvents MemCom As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents HFRD22r8 As System.Windows.Forms.GroupBox
    Friend WithEvents BurstEnable As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MAX3892PCLK As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MAX3892REF As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MAX3882REF As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MAX3882DATA As System.Windows.Forms.ComboBox
    Friend WithEvents Preset As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MAX3882PLL As System.Windows.Forms.ComboBox
    Friend WithEvents UpdateT As System.Windows.Forms.Timer
    Friend WithEvents HFRD22r3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DS1863Units As System.Windows.Forms.ComboBox
    Friend WithEvents DS1863RxPwr As System.Windows.Forms.TextBox
    Friend WithEvents DS1863VidPwr As System.Windows.Forms.TextBox
    Friend WithEvents DS1863Bias As System.Windows.Forms.TextBox
    Friend WithEvents DS1863Supply As System.Windows.Forms.TextBox
    Friend WithEvents DS1863Temp As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Resistance2 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkUseControlTransfersOnly As System.Windows.Forms.CheckBox
    Friend WithEvents _Picture2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame1 As System.Windows.Forms.Panel
    Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
    Friend WithEvents USBOK As System.Windows.Forms.PictureBox
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents Track As System.Windows.Forms.CheckBox
    Friend WithEvents MODPwrLevel As System.Windows.Forms.ComboBox
    Friend WithEvents APCPwrLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GUIComp As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Add2Byte As System.Windows.Forms.TextBox
    Friend WithEvents Data2ByteH As System.Windows.Forms.TextBox
    Friend WithEvents Data2ByteL As System.Windows.Forms.TextBox
    Friend WithEvents cmdRdByte3 As System.Windows.Forms.Button
    Friend WithEvents cmdWrByte3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents HFRD22r1 As System.Windows.Forms.GroupBox
    Friend WithEvents uCProg As System.Windows.Forms.Button
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
#End Region
End Class
