Option Strict Off
Option Explicit On

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form
	''' <summary>
	''' Declaring these WithEvents lets handlers with a Handles clause attach to the field.
	''' Assigning a new control to a field moves those handlers to it, and setting it to Nothing
	''' detaches them.
	''' </summary>
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents APCS As System.Windows.Forms.TextBox
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents MODS As System.Windows.Forms.TextBox
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label56 As System.Windows.Forms.Label
	Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Friend WithEvents ByteData2 As System.Windows.Forms.TextBox
	Friend WithEvents ByteAdd2 As System.Windows.Forms.TextBox
	Friend WithEvents cmdRdByte2 As System.Windows.Forms.Button
	Friend WithEvents cmdWrByte2 As System.Windows.Forms.Button
	Friend WithEvents AddSpace2 As System.Windows.Forms.TextBox
	Friend WithEvents MemCom2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	''' <summary>
	''' NumericUpDown.Value is a Decimal held between Minimum and Maximum. Assigning a value outside
	''' that range throws ArgumentOutOfRangeException instead of clamping. The same holds for ADJ3V,
	''' ADJEX and ADJPIN.
	''' </summary>
	Friend WithEvents DACVoltage As System.Windows.Forms.NumericUpDown
	Friend WithEvents Tp25C As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents TXFAIL As System.Windows.Forms.PictureBox
	Friend WithEvents APDCL As System.Windows.Forms.PictureBox
	Friend WithEvents RXLOS As System.Windows.Forms.PictureBox
	Friend WithEvents _Picture6_2 As System.Windows.Forms.PictureBox
	Friend WithEvents _Picture6_1 As System.Windows.Forms.PictureBox
	Friend WithEvents _Picture6_0 As System.Windows.Forms.PictureBox
	Friend WithEvents TXENABLE As System.Windows.Forms.Button
	Friend WithEvents VMUTE As System.Windows.Forms.Button
	Friend WithEvents MPOK As System.Windows.Forms.PictureBox
	Friend WithEvents _Picture6_3 As System.Windows.Forms.PictureBox
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents VPIN As System.Windows.Forms.TextBox
	Friend WithEvents Label64 As System.Windows.Forms.Label
	Friend WithEvents Label63 As System.Windows.Forms.Label
	Friend WithEvents Label62 As System.Windows.Forms.Label
	Friend WithEvents Label61 As System.Windows.Forms.Label
	Friend WithEvents Label60 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents PDLOL As System.Windows.Forms.PictureBox
	Friend WithEvents PFERR As System.Windows.Forms.PictureBox
	Friend WithEvents PSLOL As System.Windows.Forms.PictureBox
	Friend WithEvents EPOK As System.Windows.Forms.PictureBox
	Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents _Label31_1 As System.Windows.Forms.Label
	Friend WithEvents Label35 As System.Windows.Forms.Label
	Friend WithEvents _Label31_0 As System.Windows.Forms.Label
	Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
	Friend WithEvents ADJ3V As System.Windows.Forms.NumericUpDown
	Friend WithEvents VTX As System.Windows.Forms.TextBox
	Friend WithEvents ITX As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
	Friend WithEvents ADJEX As System.Windows.Forms.NumericUpDown
	Friend WithEvents VEX As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
	Friend WithEvents ADJPIN As System.Windows.Forms.NumericUpDown
	Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
	Friend WithEvents VVID As System.Windows.Forms.TextBox
	Friend WithEvents IVID As System.Windows.Forms.TextBox
	Friend WithEvents VRX As System.Windows.Forms.TextBox
	Friend WithEvents IRX As System.Windows.Forms.TextBox
	Friend WithEvents IEX As System.Windows.Forms.TextBox
	Friend WithEvents Label65 As System.Windows.Forms.Label
	Friend WithEvents Label66 As System.Windows.Forms.Label
	Friend WithEvents Label67 As System.Windows.Forms.Label
	Friend WithEvents Label70 As System.Windows.Forms.Label
	Friend WithEvents Label69 As System.Windows.Forms.Label
	Friend WithEvents Label68 As System.Windows.Forms.Label
	Friend WithEvents Label71 As System.Windows.Forms.Label
	Friend WithEvents Label73 As System.Windows.Forms.Label
	Friend WithEvents Label72 As System.Windows.Forms.Label
	''' <summary>
	''' System.Windows.Forms.Timer raises Tick on the UI thread, so the refresh handler can update
	''' these controls directly. The form stops responding while a tick runs, and the next Tick is
	''' not raised until that handler returns.
	''' </summary>
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
