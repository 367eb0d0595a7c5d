' Provides a Windows Forms monitor and test panel for USB I/O boards. Open calls UioOpen and Close
' calls UioClose, and each one switches every command button on or off. While the panel is open, a
' 100 ms timer reads the two boards of the selected pair in turn, decodes the reply into
' BlkMonTbl, and shows each bit as " 1" or " 0" in lblIO or lblIO2. Clicking a shown bit flips
' that output. The command buttons take board and pin groups from the combo boxes and call the Uio
' output and input routines. CloseF (0 when open, -1 when closed), PTiom (the selected pair), Monf
' (which board of the pair is read next), gRcv and PTNUM are shared by these methods.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmUsbUVIOMain
	Inherits System.Windows.Forms.Form
	
	Private Sub frmUsbUVIOMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim j As Short
		' -1 marks the panel as closed, and the timer tick, SetPortEnable and FormClosing only
		' touch the device when CloseF is 0.
		CloseF = - 1
		
		cmdClose.Enabled = False
		cmdOpen.Enabled = True
		
		' 各コンボボックス初期値セット
		' ====ComboBox  "cmbXXXBD" セット====
		cmdClose.Enabled = False
		' Hex(j + 1) for j = 0 to 7 gives the single digits "1" to "8", so the handlers can read
		' the board number back with Val without a hex prefix.
		For j = 0 To 7
			cmbByteBD.Items.Add(Hex(j + 1))
			cmbWordBD.Items.Add(Hex(j + 1))
			cmbDWordBD.Items.Add(Hex(j + 1))
			cmbBtOnBD.Items.Add(Hex(j + 1))
			cmbBtOffBD.Items.Add(Hex(j + 1))
			cmbByteInBD.Items.Add(Hex(j + 1))
			cmbWordInBD.Items.Add(Hex(j + 1))
			cmbDWordInBD.Items.Add(Hex(j + 1))
			cmbBtInBD.Items.Add(Hex(j + 1))
		Next j
		
		' Str puts a leading space before positive numbers (5 becomes " 5"), and Val ignores it
		' when the handlers read the pin back.
		For j = 1 To 64
			cmbBtOnPIN.Items.Add(Str(j))
			cmbBtOffPIN.Items.Add(Str(j))
			cmbBtInPIN.Items.Add(Str(j))
		Next j
		
		' The order of these items must match the Select Case in cmdByteOut_Click, where
		' SelectedIndex 0 to 7 picks UNIVIO_OUT1_8 to UNIVIO_OUT57_64. Reordering them changes
		' which pin group is written.
		cmbBytePIN.Items.Add("OUT 1_8")
		cmbBytePIN.Items.Add("OUT 9_16")
		cmbBytePIN.Items.Add("OUT 17_24")
		cmbBytePIN.Items.Add("OUT 25_32")
		cmbBytePIN.Items.Add("OUT 33_40")
		cmbBytePIN.Items.Add("OUT 41_48")
		cmbBytePIN.Items.Add("OUT 49_56")
		cmbBytePIN.Items.Add("OUT 57_64")
		cmbBytePIN.SelectedIndex = 0
		
		cmbWordPIN.Items.Add("OUT 1_16")
		cmbWordPIN.Items.Add("OUT 17_32")
		cmbWordPIN.Items.Add("OUT 33_48")
		cmbWordPIN.Items.Add("OUT 49_64")
		cmbWordPIN.SelectedIndex = 0
		
		cmbDWordPIN.Items.Add("OUT 1_32")
		cmbDWordPIN.Items.Add("OUT 33_64")
		cmbDWordPIN.SelectedIndex = 0
		
		cmbByteInPIN.Items.Add("IN 1_8")
		cmbByteInPIN.Items.Add("IN 9_16")
		cmbByteInPIN.Items.Add("IN 17_24")
		cmbByteInPIN.Items.Add("IN 25_32")
		cmbByteInPIN.Items.Add("IN 33_40")
		cmbByteInPIN.Items.Add("IN 41_48")
		cmbByteInPIN.Items.Add("IN 49_56")
		cmbByteInPIN.Items.Add("IN 57_64")
		cmbByteInPIN.SelectedIndex = 0
		
		cmbWordInPIN.Items.Add("IN 1_16")
		cmbWordInPIN.Items.Add("IN 17_32")
		cmbWordInPIN.Items.Add("IN 33_48")
		cmbWordInPIN.Items.Add("IN 49_64")
		cmbWordInPIN.SelectedIndex = 0
		
		cmbDWordInPIN.Items.Add("IN 1_32")
		cmbDWordInPIN.Items.Add("IN 33_64")
		cmbDWordInPIN.SelectedIndex = 0
		
		' <出力>設定コントロール disable
		cmdByteOut.Enabled = False
		cmdBitOn.Enabled = False
		cmdBitOff.Enabled = False
		cmdWordOut.Enabled = False
		cmdDWordOut.Enabled = False
		cmdOutputSingle.Enabled = False
		cmdInputSingle.Enabled = False
		cmdQinputSingle.Enabled = False
		cmdStatusVersion.Enabled = False
		
		' <入力>設定コントロール disable
		cmdByteInp.Enabled = False
		cmdWordInp.Enabled = False
		cmdDWordInp.Enabled = False
		cmdBitInp.Enabled = False
		
		' for uvio_modbs.bas エラー戻り値
		gRcv = ""
		
		' 終了時UIO 不要Socket切断
		cmdClose_Click(cmdClose, New System.EventArgs())
		
		' タイマー起動
		TimIOM.Interval = 100
		' The timer stays off until cmdOpen_Click succeeds. Because ticks alternate between the
		' two boards, each board is refreshed every second tick, about every 200 ms.
		TimIOM.Enabled = False
		
		' Checking the option raises optPort_CheckedChanged when the state changes, which records
		' PTiom. While closed, only the click sound plays.
		optPort(PTiom).Checked = True
		
	End Sub

	Private Sub frmUsbUVIOMain_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Cancel is read and then written back unchanged, so this handler never stops the form
		' from closing.
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		
		' The window position goes into the shared variables before frmUsbUVIOMainSave runs.
		IoFrmTop = Me.Top
		IoFrmLeft = Me.Left
		
		' データ保存
		frmUsbUVIOMainSave()
		
		' 終了時 不要Socket切断
		If CloseF = 0 Then
			' UioClose is skipped when the Close button has already set CloseF to -1.
			UioClose()
		End If
		eventArgs.Cancel = Cancel
	End Sub
	
	''' <summary>
	''' End stops the whole application once this form has closed.
	''' </summary>
	Private Sub frmUsbUVIOMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		End
	End Sub
	
	
	Sub SetEnablePortNum()
		Dim j, GetF As Short
		' Sends "FC" and then reads SELBD from characters 4 and 5 of gRcv as hex. SELBD is parsed
		' whatever GetF is, but PTNUM is rebuilt only when GetF is 0.
		GetF = UioUsbSndGetRep("FC", 0)
		SELBD = Val("&H" & Mid(gRcv, 4, 2))
		
		If GetF = 0 Then
			
			' Sets PTNUM to 0 for pair indexes 0 to 3 of both rows before the presence bits are
			' applied.
			For j = 0 To 7
				PTNUM(0, j \ 2) = 0
				PTNUM(1, j \ 2) = 0
			Next j
			
			For j = 0 To 7
				' Bit j of SELBD marks board j + 1. Odd boards (even j) go into row 0 and even
				' boards into row 1, both at pair j \ 2, and each entry becomes &HFF. Example:
				' SELBD = &H05 (bits 0 and 2) sets PTNUM(0,0) and PTNUM(0,1) to &HFF and leaves
				' row 1 at 0.
				If SELBD And (2 ^ (j)) Then
					If (j + 1) Mod 2 <> 0 Then
						PTNUM(0, j \ 2) = PTNUM(0, j \ 2) Or &HF%
						PTNUM(0, j \ 2) = PTNUM(0, j \ 2) Or &HF0%
					Else
						PTNUM(1, j \ 2) = PTNUM(1, j \ 2) Or &HF%
						PTNUM(1, j \ 2) = PTNUM(1, j \ 2) Or &HF0%
					End If
				End If
			Next j
			
		End If
		
	End Sub
	
	Private Sub SetPortEnable(ByRef Index As Short)
		Dim j As Short
		' PTiom selects the board pair PTiom*2+1 and PTiom*2+2, which the timer, the label clicks
		' and the captions below all use.
		PTiom = Index
		If CloseF = 0 Then
			For j = 0 To 7 - 0
				' PTNUM entries are only ever 0 or &HFF, so all eight labels of a board are
				' enabled or disabled together, according to whether that board was reported
				' present.
				If PTNUM(0, Index) And (2 ^ j) Then
					lblIO(j).Enabled = True
				Else
					lblIO(j).Enabled = False
				End If
				If PTNUM(1, Index) And (2 ^ j) Then
					lblIO2(j).Enabled = True
				Else
					lblIO2(j).Enabled = False
				End If
			Next j
			
			' I/O番号表示
			For j = 0 To 3 - 0
				' j \ 2 gives two captions per board. For PTiom = 1 the four captions read Board3,
				' Board3, Board4, Board4.
				lblION(j).Text = "I/O Board" & Hex(PTiom * 2 + j \ 2 + 1)
			Next j
		End If
		Call PlaySound(ClickSnd)
	End Sub
	
	Private Sub optPort_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPort.CheckedChanged
		If eventSender.Checked Then
			' optPort is a control array, and its index is the pair number that SetPortEnable
			' stores in PTiom.
			Dim Index As Short = optPort.GetIndex(eventSender)
			SetPortEnable(Index)
		End If
	End Sub
	
	Private Sub TimIOM_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimIOM.Tick
		Static i(4) As Short
		
		Dim GetF As Short
		
		If CloseF = 0 Then
			' Monf 0 reads the odd board into lblIO and Monf 1 reads the even board into lblIO2.
			' For PTiom = 2 and Monf = 0 the command is "FB5".
			If Monf = 0 Then
				GetF = UioUsbSndGetRep("FB" & Hex(PTiom * 2 + 1), 0)
			Else
				GetF = UioUsbSndGetRep("FB" & Hex(PTiom * 2 + 2), 0)
			End If
			
			' DisplayIOM flips Monf, but only on a successful reply, so a failed read is tried
			' again on the same board at the next tick. ConFlg records whether the last read
			' worked.
			If GetF = 0 Then
				DisplayIOM(gRcv)
				ConFlg = -1
			Else
				ConFlg = 0
			End If
		End If
		
	End Sub
	
	
	Sub ReformIOB(ByRef r As String, ByRef pt As Short)
		Dim j, k, l, getdt As Short
		
		' pt is the single hex digit at character 3 of the reply.
		pt = Val("&H" & Mid(r, 3, 1))
		k = pt * 8
		
		l = 0
		For j = 0 To 7
			' Each of the eight bytes starts at character 5 and takes two hex characters, with the
			' first one read as the low nibble. Example: "3A" gives 3 + 10*16 = 163.
			getdt = Val("&H" & Mid(r, 5 + l, 1))
			getdt = getdt + Val("&H" & Mid(r, 6 + l, 1)) * 16
			BlkMonTbl(j) = getdt
			l = l + 2
		Next j
		
	End Sub
	
	Sub DisplayIOM(ByRef Recv As String)
		Dim pts As Short
		Dim ms As String
		Dim i, k As Short
		
		' Fills BlkMonTbl from the reply before the labels are redrawn.
		Call ReformIOB(Recv, pts)
		
		For i = 0 To 15 Step 2
			ms = lblIO(i \ 2).Text
			' Bit b of the byte is written at characters 2b+1 and 2b+2, so bit 0 is on the left.
			' Example: &H05 gives " 1 0 1 0 0 0 0 0". The Mid statement keeps the string's length,
			' so the label text must already hold 16 characters.
			For k = 0 To 15 Step 2
				If BlkMonTbl(i \ 2) And (2 ^ (k \ 2)) Then
					Mid(ms, k + 1, 2) = " 1"
				Else
					Mid(ms, k + 1, 2) = " 0"
				End If
			Next k
			
			If Monf = 0 Then
				lblIO(i \ 2).Text = ms
			Else
				lblIO2(i \ 2).Text = ms
			End If
			
		Next i
		
		' Flipping Monf makes the next tick read the other board of the pair.
		If Monf = 0 Then
			Monf = 1
		Else
			Monf = 0
		End If
		
	End Sub
	
	Private Sub lblIO_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblIO.MouseDown
		' Pixel coordinates are turned into twips so that they match the 152-twip cell size used
		' below.
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim bitpos As Short
		Dim Index As Short = lblIO.GetIndex(eventSender)
		Dim ms As String
		Dim objB(16) As Byte
		
		Dim ByteI, BitI, BitClmCnt As Short
		Dim ByteD As Byte
		
		' Size  小窓152Twip  大窓192Twip
		' Loc   小 2VRT(６〜168) 4HRT(-17〜-1096)
		'       大 8VRT(9〜96) 8HRT(-22 -1096 -2152 -3208)
		' 以上はLabel
		
		Dim Xoffset, Yoffset As Single   ' ItemクリックX、Y --> label?
		Dim Xwidth, Ywidth As Single     ' Labelサイズ Twips
		Dim HpX, HpY As Single   ' ItemのXポジション(2VRT(６〜168) 4HRT(-17〜-1096))
		Dim FlgX, Flgy, FlgAll As Short   ' 0 False   -1 True
		Dim XI, YI As Short   ' Index
		Dim BitG As Short
		
		' descriptions
		' ----------- lblIO --------------------
		' Y Index --> lblIO(Index)
		
		' Bits On Off
		' Mid$(ms, XI + 1, 2) --> ON " 1"    OFF " 0"
		
		' variables
		' BitI         0 <= BitI <= 15
		' BitClmCnt    "00 01 02 03 16 17 18 19" <-- BitClmCnt
		' XI           Index of lblIO
		' HpX          Position in label   X
		' HpY          Position in label   Y
		
		' setting
		
		Xwidth = 152
		Ywidth = 152
		
		Xoffset = X - 7
		Yoffset = Y
		
		' Each bit cell is 152 twips wide after a 7-twip margin, and XI is twice the column, which
		' is the character offset of that bit in the label text. Example: X = 500 gives Xoffset
		' 493, column 3, XI 6 and HpX 37, so the click is accepted.
		XI = (Xoffset \ Xwidth) * 2
		HpX = Xoffset Mod Xwidth
		' Clicks near the edge of a cell, past column 7, or outside the first row leave a flag at
		' 0 and are ignored.
		If 168 >= HpX And HpX >= 24 And XI <= 14 Then FlgX = - 1
		YI = Yoffset \ Ywidth
		HpY = Yoffset Mod Ywidth
		If 144 >= HpY And HpY >= 24 And YI = 0 Then Flgy = - 1
		
		If FlgX And Flgy Then
			
			' < ON > OFF処理
			ms = lblIO(Index).Text
			' The text now shown decides the direction: " 0" switches the bit on, anything else
			' switches it off. The pin is Index*8 + XI\2 + 1, so label 2 with XI 6 gives pin 20 on
			' board PTiom*2+1.
			If Mid(ms, XI + 1, 2) = " 0" Then   ' OFF => ON
				
				Call UioBitOn(PTiom * 2 + 1, Index * 8 + XI \ 2 + 1)
				
			Else   ' ON => OFF
				
				Call UioBitOff(PTiom * 2 + 1, Index * 8 + XI \ 2 + 1)
				
			End If
			
			' beep sound port0
			Call PlaySound(ClickSnd)
			
		End If
		
	End Sub
	
	Private Sub lblIO2_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblIO2.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		Dim bitpos As Short
		Dim Index As Short = lblIO2.GetIndex(eventSender)
		Dim ms As String
		Dim objB(16) As Byte
		
		Dim ByteI, BitI, BitClmCnt As Short
		Dim ByteD As Byte
		
		' Size  小窓152Twip  大窓192Twip
		' Loc   小 2VRT(６〜168) 4HRT(-17〜-1096)
		'       大 8VRT(9〜96) 8HRT(-22 -1096 -2152 -3208)
		' 以上はLabel
		
		Dim Xoffset, Yoffset As Single   ' ItemクリックX、Y --> label?
		Dim Xwidth, Ywidth As Single     ' Labelサイズ Twips
		Dim HpX, HpY As Single   ' ItemのXポジション(2VRT(６〜168) 4HRT(-17〜-1096))
		Dim FlgX, Flgy, FlgAll As Short   ' 0 False   -1 True
		Dim XI, YI As Short   ' Index
		Dim BitG As Short
		
		' descriptions
		' ----------- lblIO2 --------------------
		' Y Index --> lblIO2(Index)
		
		' Bits On Off
		' Mid$(ms, XI + 1, 2) --> ON " 1"    OFF " 0"
		
		' variables
		' BitI         0 <= BitI <= 15
		' BitClmCnt    "00 01 02 03 16 17 18 19" <-- BitClmCnt
		' XI           Index of lblIO
		' HpX          Position in label   X
		' HpY          Position in label   Y
		
		
		' setting
		
		Xwidth = 152
		Ywidth = 152
		
		Xoffset = X - 7
		Yoffset = Y
		
		XI = (Xoffset \ Xwidth) * 2
		HpX = Xoffset Mod Xwidth
		If 168 >= HpX And HpX >= 24 And XI <= 14 Then FlgX = - 1
		YI = Yoffset \ Ywidth
		HpY = Yoffset Mod Ywidth
		If 144 >= HpY And HpY >= 24 And YI = 0 Then Flgy = - 1
		
		If FlgX And Flgy Then
			
			' < ON > OFF処理
			ms = lblIO2(Index).Text
			If Mid(ms, XI + 1, 2) = " 0" Then   ' OFF => ON
				
				' Works the same way as lblIO_MouseDown, but targets the even board of the pair,
				' PTiom*2+2.
				Call UioBitOn(PTiom * 2 + 2, Index * 8 + XI \ 2 + 1)
				
			Else   ' ON => OFF
				
				Call UioBitOff(PTiom * 2 + 2, Index * 8 + XI \ 2 + 1)
				
			End If
			
			' beep sound port1
			Call PlaySound(ClickSnd)
			
		End If
		
	End Sub
	
	Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
		
		Dim k As Short
		
		' Open
		UioOpen()
		
		' UioOpen reports failure through erf, and the controls stay disabled unless erf is 0.
		If erf = 0 Then
			cmdOpen.Enabled = False
			cmdClose.Enabled = True
			
			TimIOM.Enabled = True
			' CloseF must be 0 before SetPortEnable runs, because otherwise SetPortEnable would
			' skip enabling the labels.
			CloseF = 0
			
			For k = 0 To 7
				' Every label is enabled first, and SetPortEnable then disables the labels of
				' boards that the FC reply did not report.
				lblIO(k).Enabled = True
				lblIO2(k).Enabled = True
			Next k
			
			Call SetEnablePortNum()
			
			cmdOutClr.Enabled = True
			Call SetPortEnable(PTiom)
			
			' <出力>設定コントロール enable
			cmdByteOut.Enabled = True
			cmdBitOn.Enabled = True
			cmdBitOff.Enabled = True
			cmdWordOut.Enabled = True
			cmdDWordOut.Enabled = True
			cmdOutputSingle.Enabled = True
			cmdInputSingle.Enabled = True
			cmdQinputSingle.Enabled = True
			cmdStatusVersion.Enabled = True
			
			' <入力>設定コントロール enable
			cmdByteInp.Enabled = True
			cmdWordInp.Enabled = True
			cmdDWordInp.Enabled = True
			cmdBitInp.Enabled = True
			
			cmdTest.Enabled = True
			
		End If
		
	End Sub
	
	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		
		Dim i As Short
		
		' An error moves on to the next statement, so the controls are still reset if UioClose or
		' the lookup of lblConf by name fails.
		On Error GoTo ErrorHandler
		
		' Close
		CloseF = - 1
		UioClose()
		
		cmdOpen.Enabled = True
		cmdClose.Enabled = False
		
		TimIOM.Enabled = False
		ConFlg = 0
		Me.Controls("lblConf").BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
		Me.Controls("lblConf").Text = spn + "Comm Off"
		
		For i = 0 To 7
			lblIO(i).Enabled = False
			lblIO2(i).Enabled = False
		Next i
		
		cmdOutClr.Enabled = False
		
		' <出力>設定コントロール disable
		cmdByteOut.Enabled = False
		cmdBitOn.Enabled = False
		cmdBitOff.Enabled = False
		cmdWordOut.Enabled = False
		cmdDWordOut.Enabled = False
		cmdOutputSingle.Enabled = False
		cmdInputSingle.Enabled = False
		cmdQinputSingle.Enabled = False
		cmdStatusVersion.Enabled = False
		
		' <入力>設定コントロール disable
		cmdByteInp.Enabled = False
		cmdWordInp.Enabled = False
		cmdDWordInp.Enabled = False
		cmdBitInp.Enabled = False
		
		cmdTest.Enabled = False
		Exit Sub
ErrorHandler: 
		Resume Next
	End Sub
	
	Private Sub cmdOutClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOutClr.Click
		Call UioAllOutClear()
	End Sub
	
	Private Sub cmdByteOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdByteOut.Click
		
		Dim ByteG, PinG, Dt As Short
		Dim ms As String
		
		ByteG = Val(cmbByteBD.Text)
		' The text is read as hex, so "A5" becomes 165.
		Dt = Val("&H" & txtByteDT.Text)
		
		Select Case cmbBytePIN.SelectedIndex
			Case 0
				' The string returned by the output routines is not used by these handlers.
				ms = UioOutputByte(ByteG, UNIVIO_OUT1_8, Dt)
			Case 1
				ms = UioOutputByte(ByteG, UNIVIO_OUT9_16, Dt)
			Case 2
				ms = UioOutputByte(ByteG, UNIVIO_OUT17_24, Dt)
			Case 3
				ms = UioOutputByte(ByteG, UNIVIO_OUT25_32, Dt)
			Case 4
				ms = UioOutputByte(ByteG, UNIVIO_OUT33_40, Dt)
			Case 5
				ms = UioOutputByte(ByteG, UNIVIO_OUT41_48, Dt)
			Case 6
				ms = UioOutputByte(ByteG, UNIVIO_OUT49_56, Dt)
			Case 7
				ms = UioOutputByte(ByteG, UNIVIO_OUT57_64, Dt)
		End Select
		
	End Sub
	
	Private Sub cmdWordOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWordOut.Click
		Dim ms As String
		Dim ByteG, PinG As Short
		Dim Dt As Integer
		
		ByteG = Val(cmbWordBD.Text)
		Dt = Val("&H" & txtWordDT.Text)
		
		Select Case cmbWordPIN.SelectedIndex
			Case 0
				ms = UioOutputWord(ByteG, UNIVIO_OUT1_16, Dt)
			Case 1
				ms = UioOutputWord(ByteG, UNIVIO_OUT17_32, Dt)
			Case 2
				ms = UioOutputWord(ByteG, UNIVIO_OUT33_48, Dt)
			Case 3
				ms = UioOutputWord(ByteG, UNIVIO_OUT49_64, Dt)
		End Select
		
	End Sub
	
	Private Sub cmdDWordOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDWordOut.Click
		Dim ms As String
		Dim ByteG, PinG As Short
		Dim Dt As Integer
		
		ByteG = Val(cmbDWordBD.Text)
		' The trailing "&" is the Long type character, so Val reads up to eight hex digits as a
		' 32-bit value.
		Dt = Val("&H" & txtDWordDT.Text & "&")
		
		Select Case cmbDWordPIN.SelectedIndex
			Case 0
				ms = UioOutputDWord(ByteG, UNIVIO_OUT1_32, Dt)
			Case 1
				ms = UioOutputDWord(ByteG, UNIVIO_OUT33_64, Dt)
		End Select
		
	End Sub
	
	Private Sub cmdBitOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOn.Click
		
		Dim BdG, BtG As Short
		
		BdG = Val(cmbBtOnBD.Text)
		BtG = Val(cmbBtOnPIN.Text)
		Call UioBitOn(BdG, BtG)
		
	End Sub
	
	Private Sub cmdBitOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOff.Click
		
		Dim BdG, BtG As Short
		
		BdG = Val(cmbBtOffBD.Text)
		BtG = Val(cmbBtOffPIN.Text)
		Call UioBitOff(BdG, BtG)
		
	End Sub
	
	Private Sub cmdOutputSingle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOutputSingle.Click
		
		Dim strrep As String
		Dim ByteD, BitD, Ecnt, BD As Short
		
		BD = 1
		ByteD = 9
		BitD = 6
		
		' These six values match BitD = 6 and are written to board 1 starting at ByteD 9. The same
		' fixed values are used by the single input buttons.
		nBuffer(0) = 1
		nBuffer(1) = 0
		nBuffer(2) = 0
		nBuffer(3) = 1
		nBuffer(4) = 1
		nBuffer(5) = 1
		
		strrep = UioOutputPoint(BD, nBuffer, ByteD, BitD)
	End Sub
	
	
	Private Sub cmdTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTest.Click
		Dim strrep As String
		
		Dim ByteD, BitD, Ecnt, BD As Short
		Dim i As Integer
		
		' Even entries become 0 and odd entries 1, then entries 60 and 1 are changed, and all 64
		' points of board 1 are written and then read back through the output-record and input
		' routines.
		For i = 0 To 63 Step 2
			nBuffer(i) = 0
		Next i
		
		For i = 1 To 63 Step 2
			nBuffer(i) = 1
		Next i
		nBuffer(60) = 1
		nBuffer(1) = 0
		
		strrep = UioOutputPoint(1, nBuffer, 1, 64)
		MessageBox.Show(strrep, "出力データの表示")
		strrep = UioQinputPoint(1, nBuffer, 1, 64)
		MessageBox.Show(strrep, "出力記録の表示")
		strrep = UioInputPoint(1, nBuffer, 1, 64)
		MessageBox.Show(strrep, "入力データの表示")
	End Sub
	
	Private Sub cmdByteInp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdByteInp.Click
		
		Dim BytG As Short
		Dim PinG, Dt As Short
		
		BytG = Val(cmbByteInBD.Text)
		
		Select Case cmbByteInPIN.SelectedIndex
			Case 0
				Dt = UioInputByte(BytG, UNIVIO_IN1_8)
			Case 1
				Dt = UioInputByte(BytG, UNIVIO_IN9_16)
			Case 2
				Dt = UioInputByte(BytG, UNIVIO_IN17_24)
			Case 3
				Dt = UioInputByte(BytG, UNIVIO_IN25_32)
			Case 4
				Dt = UioInputByte(BytG, UNIVIO_IN33_40)
			Case 5
				Dt = UioInputByte(BytG, UNIVIO_IN41_48)
			Case 6
				Dt = UioInputByte(BytG, UNIVIO_IN49_56)
			Case 7
				Dt = UioInputByte(BytG, UNIVIO_IN57_64)
		End Select
		
		
		' Pads to two hex digits, so 5 shows as "05". If Hex gives more than two digits, only the
		' last two are shown.
		lblByteInDT.Text = VB.Right("0" & Hex(Dt), 2)
		
	End Sub
	
	Private Sub cmdWordInp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWordInp.Click
		Dim Dt As Integer
		Dim ByteG, PinG As Short
		
		ByteG = Val(cmbWordInBD.Text)
		
		Select Case cmbWordInPIN.SelectedIndex
			Case 0
				Dt = UioInputWord(ByteG, UNIVIO_IN1_16)
			Case 1
				Dt = UioInputWord(ByteG, UNIVIO_IN17_32)
			Case 2
				Dt = UioInputWord(ByteG, UNIVIO_IN33_48)
			Case 3
				Dt = UioInputWord(ByteG, UNIVIO_IN49_64)
		End Select
		
		' Pads to four hex digits, so &H1F shows as "001F".
		lblWordInDT.Text = VB.Right("000" & Hex(Dt), 4)
		
	End Sub
	
	Private Sub cmdDWordInp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDWordInp.Click
		Dim ByteG, PinG As Short
		Dim Dt As Integer
		
		ByteG = Val(cmbDWordInBD.Text)
		Select Case cmbDWordInPIN.SelectedIndex
			Case 0
				Dt = UioInputDword(ByteG, UNIVIO_IN1_32)
			Case 1
				Dt = UioInputDword(ByteG, UNIVIO_IN33_64)
		End Select
		
		' Pads to eight hex digits for the 32-bit group.
		lblDWordInDT.Text = VB.Right("0000000" & Hex(Dt), 8)
		
	End Sub
	
	Private Sub cmdBitInp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitInp.Click
		
		Dim BdG, BtG, Dt As Short
		
		BdG = Val(cmbBtInBD.Text)
		BtG = Val(cmbBtInPIN.Text)
		Dt = UioBitIinp(BdG, BtG)
		
		lblBitInDT.Text = Hex(Dt)
		
	End Sub
	
	Private Sub cmdInputSingle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInputSingle.Click
		
		Dim strrep As String
		
		Dim BD, ByteD, BitD As Short
		
		BD = 1
		ByteD = 9
		BitD = 6
		
		' Reads the same fixed board, byte and count as cmdOutputSingle_Click and shows the
		' returned string as it comes.
		strrep = UioInputPoint(BD, nBuffer, ByteD, BitD)
		
		lblIinSingle.Text = strrep
		
	End Sub
	
	Private Sub cmdQinputSingle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQinputSingle.Click
		
		Dim strrep As String
		
		Dim ByteD, BitD, Ecnt, BD As Short
		
		BD = 1
		ByteD = 9
		BitD = 6
		
		strrep = UioQinputPoint(BD, nBuffer, ByteD, BitD)
		
		lblQinSingle.Text = strrep
		
	End Sub
	
	
	Private Sub cmdStatusVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStatusVersion.Click
		
		' Get Status & Version
		Call UioGetStatus()
		
		lblStatus.Text = VB.Right("0" & Hex(ExtIoF), 2)
		lblVersion.Text = VerStr
		
	End Sub
End Class
