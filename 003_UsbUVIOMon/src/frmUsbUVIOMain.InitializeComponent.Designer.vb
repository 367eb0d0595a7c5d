Partial Class frmUsbUVIOMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsbUVIOMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbBtInPIN = New System.Windows.Forms.ComboBox
        Me.cmbBtInBD = New System.Windows.Forms.ComboBox
        Me.cmdBitInp = New System.Windows.Forms.Button
        Me.cmbByteInBD = New System.Windows.Forms.ComboBox
        Me.cmbByteInPIN = New System.Windows.Forms.ComboBox
        Me.cmdByteInp = New System.Windows.Forms.Button
        Me.cmdWordInp = New System.Windows.Forms.Button
        Me.cmbWordInBD = New System.Windows.Forms.ComboBox
        Me.cmbWordInPIN = New System.Windows.Forms.ComboBox
        Me.cmbDWordInPIN = New System.Windows.Forms.ComboBox
        Me.cmbDWordInBD = New System.Windows.Forms.ComboBox
        Me.cmdDWordInp = New System.Windows.Forms.Button
        Me.cmdOutputSingle = New System.Windows.Forms.Button
        Me.cmdDWordOut = New System.Windows.Forms.Button
        Me.cmbDWordBD = New System.Windows.Forms.ComboBox
        Me.cmbDWordPIN = New System.Windows.Forms.ComboBox
        Me.txtDWordDT = New System.Windows.Forms.TextBox
        Me.txtWordDT = New System.Windows.Forms.TextBox
        Me.cmbWordPIN = New System.Windows.Forms.ComboBox
        Me.cmbWordBD = New System.Windows.Forms.ComboBox
        Me.cmdWordOut = New System.Windows.Forms.Button
        Me.txtByteDT = New System.Windows.Forms.TextBox
        Me.cmdStatusVersion = New System.Windows.Forms.Button
        Me.cmdQinputSingle = New System.Windows.Forms.Button
        Me.cmdInputSingle = New System.Windows.Forms.Button
        Me.cmdBitOff = New System.Windows.Forms.Button
        Me.cmdBitOn = New System.Windows.Forms.Button
        Me.cmdByteOut = New System.Windows.Forms.Button
        Me.cmbBtOffBD = New System.Windows.Forms.ComboBox
        Me.cmbBtOnBD = New System.Windows.Forms.ComboBox
        Me.cmbBytePIN = New System.Windows.Forms.ComboBox
        Me.cmbBtOffPIN = New System.Windows.Forms.ComboBox
        Me.cmbBtOnPIN = New System.Windows.Forms.ComboBox
        Me.cmbByteBD = New System.Windows.Forms.ComboBox
        Me._optPort_3 = New System.Windows.Forms.RadioButton
        Me._optPort_2 = New System.Windows.Forms.RadioButton
        Me._optPort_1 = New System.Windows.Forms.RadioButton
        Me._optPort_0 = New System.Windows.Forms.RadioButton
        Me.cmdOutClr = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.TimIOM = New System.Windows.Forms.Timer(Me.components)
        Me.Line11 = New System.Windows.Forms.Label
        Me.Line10 = New System.Windows.Forms.Label
        Me.Line9 = New System.Windows.Forms.Label
        Me.lblIinSingle = New System.Windows.Forms.Label
        Me.lblBitInDT = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblDWordInDT = New System.Windows.Forms.Label
        Me.lblWordInDT = New System.Windows.Forms.Label
        Me.lblByteInDT = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me._lblIO2_7 = New System.Windows.Forms.Label
        Me._lblIO2_6 = New System.Windows.Forms.Label
        Me._lblIO2_5 = New System.Windows.Forms.Label
        Me._lblIO2_4 = New System.Windows.Forms.Label
        Me._lblIO2_3 = New System.Windows.Forms.Label
        Me._lblIO2_2 = New System.Windows.Forms.Label
        Me._lblIO2_1 = New System.Windows.Forms.Label
        Me._lblIO2_0 = New System.Windows.Forms.Label
        Me._lblIO_4 = New System.Windows.Forms.Label
        Me._lblIO_0 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me._lblION_5 = New System.Windows.Forms.Label
        Me._lblION_4 = New System.Windows.Forms.Label
        Me._Line2_3 = New System.Windows.Forms.Label
        Me._Line2_2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblQinSingle = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me._Line2_1 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me._lblPt_6 = New System.Windows.Forms.Label
        Me._lblPt_5 = New System.Windows.Forms.Label
        Me._lblPt_4 = New System.Windows.Forms.Label
        Me._Line2_0 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblSel = New System.Windows.Forms.Label
        Me._lblION_3 = New System.Windows.Forms.Label
        Me._lblION_2 = New System.Windows.Forms.Label
        Me._lblION_1 = New System.Windows.Forms.Label
        Me._lblION_0 = New System.Windows.Forms.Label
        Me._lblOrder_15 = New System.Windows.Forms.Label
        Me._lblOrder_14 = New System.Windows.Forms.Label
        Me._lblOrder_13 = New System.Windows.Forms.Label
        Me._lblOrder_12 = New System.Windows.Forms.Label
        Me._lblOrder_11 = New System.Windows.Forms.Label
        Me._lblOrder_10 = New System.Windows.Forms.Label
        Me._lblOrder_9 = New System.Windows.Forms.Label
        Me._lblOrder_8 = New System.Windows.Forms.Label
        Me._lblOrder_7 = New System.Windows.Forms.Label
        Me._lblOrder_6 = New System.Windows.Forms.Label
        Me._lblOrder_5 = New System.Windows.Forms.Label
        Me._lblOrder_4 = New System.Windows.Forms.Label
        Me._lblPt_3 = New System.Windows.Forms.Label
        Me.lblConf = New System.Windows.Forms.Label
        Me._lblOrder_3 = New System.Windows.Forms.Label
        Me._lblOrder_2 = New System.Windows.Forms.Label
        Me._lblOrder_1 = New System.Windows.Forms.Label
        Me._lblIO_7 = New System.Windows.Forms.Label
        Me._lblIO_6 = New System.Windows.Forms.Label
        Me._lblIO_5 = New System.Windows.Forms.Label
        Me._lblIO_3 = New System.Windows.Forms.Label
        Me._lblIO_2 = New System.Windows.Forms.Label
        Me._lblIO_1 = New System.Windows.Forms.Label
        Me._lblOrder_0 = New System.Windows.Forms.Label
        Me.Line2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblIO = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblIO2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblION = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblOrder = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPt = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.optPort = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdTest = New System.Windows.Forms.Button
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIO2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblION, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbBtInPIN
        '
        Me.cmbBtInPIN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtInPIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtInPIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtInPIN.Location = New System.Drawing.Point(448, 341)
        Me.cmbBtInPIN.Name = "cmbBtInPIN"
        Me.cmbBtInPIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtInPIN.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtInPIN.TabIndex = 101
        Me.cmbBtInPIN.Text = "1"
        '
        'cmbBtInBD
        '
        Me.cmbBtInBD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtInBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtInBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtInBD.Location = New System.Drawing.Point(400, 341)
        Me.cmbBtInBD.Name = "cmbBtInBD"
        Me.cmbBtInBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtInBD.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtInBD.TabIndex = 100
        Me.cmbBtInBD.Text = "1"
        '
        'cmdBitInp
        '
        Me.cmdBitInp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitInp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitInp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitInp.Location = New System.Drawing.Point(320, 341)
        Me.cmdBitInp.Name = "cmdBitInp"
        Me.cmdBitInp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitInp.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitInp.TabIndex = 99
        Me.cmdBitInp.Text = "Bit 入力"
        Me.cmdBitInp.UseVisualStyleBackColor = False
        '
        'cmbByteInBD
        '
        Me.cmbByteInBD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbByteInBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbByteInBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbByteInBD.Location = New System.Drawing.Point(400, 253)
        Me.cmbByteInBD.Name = "cmbByteInBD"
        Me.cmbByteInBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbByteInBD.Size = New System.Drawing.Size(41, 20)
        Me.cmbByteInBD.TabIndex = 95
        Me.cmbByteInBD.Text = "1"
        '
        'cmbByteInPIN
        '
        Me.cmbByteInPIN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbByteInPIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbByteInPIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbByteInPIN.Location = New System.Drawing.Point(448, 253)
        Me.cmbByteInPIN.Name = "cmbByteInPIN"
        Me.cmbByteInPIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbByteInPIN.Size = New System.Drawing.Size(81, 20)
        Me.cmbByteInPIN.TabIndex = 94
        Me.cmbByteInPIN.Text = "IN57_64"
        '
        'cmdByteInp
        '
        Me.cmdByteInp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdByteInp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdByteInp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdByteInp.Location = New System.Drawing.Point(320, 253)
        Me.cmdByteInp.Name = "cmdByteInp"
        Me.cmdByteInp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdByteInp.Size = New System.Drawing.Size(73, 20)
        Me.cmdByteInp.TabIndex = 93
        Me.cmdByteInp.Text = "バイト入力"
        Me.cmdByteInp.UseVisualStyleBackColor = False
        '
        'cmdWordInp
        '
        Me.cmdWordInp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWordInp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWordInp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWordInp.Location = New System.Drawing.Point(320, 280)
        Me.cmdWordInp.Name = "cmdWordInp"
        Me.cmdWordInp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWordInp.Size = New System.Drawing.Size(73, 20)
        Me.cmdWordInp.TabIndex = 92
        Me.cmdWordInp.Text = "ワード入力"
        Me.cmdWordInp.UseVisualStyleBackColor = False
        '
        'cmbWordInBD
        '
        Me.cmbWordInBD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbWordInBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbWordInBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbWordInBD.Location = New System.Drawing.Point(400, 280)
        Me.cmbWordInBD.Name = "cmbWordInBD"
        Me.cmbWordInBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbWordInBD.Size = New System.Drawing.Size(41, 20)
        Me.cmbWordInBD.TabIndex = 91
        Me.cmbWordInBD.Text = "1"
        '
        'cmbWordInPIN
        '
        Me.cmbWordInPIN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbWordInPIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbWordInPIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbWordInPIN.Location = New System.Drawing.Point(448, 280)
        Me.cmbWordInPIN.Name = "cmbWordInPIN"
        Me.cmbWordInPIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbWordInPIN.Size = New System.Drawing.Size(81, 20)
        Me.cmbWordInPIN.TabIndex = 90
        Me.cmbWordInPIN.Text = "IN17_32"
        '
        'cmbDWordInPIN
        '
        Me.cmbDWordInPIN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDWordInPIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDWordInPIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDWordInPIN.Location = New System.Drawing.Point(448, 312)
        Me.cmbDWordInPIN.Name = "cmbDWordInPIN"
        Me.cmbDWordInPIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDWordInPIN.Size = New System.Drawing.Size(81, 20)
        Me.cmbDWordInPIN.TabIndex = 89
        Me.cmbDWordInPIN.Text = "IN33_64"
        '
        'cmbDWordInBD
        '
        Me.cmbDWordInBD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDWordInBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDWordInBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDWordInBD.Location = New System.Drawing.Point(400, 312)
        Me.cmbDWordInBD.Name = "cmbDWordInBD"
        Me.cmbDWordInBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDWordInBD.Size = New System.Drawing.Size(41, 20)
        Me.cmbDWordInBD.TabIndex = 88
        Me.cmbDWordInBD.Text = "1"
        '
        'cmdDWordInp
        '
        Me.cmdDWordInp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDWordInp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDWordInp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDWordInp.Location = New System.Drawing.Point(320, 312)
        Me.cmdDWordInp.Name = "cmdDWordInp"
        Me.cmdDWordInp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDWordInp.Size = New System.Drawing.Size(73, 20)
        Me.cmdDWordInp.TabIndex = 87
        Me.cmdDWordInp.Text = "DWord入力"
        Me.cmdDWordInp.UseVisualStyleBackColor = False
        '
        'cmdOutputSingle
        '
        Me.cmdOutputSingle.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOutputSingle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOutputSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOutputSingle.Location = New System.Drawing.Point(16, 392)
        Me.cmdOutputSingle.Name = "cmdOutputSingle"
        Me.cmdOutputSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOutputSingle.Size = New System.Drawing.Size(161, 20)
        Me.cmdOutputSingle.TabIndex = 85
        Me.cmdOutputSingle.Text = "単点出力サンプル"
        Me.cmdOutputSingle.UseVisualStyleBackColor = False
        '
        'cmdDWordOut
        '
        Me.cmdDWordOut.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDWordOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDWordOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDWordOut.Location = New System.Drawing.Point(16, 312)
        Me.cmdDWordOut.Name = "cmdDWordOut"
        Me.cmdDWordOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDWordOut.Size = New System.Drawing.Size(73, 20)
        Me.cmdDWordOut.TabIndex = 84
        Me.cmdDWordOut.Text = "DWord出力"
        Me.cmdDWordOut.UseVisualStyleBackColor = False
        '
        'cmbDWordBD
        '
        Me.cmbDWordBD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDWordBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDWordBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDWordBD.Location = New System.Drawing.Point(96, 312)
        Me.cmbDWordBD.Name = "cmbDWordBD"
        Me.cmbDWordBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDWordBD.Size = New System.Drawing.Size(41, 20)
        Me.cmbDWordBD.TabIndex = 83
        Me.cmbDWordBD.Text = "1"
        '
        'cmbDWordPIN
        '
        Me.cmbDWordPIN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDWordPIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDWordPIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDWordPIN.Location = New System.Drawing.Point(144, 312)
        Me.cmbDWordPIN.Name = "cmbDWordPIN"
        Me.cmbDWordPIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDWordPIN.Size = New System.Drawing.Size(81, 20)
        Me.cmbDWordPIN.TabIndex = 82
        Me.cmbDWordPIN.Text = "OUT33_64"
        '
        'txtDWordDT
        '
        Me.txtDWordDT.AcceptsReturn = True
        Me.txtDWordDT.BackColor = System.Drawing.SystemColors.Window
        Me.txtDWordDT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDWordDT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDWordDT.Location = New System.Drawing.Point(232, 312)
        Me.txtDWordDT.MaxLength = 0
        Me.txtDWordDT.Name = "txtDWordDT"
        Me.txtDWordDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDWordDT.Size = New System.Drawing.Size(73, 19)
        Me.txtDWordDT.TabIndex = 81
        Me.txtDWordDT.Text = "ABCD1234"
        '
        'txtWordDT
        '
        Me.txtWordDT.AcceptsReturn = True
        Me.txtWordDT.BackColor = System.Drawing.SystemColors.Window
        Me.txtWordDT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWordDT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWordDT.Location = New System.Drawing.Point(232, 280)
        Me.txtWordDT.MaxLength = 0
        Me.txtWordDT.Name = "txtWordDT"
        Me.txtWordDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWordDT.Size = New System.Drawing.Size(41, 19)
        Me.txtWordDT.TabIndex = 80
        Me.txtWordDT.Text = "6C93"
        '
        'cmbWordPIN
        '
        Me.cmbWordPIN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbWordPIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbWordPIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbWordPIN.Location = New System.Drawing.Point(144, 280)
        Me.cmbWordPIN.Name = "cmbWordPIN"
        Me.cmbWordPIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbWordPIN.Size = New System.Drawing.Size(81, 20)
        Me.cmbWordPIN.TabIndex = 79
        Me.cmbWordPIN.Text = "OUT17_32"
        '
        'cmbWordBD
        '
        Me.cmbWordBD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbWordBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbWordBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbWordBD.Location = New System.Drawing.Point(96, 280)
        Me.cmbWordBD.Name = "cmbWordBD"
        Me.cmbWordBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbWordBD.Size = New System.Drawing.Size(41, 20)
        Me.cmbWordBD.TabIndex = 78
        Me.cmbWordBD.Text = "1"
        '
        'cmdWordOut
        '
        Me.cmdWordOut.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWordOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWordOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWordOut.Location = New System.Drawing.Point(16, 280)
        Me.cmdWordOut.Name = "cmdWordOut"
        Me.cmdWordOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWordOut.Size = New System.Drawing.Size(73, 20)
        Me.cmdWordOut.TabIndex = 77
        Me.cmdWordOut.Text = "ワード出力"
        Me.cmdWordOut.UseVisualStyleBackColor = False
        '
        'txtByteDT
        '
        Me.txtByteDT.AcceptsReturn = True
        Me.txtByteDT.BackColor = System.Drawing.SystemColors.Window
        Me.txtByteDT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtByteDT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtByteDT.Location = New System.Drawing.Point(232, 253)
        Me.txtByteDT.MaxLength = 0
        Me.txtByteDT.Name = "txtByteDT"
        Me.txtByteDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtByteDT.Size = New System.Drawing.Size(25, 19)
        Me.txtByteDT.TabIndex = 75
        Me.txtByteDT.Text = "5A"
        '
        'cmdStatusVersion
        '
        Me.cmdStatusVersion.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatusVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStatusVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStatusVersion.Location = New System.Drawing.Point(80, 440)
        Me.cmdStatusVersion.Name = "cmdStatusVersion"
        Me.cmdStatusVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStatusVersion.Size = New System.Drawing.Size(249, 20)
        Me.cmdStatusVersion.TabIndex = 66
        Me.cmdStatusVersion.Text = "I/O基板実装状況とファームウェアバージョン"
        Me.cmdStatusVersion.UseVisualStyleBackColor = False
        '
        'cmdQinputSingle
        '
        Me.cmdQinputSingle.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQinputSingle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQinputSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQinputSingle.Location = New System.Drawing.Point(320, 392)
        Me.cmdQinputSingle.Name = "cmdQinputSingle"
        Me.cmdQinputSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQinputSingle.Size = New System.Drawing.Size(161, 20)
        Me.cmdQinputSingle.TabIndex = 64
        Me.cmdQinputSingle.Text = "単点出力記録入力サンプル"
        Me.cmdQinputSingle.UseVisualStyleBackColor = False
        '
        'cmdInputSingle
        '
        Me.cmdInputSingle.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInputSingle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInputSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInputSingle.Location = New System.Drawing.Point(320, 368)
        Me.cmdInputSingle.Name = "cmdInputSingle"
        Me.cmdInputSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInputSingle.Size = New System.Drawing.Size(161, 20)
        Me.cmdInputSingle.TabIndex = 63
        Me.cmdInputSingle.Text = "単点入力サンプル"
        Me.cmdInputSingle.UseVisualStyleBackColor = False
        '
        'cmdBitOff
        '
        Me.cmdBitOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOff.Location = New System.Drawing.Point(16, 365)
        Me.cmdBitOff.Name = "cmdBitOff"
        Me.cmdBitOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOff.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOff.TabIndex = 62
        Me.cmdBitOff.Text = "Bit OFF"
        Me.cmdBitOff.UseVisualStyleBackColor = False
        '
        'cmdBitOn
        '
        Me.cmdBitOn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOn.Location = New System.Drawing.Point(16, 341)
        Me.cmdBitOn.Name = "cmdBitOn"
        Me.cmdBitOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOn.Size = New System.Drawing.Size(73, 20)
        Me.cmdBitOn.TabIndex = 61
        Me.cmdBitOn.Text = "Bit ON"
        Me.cmdBitOn.UseVisualStyleBackColor = False
        '
        'cmdByteOut
        '
        Me.cmdByteOut.BackColor = System.Drawing.SystemColors.Control
        Me.cmdByteOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdByteOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdByteOut.Location = New System.Drawing.Point(16, 253)
        Me.cmdByteOut.Name = "cmdByteOut"
        Me.cmdByteOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdByteOut.Size = New System.Drawing.Size(73, 20)
        Me.cmdByteOut.TabIndex = 60
        Me.cmdByteOut.Text = "バイト出力"
        Me.cmdByteOut.UseVisualStyleBackColor = False
        '
        'cmbBtOffBD
        '
        Me.cmbBtOffBD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffBD.Location = New System.Drawing.Point(96, 365)
        Me.cmbBtOffBD.Name = "cmbBtOffBD"
        Me.cmbBtOffBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffBD.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffBD.TabIndex = 57
        Me.cmbBtOffBD.Text = "1"
        '
        'cmbBtOnBD
        '
        Me.cmbBtOnBD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnBD.Location = New System.Drawing.Point(96, 341)
        Me.cmbBtOnBD.Name = "cmbBtOnBD"
        Me.cmbBtOnBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnBD.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnBD.TabIndex = 56
        Me.cmbBtOnBD.Text = "1"
        '
        'cmbBytePIN
        '
        Me.cmbBytePIN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBytePIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBytePIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBytePIN.Location = New System.Drawing.Point(144, 253)
        Me.cmbBytePIN.Name = "cmbBytePIN"
        Me.cmbBytePIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBytePIN.Size = New System.Drawing.Size(81, 20)
        Me.cmbBytePIN.TabIndex = 55
        Me.cmbBytePIN.Text = "OUT57_64"
        '
        'cmbBtOffPIN
        '
        Me.cmbBtOffPIN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOffPIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOffPIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOffPIN.Location = New System.Drawing.Point(144, 365)
        Me.cmbBtOffPIN.Name = "cmbBtOffPIN"
        Me.cmbBtOffPIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOffPIN.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOffPIN.TabIndex = 54
        Me.cmbBtOffPIN.Text = "1"
        '
        'cmbBtOnPIN
        '
        Me.cmbBtOnPIN.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBtOnPIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBtOnPIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBtOnPIN.Location = New System.Drawing.Point(144, 341)
        Me.cmbBtOnPIN.Name = "cmbBtOnPIN"
        Me.cmbBtOnPIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBtOnPIN.Size = New System.Drawing.Size(41, 20)
        Me.cmbBtOnPIN.TabIndex = 53
        Me.cmbBtOnPIN.Text = "1"
        '
        'cmbByteBD
        '
        Me.cmbByteBD.BackColor = System.Drawing.SystemColors.Window
        Me.cmbByteBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbByteBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbByteBD.Location = New System.Drawing.Point(96, 253)
        Me.cmbByteBD.Name = "cmbByteBD"
        Me.cmbByteBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbByteBD.Size = New System.Drawing.Size(41, 20)
        Me.cmbByteBD.TabIndex = 52
        Me.cmbByteBD.Text = "1"
        '
        '_optPort_3
        '
        Me._optPort_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_3, CType(3, Short))
        Me._optPort_3.Location = New System.Drawing.Point(352, 168)
        Me._optPort_3.Name = "_optPort_3"
        Me._optPort_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_3.Size = New System.Drawing.Size(17, 17)
        Me._optPort_3.TabIndex = 27
        Me._optPort_3.TabStop = True
        Me._optPort_3.Text = "Option1"
        Me._optPort_3.UseVisualStyleBackColor = False
        '
        '_optPort_2
        '
        Me._optPort_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_2, CType(2, Short))
        Me._optPort_2.Location = New System.Drawing.Point(312, 168)
        Me._optPort_2.Name = "_optPort_2"
        Me._optPort_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_2.Size = New System.Drawing.Size(17, 17)
        Me._optPort_2.TabIndex = 26
        Me._optPort_2.TabStop = True
        Me._optPort_2.Text = "Option1"
        Me._optPort_2.UseVisualStyleBackColor = False
        '
        '_optPort_1
        '
        Me._optPort_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_1, CType(1, Short))
        Me._optPort_1.Location = New System.Drawing.Point(272, 168)
        Me._optPort_1.Name = "_optPort_1"
        Me._optPort_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_1.Size = New System.Drawing.Size(17, 17)
        Me._optPort_1.TabIndex = 25
        Me._optPort_1.TabStop = True
        Me._optPort_1.Text = "Option1"
        Me._optPort_1.UseVisualStyleBackColor = False
        '
        '_optPort_0
        '
        Me._optPort_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_0, CType(0, Short))
        Me._optPort_0.Location = New System.Drawing.Point(232, 168)
        Me._optPort_0.Name = "_optPort_0"
        Me._optPort_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optPort_0.Size = New System.Drawing.Size(17, 17)
        Me._optPort_0.TabIndex = 24
        Me._optPort_0.TabStop = True
        Me._optPort_0.Text = "Option1"
        Me._optPort_0.UseVisualStyleBackColor = False
        '
        'cmdOutClr
        '
        Me.cmdOutClr.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOutClr.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOutClr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOutClr.Location = New System.Drawing.Point(392, 155)
        Me.cmdOutClr.Name = "cmdOutClr"
        Me.cmdOutClr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOutClr.Size = New System.Drawing.Size(81, 33)
        Me.cmdOutClr.TabIndex = 22
        Me.cmdOutClr.Text = "All Out Clr"
        Me.cmdOutClr.UseVisualStyleBackColor = False
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Location = New System.Drawing.Point(448, 8)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(67, 24)
        Me.cmdClose.TabIndex = 21
        Me.cmdClose.Text = "Close(&C)"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdOpen
        '
        Me.cmdOpen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOpen.Location = New System.Drawing.Point(344, 8)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOpen.Size = New System.Drawing.Size(67, 24)
        Me.cmdOpen.TabIndex = 0
        Me.cmdOpen.Text = "Open(&O)"
        Me.cmdOpen.UseVisualStyleBackColor = False
        '
        'TimIOM
        '
        Me.TimIOM.Enabled = True
        '
        'Line11
        '
        Me.Line11.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line11.Location = New System.Drawing.Point(528, 376)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(1, 24)
        Me.Line11.TabIndex = 102
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line10.Location = New System.Drawing.Point(520, 400)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(8, 1)
        Me.Line10.TabIndex = 103
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Location = New System.Drawing.Point(520, 376)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(8, 1)
        Me.Line9.TabIndex = 104
        '
        'lblIinSingle
        '
        Me.lblIinSingle.BackColor = System.Drawing.Color.White
        Me.lblIinSingle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIinSingle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIinSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIinSingle.Location = New System.Drawing.Point(488, 368)
        Me.lblIinSingle.Name = "lblIinSingle"
        Me.lblIinSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIinSingle.Size = New System.Drawing.Size(25, 20)
        Me.lblIinSingle.TabIndex = 107
        Me.lblIinSingle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBitInDT
        '
        Me.lblBitInDT.BackColor = System.Drawing.Color.White
        Me.lblBitInDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBitInDT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBitInDT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBitInDT.Location = New System.Drawing.Point(496, 341)
        Me.lblBitInDT.Name = "lblBitInDT"
        Me.lblBitInDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBitInDT.Size = New System.Drawing.Size(17, 20)
        Me.lblBitInDT.TabIndex = 106
        Me.lblBitInDT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(536, 347)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(73, 73)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "基板1のIN9からIN14までの6個のPIN入力(上)と出力記録(下)を読み出します"
        '
        'lblDWordInDT
        '
        Me.lblDWordInDT.BackColor = System.Drawing.Color.White
        Me.lblDWordInDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDWordInDT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDWordInDT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDWordInDT.Location = New System.Drawing.Point(536, 312)
        Me.lblDWordInDT.Name = "lblDWordInDT"
        Me.lblDWordInDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDWordInDT.Size = New System.Drawing.Size(73, 20)
        Me.lblDWordInDT.TabIndex = 104
        Me.lblDWordInDT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWordInDT
        '
        Me.lblWordInDT.BackColor = System.Drawing.Color.White
        Me.lblWordInDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWordInDT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWordInDT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWordInDT.Location = New System.Drawing.Point(536, 280)
        Me.lblWordInDT.Name = "lblWordInDT"
        Me.lblWordInDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWordInDT.Size = New System.Drawing.Size(41, 20)
        Me.lblWordInDT.TabIndex = 103
        Me.lblWordInDT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblByteInDT
        '
        Me.lblByteInDT.BackColor = System.Drawing.Color.White
        Me.lblByteInDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblByteInDT.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblByteInDT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblByteInDT.Location = New System.Drawing.Point(536, 253)
        Me.lblByteInDT.Name = "lblByteInDT"
        Me.lblByteInDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblByteInDT.Size = New System.Drawing.Size(25, 20)
        Me.lblByteInDT.TabIndex = 102
        Me.lblByteInDT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(400, 232)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(49, 17)
        Me.Label18.TabIndex = 98
        Me.Label18.Text = "BOARD"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(536, 232)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(73, 17)
        Me.Label17.TabIndex = 97
        Me.Label17.Text = "DATA (HEX)"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(456, 232)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(65, 17)
        Me.Label16.TabIndex = 96
        Me.Label16.Text = "INPUT  PIN"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line1.Location = New System.Drawing.Point(312, 240)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 168)
        Me.Line1.TabIndex = 108
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(200, 360)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(97, 49)
        Me.Label7.TabIndex = 86
        Me.Label7.Text = "基板1のOUT9からOUT14までの6個のPINに'100111'を出力します"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(160, 232)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(66, 17)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "OUT  PIN"
        '
        '_lblIO2_7
        '
        Me._lblIO2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO2_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO2_7.ForeColor = System.Drawing.Color.Lime
        Me.lblIO2.SetIndex(Me._lblIO2_7, CType(7, Short))
        Me._lblIO2_7.Location = New System.Drawing.Point(504, 117)
        Me._lblIO2_7.Name = "_lblIO2_7"
        Me._lblIO2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO2_7.Size = New System.Drawing.Size(89, 17)
        Me._lblIO2_7.TabIndex = 20
        Me._lblIO2_7.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO2_6
        '
        Me._lblIO2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO2_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO2_6.ForeColor = System.Drawing.Color.Lime
        Me.lblIO2.SetIndex(Me._lblIO2_6, CType(6, Short))
        Me._lblIO2_6.Location = New System.Drawing.Point(504, 101)
        Me._lblIO2_6.Name = "_lblIO2_6"
        Me._lblIO2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO2_6.Size = New System.Drawing.Size(89, 17)
        Me._lblIO2_6.TabIndex = 19
        Me._lblIO2_6.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO2_5
        '
        Me._lblIO2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO2_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO2_5.ForeColor = System.Drawing.Color.Lime
        Me.lblIO2.SetIndex(Me._lblIO2_5, CType(5, Short))
        Me._lblIO2_5.Location = New System.Drawing.Point(504, 85)
        Me._lblIO2_5.Name = "_lblIO2_5"
        Me._lblIO2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO2_5.Size = New System.Drawing.Size(89, 17)
        Me._lblIO2_5.TabIndex = 18
        Me._lblIO2_5.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO2_4
        '
        Me._lblIO2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO2_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO2_4.ForeColor = System.Drawing.Color.Lime
        Me.lblIO2.SetIndex(Me._lblIO2_4, CType(4, Short))
        Me._lblIO2_4.Location = New System.Drawing.Point(504, 69)
        Me._lblIO2_4.Name = "_lblIO2_4"
        Me._lblIO2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO2_4.Size = New System.Drawing.Size(89, 17)
        Me._lblIO2_4.TabIndex = 17
        Me._lblIO2_4.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO2_3
        '
        Me._lblIO2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO2_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO2_3.ForeColor = System.Drawing.Color.Lime
        Me.lblIO2.SetIndex(Me._lblIO2_3, CType(3, Short))
        Me._lblIO2_3.Location = New System.Drawing.Point(360, 117)
        Me._lblIO2_3.Name = "_lblIO2_3"
        Me._lblIO2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO2_3.Size = New System.Drawing.Size(89, 17)
        Me._lblIO2_3.TabIndex = 16
        Me._lblIO2_3.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO2_2
        '
        Me._lblIO2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO2_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO2_2.ForeColor = System.Drawing.Color.Lime
        Me.lblIO2.SetIndex(Me._lblIO2_2, CType(2, Short))
        Me._lblIO2_2.Location = New System.Drawing.Point(360, 101)
        Me._lblIO2_2.Name = "_lblIO2_2"
        Me._lblIO2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO2_2.Size = New System.Drawing.Size(89, 17)
        Me._lblIO2_2.TabIndex = 15
        Me._lblIO2_2.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO2_1
        '
        Me._lblIO2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO2_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO2_1.ForeColor = System.Drawing.Color.Lime
        Me.lblIO2.SetIndex(Me._lblIO2_1, CType(1, Short))
        Me._lblIO2_1.Location = New System.Drawing.Point(360, 85)
        Me._lblIO2_1.Name = "_lblIO2_1"
        Me._lblIO2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO2_1.Size = New System.Drawing.Size(89, 17)
        Me._lblIO2_1.TabIndex = 14
        Me._lblIO2_1.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO2_0
        '
        Me._lblIO2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO2_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO2_0.ForeColor = System.Drawing.Color.Lime
        Me.lblIO2.SetIndex(Me._lblIO2_0, CType(0, Short))
        Me._lblIO2_0.Location = New System.Drawing.Point(360, 69)
        Me._lblIO2_0.Name = "_lblIO2_0"
        Me._lblIO2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO2_0.Size = New System.Drawing.Size(89, 17)
        Me._lblIO2_0.TabIndex = 13
        Me._lblIO2_0.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO_4
        '
        Me._lblIO_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO_4.ForeColor = System.Drawing.Color.Lime
        Me.lblIO.SetIndex(Me._lblIO_4, CType(4, Short))
        Me._lblIO_4.Location = New System.Drawing.Point(208, 69)
        Me._lblIO_4.Name = "_lblIO_4"
        Me._lblIO_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO_4.Size = New System.Drawing.Size(89, 17)
        Me._lblIO_4.TabIndex = 6
        Me._lblIO_4.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO_0
        '
        Me._lblIO_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO_0.ForeColor = System.Drawing.Color.Lime
        Me.lblIO.SetIndex(Me._lblIO_0, CType(0, Short))
        Me._lblIO_0.Location = New System.Drawing.Point(64, 69)
        Me._lblIO_0.Name = "_lblIO_0"
        Me._lblIO_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO_0.Size = New System.Drawing.Size(89, 17)
        Me._lblIO_0.TabIndex = 1
        Me._lblIO_0.Text = " 1 1 1 1 1 1 1 1"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(32, 446)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(42, 17)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "INFO"
        '
        '_lblION_5
        '
        Me._lblION_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_5.ForeColor = System.Drawing.Color.Blue
        Me.lblION.SetIndex(Me._lblION_5, CType(5, Short))
        Me._lblION_5.Location = New System.Drawing.Point(344, 232)
        Me._lblION_5.Name = "_lblION_5"
        Me._lblION_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_5.Size = New System.Drawing.Size(25, 17)
        Me._lblION_5.TabIndex = 73
        Me._lblION_5.Text = "I N"
        '
        '_lblION_4
        '
        Me._lblION_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_4.ForeColor = System.Drawing.Color.Red
        Me.lblION.SetIndex(Me._lblION_4, CType(4, Short))
        Me._lblION_4.Location = New System.Drawing.Point(40, 232)
        Me._lblION_4.Name = "_lblION_4"
        Me._lblION_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_4.Size = New System.Drawing.Size(35, 17)
        Me._lblION_4.TabIndex = 72
        Me._lblION_4.Text = "OUT"
        '
        '_Line2_3
        '
        Me._Line2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.SetIndex(Me._Line2_3, CType(3, Short))
        Me._Line2_3.Location = New System.Drawing.Point(24, 424)
        Me._Line2_3.Name = "_Line2_3"
        Me._Line2_3.Size = New System.Drawing.Size(352, 1)
        Me._Line2_3.TabIndex = 112
        '
        '_Line2_2
        '
        Me._Line2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.SetIndex(Me._Line2_2, CType(2, Short))
        Me._Line2_2.Location = New System.Drawing.Point(376, 424)
        Me._Line2_2.Name = "_Line2_2"
        Me._Line2_2.Size = New System.Drawing.Size(216, 1)
        Me._Line2_2.TabIndex = 113
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(40, 208)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(529, 25)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "アプリケーションに組み込むときのサンプルです、対応コードをご覧ください"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.White
        Me.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Location = New System.Drawing.Point(472, 440)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.Size = New System.Drawing.Size(121, 20)
        Me.lblVersion.TabIndex = 68
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(424, 445)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(49, 17)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "Version"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(344, 445)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(39, 17)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "Status"
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.White
        Me.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus.Location = New System.Drawing.Point(384, 440)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatus.Size = New System.Drawing.Size(33, 20)
        Me.lblStatus.TabIndex = 67
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblQinSingle
        '
        Me.lblQinSingle.BackColor = System.Drawing.Color.White
        Me.lblQinSingle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQinSingle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQinSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQinSingle.Location = New System.Drawing.Point(488, 392)
        Me.lblQinSingle.Name = "lblQinSingle"
        Me.lblQinSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQinSingle.Size = New System.Drawing.Size(25, 20)
        Me.lblQinSingle.TabIndex = 65
        Me.lblQinSingle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(232, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(73, 17)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "DATA (HEX)"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(96, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(49, 17)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "BOARD"
        '
        '_Line2_1
        '
        Me._Line2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.SetIndex(Me._Line2_1, CType(1, Short))
        Me._Line2_1.Location = New System.Drawing.Point(16, 200)
        Me._Line2_1.Name = "_Line2_1"
        Me._Line2_1.Size = New System.Drawing.Size(576, 1)
        Me._Line2_1.TabIndex = 114
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(96, 168)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(137, 25)
        Me.Label50.TabIndex = 51
        Me.Label50.Text = "for Monitor   -->"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(152, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(145, 19)
        Me.Label29.TabIndex = 50
        Me.Label29.Text = "RENTANIX USB-UNIV-IO"
        '
        '_lblPt_6
        '
        Me._lblPt_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_6, CType(6, Short))
        Me._lblPt_6.Location = New System.Drawing.Point(224, 152)
        Me._lblPt_6.Name = "_lblPt_6"
        Me._lblPt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_6.Size = New System.Drawing.Size(30, 17)
        Me._lblPt_6.TabIndex = 49
        Me._lblPt_6.Text = "1, 2"
        '
        '_lblPt_5
        '
        Me._lblPt_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_5, CType(5, Short))
        Me._lblPt_5.Location = New System.Drawing.Point(266, 152)
        Me._lblPt_5.Name = "_lblPt_5"
        Me._lblPt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_5.Size = New System.Drawing.Size(34, 17)
        Me._lblPt_5.TabIndex = 48
        Me._lblPt_5.Text = "3, 4"
        '
        '_lblPt_4
        '
        Me._lblPt_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_4, CType(4, Short))
        Me._lblPt_4.Location = New System.Drawing.Point(306, 152)
        Me._lblPt_4.Name = "_lblPt_4"
        Me._lblPt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_4.Size = New System.Drawing.Size(34, 17)
        Me._lblPt_4.TabIndex = 47
        Me._lblPt_4.Text = "5, 6"
        '
        '_Line2_0
        '
        Me._Line2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.SetIndex(Me._Line2_0, CType(0, Short))
        Me._Line2_0.Location = New System.Drawing.Point(16, 40)
        Me._Line2_0.Name = "_Line2_0"
        Me._Line2_0.Size = New System.Drawing.Size(576, 1)
        Me._Line2_0.TabIndex = 115
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(32, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(105, 25)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Target USB  ："
        '
        'lblSel
        '
        Me.lblSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSel.Location = New System.Drawing.Point(32, 155)
        Me.lblSel.Name = "lblSel"
        Me.lblSel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSel.Size = New System.Drawing.Size(145, 17)
        Me.lblSel.TabIndex = 45
        Me.lblSel.Text = "Select Board Group"
        '
        '_lblION_3
        '
        Me._lblION_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblION.SetIndex(Me._lblION_3, CType(3, Short))
        Me._lblION_3.Location = New System.Drawing.Point(512, 53)
        Me._lblION_3.Name = "_lblION_3"
        Me._lblION_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_3.Size = New System.Drawing.Size(81, 17)
        Me._lblION_3.TabIndex = 44
        Me._lblION_3.Text = "I/O Board2"
        '
        '_lblION_2
        '
        Me._lblION_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblION.SetIndex(Me._lblION_2, CType(2, Short))
        Me._lblION_2.Location = New System.Drawing.Point(368, 53)
        Me._lblION_2.Name = "_lblION_2"
        Me._lblION_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_2.Size = New System.Drawing.Size(81, 17)
        Me._lblION_2.TabIndex = 43
        Me._lblION_2.Text = "I/O Board2"
        '
        '_lblION_1
        '
        Me._lblION_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblION.SetIndex(Me._lblION_1, CType(1, Short))
        Me._lblION_1.Location = New System.Drawing.Point(216, 53)
        Me._lblION_1.Name = "_lblION_1"
        Me._lblION_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_1.Size = New System.Drawing.Size(89, 17)
        Me._lblION_1.TabIndex = 42
        Me._lblION_1.Text = "I/O Board1"
        '
        '_lblION_0
        '
        Me._lblION_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblION_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblION_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblION_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblION.SetIndex(Me._lblION_0, CType(0, Short))
        Me._lblION_0.Location = New System.Drawing.Point(72, 53)
        Me._lblION_0.Name = "_lblION_0"
        Me._lblION_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblION_0.Size = New System.Drawing.Size(73, 17)
        Me._lblION_0.TabIndex = 41
        Me._lblION_0.Text = "I/O Board1"
        '
        '_lblOrder_15
        '
        Me._lblOrder_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_15, CType(15, Short))
        Me._lblOrder_15.Location = New System.Drawing.Point(456, 72)
        Me._lblOrder_15.Name = "_lblOrder_15"
        Me._lblOrder_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_15.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_15.TabIndex = 40
        Me._lblOrder_15.Text = "33-40"
        '
        '_lblOrder_14
        '
        Me._lblOrder_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_14, CType(14, Short))
        Me._lblOrder_14.Location = New System.Drawing.Point(456, 88)
        Me._lblOrder_14.Name = "_lblOrder_14"
        Me._lblOrder_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_14.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_14.TabIndex = 39
        Me._lblOrder_14.Text = "41-48"
        '
        '_lblOrder_13
        '
        Me._lblOrder_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_13, CType(13, Short))
        Me._lblOrder_13.Location = New System.Drawing.Point(456, 104)
        Me._lblOrder_13.Name = "_lblOrder_13"
        Me._lblOrder_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_13.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_13.TabIndex = 38
        Me._lblOrder_13.Text = "49-56"
        '
        '_lblOrder_12
        '
        Me._lblOrder_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_12, CType(12, Short))
        Me._lblOrder_12.Location = New System.Drawing.Point(456, 120)
        Me._lblOrder_12.Name = "_lblOrder_12"
        Me._lblOrder_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_12.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_12.TabIndex = 37
        Me._lblOrder_12.Text = "57-64"
        '
        '_lblOrder_11
        '
        Me._lblOrder_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_11, CType(11, Short))
        Me._lblOrder_11.Location = New System.Drawing.Point(328, 72)
        Me._lblOrder_11.Name = "_lblOrder_11"
        Me._lblOrder_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_11.Size = New System.Drawing.Size(33, 17)
        Me._lblOrder_11.TabIndex = 36
        Me._lblOrder_11.Text = "1-8"
        '
        '_lblOrder_10
        '
        Me._lblOrder_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_10, CType(10, Short))
        Me._lblOrder_10.Location = New System.Drawing.Point(320, 88)
        Me._lblOrder_10.Name = "_lblOrder_10"
        Me._lblOrder_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_10.Size = New System.Drawing.Size(41, 17)
        Me._lblOrder_10.TabIndex = 35
        Me._lblOrder_10.Text = "9-16"
        '
        '_lblOrder_9
        '
        Me._lblOrder_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_9, CType(9, Short))
        Me._lblOrder_9.Location = New System.Drawing.Point(312, 104)
        Me._lblOrder_9.Name = "_lblOrder_9"
        Me._lblOrder_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_9.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_9.TabIndex = 34
        Me._lblOrder_9.Text = "17-24"
        '
        '_lblOrder_8
        '
        Me._lblOrder_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_8, CType(8, Short))
        Me._lblOrder_8.Location = New System.Drawing.Point(312, 120)
        Me._lblOrder_8.Name = "_lblOrder_8"
        Me._lblOrder_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_8.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_8.TabIndex = 33
        Me._lblOrder_8.Text = "25-32"
        '
        '_lblOrder_7
        '
        Me._lblOrder_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_7, CType(7, Short))
        Me._lblOrder_7.Location = New System.Drawing.Point(160, 72)
        Me._lblOrder_7.Name = "_lblOrder_7"
        Me._lblOrder_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_7.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_7.TabIndex = 32
        Me._lblOrder_7.Text = "33-40"
        '
        '_lblOrder_6
        '
        Me._lblOrder_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_6, CType(6, Short))
        Me._lblOrder_6.Location = New System.Drawing.Point(160, 88)
        Me._lblOrder_6.Name = "_lblOrder_6"
        Me._lblOrder_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_6.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_6.TabIndex = 31
        Me._lblOrder_6.Text = "41-48"
        '
        '_lblOrder_5
        '
        Me._lblOrder_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_5, CType(5, Short))
        Me._lblOrder_5.Location = New System.Drawing.Point(160, 104)
        Me._lblOrder_5.Name = "_lblOrder_5"
        Me._lblOrder_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_5.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_5.TabIndex = 30
        Me._lblOrder_5.Text = "49-56"
        '
        '_lblOrder_4
        '
        Me._lblOrder_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_4, CType(4, Short))
        Me._lblOrder_4.Location = New System.Drawing.Point(160, 120)
        Me._lblOrder_4.Name = "_lblOrder_4"
        Me._lblOrder_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_4.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_4.TabIndex = 29
        Me._lblOrder_4.Text = "57-64"
        '
        '_lblPt_3
        '
        Me._lblPt_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblPt_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPt_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblPt_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPt.SetIndex(Me._lblPt_3, CType(3, Short))
        Me._lblPt_3.Location = New System.Drawing.Point(346, 152)
        Me._lblPt_3.Name = "_lblPt_3"
        Me._lblPt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPt_3.Size = New System.Drawing.Size(37, 17)
        Me._lblPt_3.TabIndex = 28
        Me._lblPt_3.Text = "7, 8"
        '
        'lblConf
        '
        Me.lblConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblConf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConf.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConf.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConf.Location = New System.Drawing.Point(504, 146)
        Me.lblConf.Name = "lblConf"
        Me.lblConf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConf.Size = New System.Drawing.Size(89, 49)
        Me.lblConf.TabIndex = 23
        Me.lblConf.Text = "               Comm Off"
        Me.lblConf.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblOrder_3
        '
        Me._lblOrder_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_3, CType(3, Short))
        Me._lblOrder_3.Location = New System.Drawing.Point(16, 120)
        Me._lblOrder_3.Name = "_lblOrder_3"
        Me._lblOrder_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_3.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_3.TabIndex = 12
        Me._lblOrder_3.Text = "25-32"
        '
        '_lblOrder_2
        '
        Me._lblOrder_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_2, CType(2, Short))
        Me._lblOrder_2.Location = New System.Drawing.Point(16, 104)
        Me._lblOrder_2.Name = "_lblOrder_2"
        Me._lblOrder_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_2.Size = New System.Drawing.Size(49, 17)
        Me._lblOrder_2.TabIndex = 11
        Me._lblOrder_2.Text = "17-24"
        '
        '_lblOrder_1
        '
        Me._lblOrder_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_1, CType(1, Short))
        Me._lblOrder_1.Location = New System.Drawing.Point(24, 88)
        Me._lblOrder_1.Name = "_lblOrder_1"
        Me._lblOrder_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_1.Size = New System.Drawing.Size(41, 17)
        Me._lblOrder_1.TabIndex = 10
        Me._lblOrder_1.Text = "9-16"
        '
        '_lblIO_7
        '
        Me._lblIO_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO_7.ForeColor = System.Drawing.Color.Lime
        Me.lblIO.SetIndex(Me._lblIO_7, CType(7, Short))
        Me._lblIO_7.Location = New System.Drawing.Point(208, 117)
        Me._lblIO_7.Name = "_lblIO_7"
        Me._lblIO_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO_7.Size = New System.Drawing.Size(89, 17)
        Me._lblIO_7.TabIndex = 9
        Me._lblIO_7.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO_6
        '
        Me._lblIO_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO_6.ForeColor = System.Drawing.Color.Lime
        Me.lblIO.SetIndex(Me._lblIO_6, CType(6, Short))
        Me._lblIO_6.Location = New System.Drawing.Point(208, 101)
        Me._lblIO_6.Name = "_lblIO_6"
        Me._lblIO_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO_6.Size = New System.Drawing.Size(89, 17)
        Me._lblIO_6.TabIndex = 8
        Me._lblIO_6.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO_5
        '
        Me._lblIO_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO_5.ForeColor = System.Drawing.Color.Lime
        Me.lblIO.SetIndex(Me._lblIO_5, CType(5, Short))
        Me._lblIO_5.Location = New System.Drawing.Point(208, 85)
        Me._lblIO_5.Name = "_lblIO_5"
        Me._lblIO_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO_5.Size = New System.Drawing.Size(89, 17)
        Me._lblIO_5.TabIndex = 7
        Me._lblIO_5.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO_3
        '
        Me._lblIO_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO_3.ForeColor = System.Drawing.Color.Lime
        Me.lblIO.SetIndex(Me._lblIO_3, CType(3, Short))
        Me._lblIO_3.Location = New System.Drawing.Point(64, 117)
        Me._lblIO_3.Name = "_lblIO_3"
        Me._lblIO_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO_3.Size = New System.Drawing.Size(89, 17)
        Me._lblIO_3.TabIndex = 5
        Me._lblIO_3.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO_2
        '
        Me._lblIO_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO_2.ForeColor = System.Drawing.Color.Lime
        Me.lblIO.SetIndex(Me._lblIO_2, CType(2, Short))
        Me._lblIO_2.Location = New System.Drawing.Point(64, 101)
        Me._lblIO_2.Name = "_lblIO_2"
        Me._lblIO_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO_2.Size = New System.Drawing.Size(89, 17)
        Me._lblIO_2.TabIndex = 4
        Me._lblIO_2.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblIO_1
        '
        Me._lblIO_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO_1.ForeColor = System.Drawing.Color.Lime
        Me.lblIO.SetIndex(Me._lblIO_1, CType(1, Short))
        Me._lblIO_1.Location = New System.Drawing.Point(64, 85)
        Me._lblIO_1.Name = "_lblIO_1"
        Me._lblIO_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO_1.Size = New System.Drawing.Size(89, 17)
        Me._lblIO_1.TabIndex = 3
        Me._lblIO_1.Text = " 1 1 1 1 1 1 1 1"
        '
        '_lblOrder_0
        '
        Me._lblOrder_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOrder_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOrder_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblOrder_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrder.SetIndex(Me._lblOrder_0, CType(0, Short))
        Me._lblOrder_0.Location = New System.Drawing.Point(32, 72)
        Me._lblOrder_0.Name = "_lblOrder_0"
        Me._lblOrder_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_0.Size = New System.Drawing.Size(33, 17)
        Me._lblOrder_0.TabIndex = 2
        Me._lblOrder_0.Text = "1-8"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(180, 397)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 12)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "<-"
        '
        'cmdTest
        '
        Me.cmdTest.Enabled = False
        Me.cmdTest.ForeColor = System.Drawing.Color.Navy
        Me.cmdTest.Location = New System.Drawing.Point(535, 8)
        Me.cmdTest.Name = "cmdTest"
        Me.cmdTest.Size = New System.Drawing.Size(58, 22)
        Me.cmdTest.TabIndex = 117
        Me.cmdTest.Text = "Test"
        Me.cmdTest.UseVisualStyleBackColor = True
        Me.cmdTest.Visible = False
        '
        'frmUsbUVIOMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(620, 475)
        Me.Controls.Add(Me.cmdTest)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me._lblIO2_7)
        Me.Controls.Add(Me._lblIO2_6)
        Me.Controls.Add(Me._lblIO2_5)
        Me.Controls.Add(Me._lblIO2_4)
        Me.Controls.Add(Me._lblIO2_3)
        Me.Controls.Add(Me._lblIO2_2)
        Me.Controls.Add(Me._lblIO2_1)
        Me.Controls.Add(Me._lblIO2_0)
        Me.Controls.Add(Me._lblIO_4)
        Me.Controls.Add(Me._lblIO_7)
        Me.Controls.Add(Me._lblIO_6)
        Me.Controls.Add(Me._lblIO_5)
        Me.Controls.Add(Me._lblIO_0)
        Me.Controls.Add(Me._lblIO_3)
        Me.Controls.Add(Me._lblIO_2)
        Me.Controls.Add(Me._lblIO_1)
        Me.Controls.Add(Me.cmbBtInPIN)
        Me.Controls.Add(Me.cmbBtInBD)
        Me.Controls.Add(Me.cmdBitInp)
        Me.Controls.Add(Me.cmbByteInBD)
        Me.Controls.Add(Me.cmbByteInPIN)
        Me.Controls.Add(Me.cmdByteInp)
        Me.Controls.Add(Me.cmdWordInp)
        Me.Controls.Add(Me.cmbWordInBD)
        Me.Controls.Add(Me.cmbWordInPIN)
        Me.Controls.Add(Me.cmbDWordInPIN)
        Me.Controls.Add(Me.cmbDWordInBD)
        Me.Controls.Add(Me.cmdDWordInp)
        Me.Controls.Add(Me.cmdOutputSingle)
        Me.Controls.Add(Me.cmdDWordOut)
        Me.Controls.Add(Me.cmbDWordBD)
        Me.Controls.Add(Me.cmbDWordPIN)
        Me.Controls.Add(Me.txtDWordDT)
        Me.Controls.Add(Me.txtWordDT)
        Me.Controls.Add(Me.cmbWordPIN)
        Me.Controls.Add(Me.cmbWordBD)
        Me.Controls.Add(Me.cmdWordOut)
        Me.Controls.Add(Me.txtByteDT)
        Me.Controls.Add(Me.cmdStatusVersion)
        Me.Controls.Add(Me.cmdQinputSingle)
        Me.Controls.Add(Me.cmdInputSingle)
        Me.Controls.Add(Me.cmdBitOff)
        Me.Controls.Add(Me.cmdBitOn)
        Me.Controls.Add(Me.cmdByteOut)
        Me.Controls.Add(Me.cmbBtOffBD)
        Me.Controls.Add(Me.cmbBtOnBD)
        Me.Controls.Add(Me.cmbBytePIN)
        Me.Controls.Add(Me.cmbBtOffPIN)
        Me.Controls.Add(Me.cmbBtOnPIN)
        Me.Controls.Add(Me.cmbByteBD)
        Me.Controls.Add(Me._optPort_3)
        Me.Controls.Add(Me._optPort_2)
        Me.Controls.Add(Me._optPort_1)
        Me.Controls.Add(Me._optPort_0)
        Me.Controls.Add(Me.cmdOutClr)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me.Line11)
        Me.Controls.Add(Me.Line10)
        Me.Controls.Add(Me.Line9)
        Me.Controls.Add(Me.lblIinSingle)
        Me.Controls.Add(Me.lblBitInDT)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblDWordInDT)
        Me.Controls.Add(Me.lblWordInDT)
        Me.Controls.Add(Me.lblByteInDT)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me._lblION_5)
        Me.Controls.Add(Me._lblION_4)
        Me.Controls.Add(Me._Line2_3)
        Me.Controls.Add(Me._Line2_2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblQinSingle)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Line2_1)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me._lblPt_6)
        Me.Controls.Add(Me._lblPt_5)
        Me.Controls.Add(Me._lblPt_4)
        Me.Controls.Add(Me._Line2_0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSel)
        Me.Controls.Add(Me._lblION_3)
        Me.Controls.Add(Me._lblION_2)
        Me.Controls.Add(Me._lblION_1)
        Me.Controls.Add(Me._lblION_0)
        Me.Controls.Add(Me._lblOrder_15)
        Me.Controls.Add(Me._lblOrder_14)
        Me.Controls.Add(Me._lblOrder_13)
        Me.Controls.Add(Me._lblOrder_12)
        Me.Controls.Add(Me._lblOrder_11)
        Me.Controls.Add(Me._lblOrder_10)
        Me.Controls.Add(Me._lblOrder_9)
        Me.Controls.Add(Me._lblOrder_8)
        Me.Controls.Add(Me._lblOrder_7)
        Me.Controls.Add(Me._lblOrder_6)
        Me.Controls.Add(Me._lblOrder_5)
        Me.Controls.Add(Me._lblOrder_4)
        Me.Controls.Add(Me._lblPt_3)
        Me.Controls.Add(Me.lblConf)
        Me.Controls.Add(Me._lblOrder_3)
        Me.Controls.Add(Me._lblOrder_2)
        Me.Controls.Add(Me._lblOrder_1)
        Me.Controls.Add(Me._lblOrder_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(11, 30)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUsbUVIOMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Monitor for USB-UNIV-IO by WinUSB"
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIO2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblION, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
