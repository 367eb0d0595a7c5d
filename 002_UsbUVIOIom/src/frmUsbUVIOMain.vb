' Declares part of a Windows Forms window: its designer-generated constructor and disposal, the
' controls it holds, and a few private fields of form state. Dispose frees the component container
' only when Disposing is True, and always passes the call on to the base form. The controls are
' declared WithEvents so Handles clauses in the class can bind to their events.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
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
		' Disposing is True only for an explicit Dispose call, so the container is released then
		' and skipped when the finalizer runs.
		If Disposing Then
			' The container may be Nothing if no components were added to it, so it is checked
			' before use.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form is disposed in both paths, after the container.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _optPort_3 As System.Windows.Forms.RadioButton
	Public WithEvents _optPort_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optPort_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optPort_0 As System.Windows.Forms.RadioButton
	Public WithEvents cmdOutClr As System.Windows.Forms.Button
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents cmdOpen As System.Windows.Forms.Button
	Public WithEvents TimIOM As System.Windows.Forms.Timer
	Public WithEvents _lblIO2_7 As System.Windows.Forms.Label
	Public WithEvents _lblIO2_6 As System.Windows.Forms.Label
	Public WithEvents _lblIO2_5 As System.Windows.Forms.Label
	Public WithEvents _lblIO2_4 As System.Windows.Forms.Label
	Public WithEvents _lblIO2_3 As System.Windows.Forms.Label
	Public WithEvents _lblIO2_2 As System.Windows.Forms.Label
	Public WithEvents _lblIO2_1 As System.Windows.Forms.Label
	Public WithEvents _lblIO2_0 As System.Windows.Forms.Label
	Public WithEvents _lblIO_4 As System.Windows.Forms.Label
	Public WithEvents _lblIO_0 As System.Windows.Forms.Label
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents _lblPt_6 As System.Windows.Forms.Label
	Public WithEvents _lblPt_5 As System.Windows.Forms.Label
	Public WithEvents _lblPt_4 As System.Windows.Forms.Label
	Public WithEvents _Line2_0 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents lblSel As System.Windows.Forms.Label
	Public WithEvents _lblION_3 As System.Windows.Forms.Label
	Public WithEvents _lblION_2 As System.Windows.Forms.Label
	Public WithEvents _lblION_1 As System.Windows.Forms.Label
#End Region 
	''' <summary>
	''' Short field, so it starts at 0 until assigned.
	''' </summary>
	Private SELBD As Short
	''' <summary>
	''' Visual Basic bounds are upper indices, so this is 3 by 5, or 15 Short elements, all starting
	''' at 0.
	''' </summary>
	Private PTNUM(2, 4) As Short
	''' <summary>
	''' Indices run from 0 to 8, giving nine elements, not eight.
	''' </summary>
	Private BlkMonTbl(8) As Short
	''' <summary>
	''' Starts False, the Boolean default.
	''' </summary>
	Private Monf As Boolean
End Class
