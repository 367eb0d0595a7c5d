Partial Class frmUsbUVIOMain
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsbUVIOMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._optPort_3 = New System.Windows.Forms.RadioButton()
        Me._optPort_2 = New System.Windows.Forms.RadioButton()
        Me._optPort_1 = New System.Windows.Forms.RadioButton()
        Me._optPort_0 = New System.Windows.Forms.RadioButton()
        Me.cmdOutClr = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdOpen = New System.Windows.Forms.Button()
        Me.TimIOM = New System.Windows.Forms.Timer(Me.components)
        Me._lblIO2_7 = New System.Windows.Forms.Label()
        Me._lblIO2_6 = New System.Windows.Forms.Label()
        Me._lblIO2_5 = New System.Windows.Forms.Label()
        Me._lblIO2_4 = New System.Windows.Forms.Label()
        Me._lblIO2_3 = New System.Windows.Forms.Label()
        Me._lblIO2_2 = New System.Windows.Forms.Label()
        Me._lblIO2_1 = New System.Windows.Forms.Label()
        Me._lblIO2_0 = New System.Windows.Forms.Label()
        Me._lblIO_4 = New System.Windows.Forms.Label()
        Me._lblIO_0 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me._lblPt_6 = New System.Windows.Forms.Label()
        Me._lblPt_5 = New System.Windows.Forms.Label()
        Me._lblPt_4 = New System.Windows.Forms.Label()
        Me._Line2_0 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSel = New System.Windows.Forms.Label()
        Me._lblION_3 = New System.Windows.Forms.Label()
        Me._lblION_2 = New System.Windows.Forms.Label()
        Me._lblION_1 = New System.Windows.Forms.Label()
        Me._lblION_0 = New System.Windows.Forms.Label()
        Me._lblOrder_15 = New System.Windows.Forms.Label()
        Me._lblOrder_14 = New System.Windows.Forms.Label()
        Me._lblOrder_13 = New System.Windows.Forms.Label()
        Me._lblOrder_12 = New System.Windows.Forms.Label()
        Me._lblOrder_11 = New System.Windows.Forms.Label()
        Me._lblOrder_10 = New System.Windows.Forms.Label()
        Me._lblOrder_9 = New System.Windows.Forms.Label()
        Me._lblOrder_8 = New System.Windows.Forms.Label()
        Me._lblOrder_7 = New System.Windows.Forms.Label()
        Me._lblOrder_6 = New System.Windows.Forms.Label()
        Me._lblOrder_5 = New System.Windows.Forms.Label()
        Me._lblOrder_4 = New System.Windows.Forms.Label()
        Me._lblPt_3 = New System.Windows.Forms.Label()
        Me.lblConf = New System.Windows.Forms.Label()
        Me._lblOrder_3 = New System.Windows.Forms.Label()
        Me._lblOrder_2 = New System.Windows.Forms.Label()
        Me._lblOrder_1 = New System.Windows.Forms.Label()
        Me._lblIO_7 = New System.Windows.Forms.Label()
        Me._lblIO_6 = New System.Windows.Forms.Label()
        Me._lblIO_5 = New System.Windows.Forms.Label()
        Me._lblIO_3 = New System.Windows.Forms.Label()
        Me._lblIO_2 = New System.Windows.Forms.Label()
        Me._lblIO_1 = New System.Windows.Forms.Label()
        Me._lblOrder_0 = New System.Windows.Forms.Label()
        Me.Line2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblIO = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblIO2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblION = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblOrder = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPt = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.optPort = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.cmbBoardEnd = New System.Windows.Forms.ComboBox()
        Me.cmbBoardTrg = New System.Windows.Forms.ComboBox()
        Me.cmbBitBoardWidth = New System.Windows.Forms.ComboBox()
        Me.cmbBitBoardOnOf = New System.Windows.Forms.ComboBox()
        Me.txtIntTime = New System.Windows.Forms.TextBox()
        Me.cmbPoleTrg = New System.Windows.Forms.ComboBox()
        Me.cmbPinTrg = New System.Windows.Forms.ComboBox()
        Me.cmdGetInterval = New System.Windows.Forms.Button()
        Me.cmbPoleEnd = New System.Windows.Forms.ComboBox()
        Me.cmbPinEnd = New System.Windows.Forms.ComboBox()
        Me.cmdGetWidth = New System.Windows.Forms.Button()
        Me.cmbBitWidthPin = New System.Windows.Forms.ComboBox()
        Me.cmbPoleWidth = New System.Windows.Forms.ComboBox()
        Me.txtWidTime = New System.Windows.Forms.TextBox()
        Me.cmbPoleOnOf = New System.Windows.Forms.ComboBox()
        Me.cmbBitOnOfPin = New System.Windows.Forms.ComboBox()
        Me.txtBitTimeOnOf = New System.Windows.Forms.TextBox()
        Me.cmdBitOnOff = New System.Windows.Forms.Button()
        Me.Line10 = New System.Windows.Forms.Label()
        Me.lblExplain = New System.Windows.Forms.Label()
        Me.Line6 = New System.Windows.Forms.Label()
        Me._Line2_2 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblStatInt = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lblWidthInt = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Line9 = New System.Windows.Forms.Label()
        Me.Line11 = New System.Windows.Forms.Label()
        Me.Line12 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Line13 = New System.Windows.Forms.Label()
        Me.Line14 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblWidth = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblStat2 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIO2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblION, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_optPort_3
        '
        Me._optPort_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._optPort_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optPort_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPort.SetIndex(Me._optPort_3, CType(3, Short))
        Me._optPort_3.Location = New System.Drawing.Point(352, 428)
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
        Me._optPort_2.Location = New System.Drawing.Point(312, 428)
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
        Me._optPort_1.Location = New System.Drawing.Point(272, 428)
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
        Me._optPort_0.Location = New System.Drawing.Point(232, 428)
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
        Me.cmdOutClr.Location = New System.Drawing.Point(392, 415)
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
        '_lblIO2_7
        '
        Me._lblIO2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._lblIO2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblIO2_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblIO2_7.ForeColor = System.Drawing.Color.Lime
        Me.lblIO2.SetIndex(Me._lblIO2_7, CType(7, Short))
        Me._lblIO2_7.Location = New System.Drawing.Point(504, 377)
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
        Me._lblIO2_6.Location = New System.Drawing.Point(504, 361)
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
        Me._lblIO2_5.Location = New System.Drawing.Point(504, 345)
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
        Me._lblIO2_4.Location = New System.Drawing.Point(504, 329)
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
        Me._lblIO2_3.Location = New System.Drawing.Point(360, 377)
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
        Me._lblIO2_2.Location = New System.Drawing.Point(360, 361)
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
        Me._lblIO2_1.Location = New System.Drawing.Point(360, 345)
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
        Me._lblIO2_0.Location = New System.Drawing.Point(360, 329)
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
        Me._lblIO_4.Location = New System.Drawing.Point(208, 329)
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
        Me._lblIO_0.Location = New System.Drawing.Point(64, 329)
        Me._lblIO_0.Name = "_lblIO_0"
        Me._lblIO_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblIO_0.Size = New System.Drawing.Size(89, 17)
        Me._lblIO_0.TabIndex = 1
        Me._lblIO_0.Text = " 1 1 1 1 1 1 1 1"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(96, 428)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(137, 27)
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
        Me._lblPt_6.Location = New System.Drawing.Point(224, 412)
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
        Me._lblPt_5.Location = New System.Drawing.Point(266, 412)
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
        Me._lblPt_4.Location = New System.Drawing.Point(306, 412)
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
        Me.lblSel.Location = New System.Drawing.Point(32, 415)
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
        Me._lblION_3.Location = New System.Drawing.Point(512, 313)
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
        Me._lblION_2.Location = New System.Drawing.Point(368, 313)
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
        Me._lblION_1.Location = New System.Drawing.Point(216, 313)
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
        Me._lblION_0.Location = New System.Drawing.Point(72, 313)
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
        Me._lblOrder_15.Location = New System.Drawing.Point(456, 332)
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
        Me._lblOrder_14.Location = New System.Drawing.Point(456, 348)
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
        Me._lblOrder_13.Location = New System.Drawing.Point(456, 364)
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
        Me._lblOrder_12.Location = New System.Drawing.Point(456, 380)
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
        Me._lblOrder_11.Location = New System.Drawing.Point(328, 332)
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
        Me._lblOrder_10.Location = New System.Drawing.Point(320, 348)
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
        Me._lblOrder_9.Location = New System.Drawing.Point(312, 364)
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
        Me._lblOrder_8.Location = New System.Drawing.Point(312, 380)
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
        Me._lblOrder_7.Location = New System.Drawing.Point(160, 332)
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
        Me._lblOrder_6.Location = New System.Drawing.Point(160, 348)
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
        Me._lblOrder_5.Location = New System.Drawing.Point(160, 364)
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
        Me._lblOrder_4.Location = New System.Drawing.Point(160, 380)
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
        Me._lblPt_3.Location = New System.Drawing.Point(346, 412)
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
        Me.lblConf.Location = New System.Drawing.Point(504, 406)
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
        Me._lblOrder_3.Location = New System.Drawing.Point(16, 380)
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
        Me._lblOrder_2.Location = New System.Drawing.Point(16, 364)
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
        Me._lblOrder_1.Location = New System.Drawing.Point(24, 348)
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
        Me._lblIO_7.Location = New System.Drawing.Point(208, 377)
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
        Me._lblIO_6.Location = New System.Drawing.Point(208, 361)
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
        Me._lblIO_5.Location = New System.Drawing.Point(208, 345)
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
        Me._lblIO_3.Location = New System.Drawing.Point(64, 377)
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
        Me._lblIO_2.Location = New System.Drawing.Point(64, 361)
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
        Me._lblIO_1.Location = New System.Drawing.Point(64, 345)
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
        Me._lblOrder_0.Location = New System.Drawing.Point(32, 332)
        Me._lblOrder_0.Name = "_lblOrder_0"
        Me._lblOrder_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOrder_0.Size = New System.Drawing.Size(33, 17)
        Me._lblOrder_0.TabIndex = 2
        Me._lblOrder_0.Text = "1-8"
        '
        'cmbBoardEnd
        '
        Me.cmbBoardEnd.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBoardEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBoardEnd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBoardEnd.Location = New System.Drawing.Point(352, 160)
        Me.cmbBoardEnd.Name = "cmbBoardEnd"
        Me.cmbBoardEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBoardEnd.Size = New System.Drawing.Size(33, 20)
        Me.cmbBoardEnd.TabIndex = 167
        Me.cmbBoardEnd.Text = "0"
        '
        'cmbBoardTrg
        '
        Me.cmbBoardTrg.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBoardTrg.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBoardTrg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBoardTrg.Location = New System.Drawing.Point(352, 128)
        Me.cmbBoardTrg.Name = "cmbBoardTrg"
        Me.cmbBoardTrg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBoardTrg.Size = New System.Drawing.Size(33, 20)
        Me.cmbBoardTrg.TabIndex = 166
        Me.cmbBoardTrg.Text = "0"
        '
        'cmbBitBoardWidth
        '
        Me.cmbBitBoardWidth.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBitBoardWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBitBoardWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBitBoardWidth.Location = New System.Drawing.Point(128, 220)
        Me.cmbBitBoardWidth.Name = "cmbBitBoardWidth"
        Me.cmbBitBoardWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBitBoardWidth.Size = New System.Drawing.Size(33, 20)
        Me.cmbBitBoardWidth.TabIndex = 165
        Me.cmbBitBoardWidth.Text = "0"
        '
        'cmbBitBoardOnOf
        '
        Me.cmbBitBoardOnOf.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBitBoardOnOf.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBitBoardOnOf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBitBoardOnOf.Location = New System.Drawing.Point(128, 88)
        Me.cmbBitBoardOnOf.Name = "cmbBitBoardOnOf"
        Me.cmbBitBoardOnOf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBitBoardOnOf.Size = New System.Drawing.Size(33, 20)
        Me.cmbBitBoardOnOf.TabIndex = 164
        Me.cmbBitBoardOnOf.Text = "0"
        '
        'txtIntTime
        '
        Me.txtIntTime.AcceptsReturn = True
        Me.txtIntTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtIntTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIntTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIntTime.Location = New System.Drawing.Point(312, 80)
        Me.txtIntTime.MaxLength = 0
        Me.txtIntTime.Name = "txtIntTime"
        Me.txtIntTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIntTime.Size = New System.Drawing.Size(49, 19)
        Me.txtIntTime.TabIndex = 146
        Me.txtIntTime.Text = "1000"
        '
        'cmbPoleTrg
        '
        Me.cmbPoleTrg.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPoleTrg.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPoleTrg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPoleTrg.Location = New System.Drawing.Point(312, 128)
        Me.cmbPoleTrg.Name = "cmbPoleTrg"
        Me.cmbPoleTrg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPoleTrg.Size = New System.Drawing.Size(33, 20)
        Me.cmbPoleTrg.TabIndex = 145
        Me.cmbPoleTrg.Text = "0"
        '
        'cmbPinTrg
        '
        Me.cmbPinTrg.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPinTrg.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPinTrg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPinTrg.Location = New System.Drawing.Point(392, 128)
        Me.cmbPinTrg.Name = "cmbPinTrg"
        Me.cmbPinTrg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPinTrg.Size = New System.Drawing.Size(41, 20)
        Me.cmbPinTrg.TabIndex = 144
        Me.cmbPinTrg.Text = "0"
        '
        'cmdGetInterval
        '
        Me.cmdGetInterval.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetInterval.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetInterval.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetInterval.Location = New System.Drawing.Point(248, 192)
        Me.cmdGetInterval.Name = "cmdGetInterval"
        Me.cmdGetInterval.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetInterval.Size = New System.Drawing.Size(81, 25)
        Me.cmdGetInterval.TabIndex = 143
        Me.cmdGetInterval.Text = "Measure(&N)"
        Me.cmdGetInterval.UseVisualStyleBackColor = False
        '
        'cmbPoleEnd
        '
        Me.cmbPoleEnd.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPoleEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPoleEnd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPoleEnd.Location = New System.Drawing.Point(312, 160)
        Me.cmbPoleEnd.Name = "cmbPoleEnd"
        Me.cmbPoleEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPoleEnd.Size = New System.Drawing.Size(33, 20)
        Me.cmbPoleEnd.TabIndex = 142
        Me.cmbPoleEnd.Text = "0"
        '
        'cmbPinEnd
        '
        Me.cmbPinEnd.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPinEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPinEnd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPinEnd.Location = New System.Drawing.Point(392, 160)
        Me.cmbPinEnd.Name = "cmbPinEnd"
        Me.cmbPinEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPinEnd.Size = New System.Drawing.Size(41, 20)
        Me.cmbPinEnd.TabIndex = 141
        Me.cmbPinEnd.Text = "0"
        '
        'cmdGetWidth
        '
        Me.cmdGetWidth.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetWidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetWidth.Location = New System.Drawing.Point(24, 252)
        Me.cmdGetWidth.Name = "cmdGetWidth"
        Me.cmdGetWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetWidth.Size = New System.Drawing.Size(81, 25)
        Me.cmdGetWidth.TabIndex = 129
        Me.cmdGetWidth.Text = "Measure(&M)"
        Me.cmdGetWidth.UseVisualStyleBackColor = False
        '
        'cmbBitWidthPin
        '
        Me.cmbBitWidthPin.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBitWidthPin.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBitWidthPin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBitWidthPin.Location = New System.Drawing.Point(168, 220)
        Me.cmbBitWidthPin.Name = "cmbBitWidthPin"
        Me.cmbBitWidthPin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBitWidthPin.Size = New System.Drawing.Size(41, 20)
        Me.cmbBitWidthPin.TabIndex = 128
        Me.cmbBitWidthPin.Text = "0"
        '
        'cmbPoleWidth
        '
        Me.cmbPoleWidth.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPoleWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPoleWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPoleWidth.Location = New System.Drawing.Point(88, 220)
        Me.cmbPoleWidth.Name = "cmbPoleWidth"
        Me.cmbPoleWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPoleWidth.Size = New System.Drawing.Size(33, 20)
        Me.cmbPoleWidth.TabIndex = 127
        Me.cmbPoleWidth.Text = "0"
        '
        'txtWidTime
        '
        Me.txtWidTime.AcceptsReturn = True
        Me.txtWidTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtWidTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWidTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWidTime.Location = New System.Drawing.Point(32, 220)
        Me.txtWidTime.MaxLength = 0
        Me.txtWidTime.Name = "txtWidTime"
        Me.txtWidTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWidTime.Size = New System.Drawing.Size(33, 19)
        Me.txtWidTime.TabIndex = 126
        Me.txtWidTime.Text = "1000"
        '
        'cmbPoleOnOf
        '
        Me.cmbPoleOnOf.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPoleOnOf.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPoleOnOf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPoleOnOf.Location = New System.Drawing.Point(64, 88)
        Me.cmbPoleOnOf.Name = "cmbPoleOnOf"
        Me.cmbPoleOnOf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPoleOnOf.Size = New System.Drawing.Size(33, 20)
        Me.cmbPoleOnOf.TabIndex = 120
        Me.cmbPoleOnOf.Text = "0"
        '
        'cmbBitOnOfPin
        '
        Me.cmbBitOnOfPin.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBitOnOfPin.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBitOnOfPin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBitOnOfPin.Location = New System.Drawing.Point(168, 88)
        Me.cmbBitOnOfPin.Name = "cmbBitOnOfPin"
        Me.cmbBitOnOfPin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBitOnOfPin.Size = New System.Drawing.Size(42, 20)
        Me.cmbBitOnOfPin.TabIndex = 119
        Me.cmbBitOnOfPin.Text = "0"
        '
        'txtBitTimeOnOf
        '
        Me.txtBitTimeOnOf.AcceptsReturn = True
        Me.txtBitTimeOnOf.BackColor = System.Drawing.SystemColors.Window
        Me.txtBitTimeOnOf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBitTimeOnOf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBitTimeOnOf.Location = New System.Drawing.Point(64, 112)
        Me.txtBitTimeOnOf.MaxLength = 0
        Me.txtBitTimeOnOf.Name = "txtBitTimeOnOf"
        Me.txtBitTimeOnOf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBitTimeOnOf.Size = New System.Drawing.Size(49, 19)
        Me.txtBitTimeOnOf.TabIndex = 118
        Me.txtBitTimeOnOf.Text = "6000"
        '
        'cmdBitOnOff
        '
        Me.cmdBitOnOff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBitOnOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBitOnOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBitOnOff.Location = New System.Drawing.Point(128, 112)
        Me.cmdBitOnOff.Name = "cmdBitOnOff"
        Me.cmdBitOnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBitOnOff.Size = New System.Drawing.Size(81, 25)
        Me.cmdBitOnOff.TabIndex = 117
        Me.cmdBitOnOff.Text = "Execute(&E)"
        Me.cmdBitOnOff.UseVisualStyleBackColor = False
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line10.Location = New System.Drawing.Point(384, 248)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(1, 16)
        Me.Line10.TabIndex = 168
        '
        'lblExplain
        '
        Me.lblExplain.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblExplain.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblExplain.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblExplain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblExplain.Location = New System.Drawing.Point(456, 64)
        Me.lblExplain.Name = "lblExplain"
        Me.lblExplain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExplain.Size = New System.Drawing.Size(153, 217)
        Me.lblExplain.TabIndex = 163
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line6.Location = New System.Drawing.Point(224, 56)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(1, 216)
        Me.Line6.TabIndex = 169
        '
        '_Line2_2
        '
        Me._Line2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Line2_2.Location = New System.Drawing.Point(20, 147)
        Me._Line2_2.Name = "_Line2_2"
        Me._Line2_2.Size = New System.Drawing.Size(192, 1)
        Me._Line2_2.TabIndex = 170
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(298, 231)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(87, 25)
        Me.Label46.TabIndex = 162
        Me.Label46.Text = "This case Both Poles are ' 1 '."
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(336, 184)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(42, 17)
        Me.Label30.TabIndex = 161
        Me.Label30.Text = "Status"
        '
        'lblStatInt
        '
        Me.lblStatInt.BackColor = System.Drawing.Color.White
        Me.lblStatInt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatInt.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatInt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatInt.Location = New System.Drawing.Point(344, 200)
        Me.lblStatInt.Name = "lblStatInt"
        Me.lblStatInt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatInt.Size = New System.Drawing.Size(17, 17)
        Me.lblStatInt.TabIndex = 160
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(384, 184)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(41, 17)
        Me.Label34.TabIndex = 159
        Me.Label34.Text = "Width"
        '
        'lblWidthInt
        '
        Me.lblWidthInt.BackColor = System.Drawing.Color.White
        Me.lblWidthInt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWidthInt.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWidthInt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWidthInt.Location = New System.Drawing.Point(368, 200)
        Me.lblWidthInt.Name = "lblWidthInt"
        Me.lblWidthInt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWidthInt.Size = New System.Drawing.Size(49, 17)
        Me.lblWidthInt.TabIndex = 158
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(424, 200)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(25, 17)
        Me.Label36.TabIndex = 157
        Me.Label36.Text = "ms"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(248, 80)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(58, 25)
        Me.Label37.TabIndex = 156
        Me.Label37.Text = "Time Out  x10ms"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(248, 56)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(185, 17)
        Me.Label38.TabIndex = 155
        Me.Label38.Text = "Get Interval Pulses"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(312, 109)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(33, 17)
        Me.Label39.TabIndex = 154
        Me.Label39.Text = "Pole"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(360, 109)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(25, 17)
        Me.Label40.TabIndex = 153
        Me.Label40.Text = "BD"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(400, 109)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(32, 17)
        Me.Label41.TabIndex = 152
        Me.Label41.Text = " PIN"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(248, 128)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(41, 17)
        Me.Label42.TabIndex = 151
        Me.Label42.Text = "Trigger"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(248, 160)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(65, 17)
        Me.Label43.TabIndex = 150
        Me.Label43.Text = "End point"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(280, 240)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(16, 1)
        Me.Line1.TabIndex = 171
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(296, 224)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 16)
        Me.Line3.TabIndex = 172
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(296, 224)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(16, 1)
        Me.Line4.TabIndex = 173
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(320, 224)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(8, 1)
        Me.Line5.TabIndex = 174
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Location = New System.Drawing.Point(280, 264)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(104, 1)
        Me.Line9.TabIndex = 175
        '
        'Line11
        '
        Me.Line11.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line11.Location = New System.Drawing.Point(384, 248)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(16, 1)
        Me.Line11.TabIndex = 176
        '
        'Line12
        '
        Me.Line12.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line12.Location = New System.Drawing.Point(408, 248)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(8, 1)
        Me.Line12.TabIndex = 177
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(248, 232)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(33, 17)
        Me.Label44.TabIndex = 149
        Me.Label44.Text = "TRG"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(248, 256)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(33, 17)
        Me.Label45.TabIndex = 148
        Me.Label45.Text = "END"
        '
        'Line13
        '
        Me.Line13.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line13.Location = New System.Drawing.Point(336, 224)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(8, 1)
        Me.Line13.TabIndex = 178
        '
        'Line14
        '
        Me.Line14.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line14.Location = New System.Drawing.Point(424, 248)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(8, 1)
        Me.Line14.TabIndex = 179
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(368, 76)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(90, 33)
        Me.Label35.TabIndex = 147
        Me.Label35.Text = "Time Out:1000 は 10秒になる"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(176, 196)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(25, 17)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "PIN"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(136, 196)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(25, 17)
        Me.Label11.TabIndex = 139
        Me.Label11.Text = "BD"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(88, 196)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(33, 17)
        Me.Label26.TabIndex = 138
        Me.Label26.Text = "Pole"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(24, 172)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(121, 17)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "Get Pulse Width"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(24, 196)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(58, 25)
        Me.Label25.TabIndex = 136
        Me.Label25.Text = "Time Out  x10ms"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(200, 260)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(25, 17)
        Me.Label28.TabIndex = 135
        Me.Label28.Text = "ms"
        '
        'lblWidth
        '
        Me.lblWidth.BackColor = System.Drawing.Color.White
        Me.lblWidth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWidth.Location = New System.Drawing.Point(144, 260)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWidth.Size = New System.Drawing.Size(49, 17)
        Me.lblWidth.TabIndex = 134
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(160, 244)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(41, 17)
        Me.Label31.TabIndex = 133
        Me.Label31.Text = "Width"
        '
        'lblStat2
        '
        Me.lblStat2.BackColor = System.Drawing.Color.White
        Me.lblStat2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStat2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStat2.Location = New System.Drawing.Point(120, 260)
        Me.lblStat2.Name = "lblStat2"
        Me.lblStat2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat2.Size = New System.Drawing.Size(17, 17)
        Me.lblStat2.TabIndex = 132
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(112, 244)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(41, 17)
        Me.Label33.TabIndex = 131
        Me.Label33.Text = "Status"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(141, 163)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(84, 25)
        Me.Label32.TabIndex = 130
        Me.Label32.Text = "Time Out:1000は10秒になる"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(24, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(81, 17)
        Me.Label18.TabIndex = 125
        Me.Label18.Text = "Bit On/Off"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(24, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(33, 17)
        Me.Label21.TabIndex = 124
        Me.Label21.Text = "Pole"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(24, 112)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(41, 36)
        Me.Label22.TabIndex = 123
        Me.Label22.Text = "Time  x0.1ms"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(136, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(25, 17)
        Me.Label23.TabIndex = 122
        Me.Label23.Text = "BD"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(176, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(34, 17)
        Me.Label24.TabIndex = 121
        Me.Label24.Text = " PIN"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(17, 290)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(576, 1)
        Me.Label1.TabIndex = 180
        '
        'frmUsbUVIOMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(618, 464)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line6)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.txtBitTimeOnOf)
        Me.Controls.Add(Me.cmbBoardEnd)
        Me.Controls.Add(Me.cmbBoardTrg)
        Me.Controls.Add(Me.cmbBitBoardWidth)
        Me.Controls.Add(Me.cmbBitBoardOnOf)
        Me.Controls.Add(Me.txtIntTime)
        Me.Controls.Add(Me.cmbPoleTrg)
        Me.Controls.Add(Me.cmbPinTrg)
        Me.Controls.Add(Me.cmdGetInterval)
        Me.Controls.Add(Me.cmbPoleEnd)
        Me.Controls.Add(Me.cmbPinEnd)
        Me.Controls.Add(Me.cmdGetWidth)
        Me.Controls.Add(Me.cmbBitWidthPin)
        Me.Controls.Add(Me.cmbPoleWidth)
        Me.Controls.Add(Me.txtWidTime)
        Me.Controls.Add(Me.cmbPoleOnOf)
        Me.Controls.Add(Me.cmbBitOnOfPin)
        Me.Controls.Add(Me.cmdBitOnOff)
        Me.Controls.Add(Me.Line10)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me._Line2_2)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.lblStatInt)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.lblWidthInt)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line9)
        Me.Controls.Add(Me.Line11)
        Me.Controls.Add(Me.Line12)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Line13)
        Me.Controls.Add(Me.Line14)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.lblWidth)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.lblStat2)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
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
        Me.Controls.Add(Me._optPort_3)
        Me.Controls.Add(Me._optPort_2)
        Me.Controls.Add(Me._optPort_1)
        Me.Controls.Add(Me._optPort_0)
        Me.Controls.Add(Me.cmdOutClr)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdOpen)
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
