<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmUsbUVIOMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmbBtInPIN As System.Windows.Forms.ComboBox
	Public WithEvents cmbBtInBD As System.Windows.Forms.ComboBox
	Public WithEvents cmdBitInp As System.Windows.Forms.Button
	Public WithEvents cmbByteInBD As System.Windows.Forms.ComboBox
	Public WithEvents cmbByteInPIN As System.Windows.Forms.ComboBox
	Public WithEvents cmdByteInp As System.Windows.Forms.Button
	Public WithEvents cmdWordInp As System.Windows.Forms.Button
	Public WithEvents cmbWordInBD As System.Windows.Forms.ComboBox
	Public WithEvents cmbWordInPIN As System.Windows.Forms.ComboBox
	Public WithEvents cmbDWordInPIN As System.Windows.Forms.ComboBox
	Public WithEvents cmbDWordInBD As System.Windows.Forms.ComboBox
	Public WithEvents cmdDWordInp As System.Windows.Forms.Button
	Public WithEvents cmdOutputSingle As System.Windows.Forms.Button
	Public WithEvents cmdDWordOut As System.Windows.Forms.Button
	Public WithEvents cmbDWordBD As System.Windows.Forms.ComboBox
	Public WithEvents cmbDWordPIN As System.Windows.Forms.ComboBox
	Public WithEvents txtDWordDT As System.Windows.Forms.TextBox
	Public WithEvents txtWordDT As System.Windows.Forms.TextBox
	Public WithEvents cmbWordPIN As System.Windows.Forms.ComboBox
	Public WithEvents cmbWordBD As System.Windows.Forms.ComboBox
	Public WithEvents cmdWordOut As System.Windows.Forms.Button
	Public WithEvents txtByteDT As System.Windows.Forms.TextBox
	Public WithEvents cmdStatusVersion As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents cmdTest As System.Windows.Forms.Button
#End Region
	Private SELBD As Short
	Private PTNUM(2, 4) As Short
	Private BlkMonTbl(8) As Short
	Private Monf As Boolean
End Class
