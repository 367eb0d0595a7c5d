' Sets up the main form of a USB I/O board tool. On load it writes the help text, fills the board,
' pin and pole combo boxes, and disables the three action buttons, leaving the form in a
' no-device-open state. On closing it records the window position, saves settings, closes the
' device when CloseF is 0, and then ends the process. SetEnablePortNum sends "FC" to the device,
' reads back a bitmask of present boards into SELBD, and marks the matching PTNUM entries. These
' routines work through shared values such as CloseF, gRcv, SELBD and PTNUM.
Option Strict Off
Option Explicit On
Partial Friend Class frmUsbUVIOMain
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#Region "Windows Form Designer generated code "
	Public WithEvents cmbBoardEnd As System.Windows.Forms.ComboBox
	Public WithEvents cmbBoardTrg As System.Windows.Forms.ComboBox
	Public WithEvents cmbBitBoardWidth As System.Windows.Forms.ComboBox
	Public WithEvents cmbBitBoardOnOf As System.Windows.Forms.ComboBox
	Public WithEvents txtIntTime As System.Windows.Forms.TextBox
	Public WithEvents cmbPoleTrg As System.Windows.Forms.ComboBox
	Public WithEvents cmbPinTrg As System.Windows.Forms.ComboBox
	Public WithEvents cmdGetInterval As System.Windows.Forms.Button
	Public WithEvents cmbPoleEnd As System.Windows.Forms.ComboBox
	Public WithEvents cmbPinEnd As System.Windows.Forms.ComboBox
	Public WithEvents cmdGetWidth As System.Windows.Forms.Button
	Public WithEvents cmbBitWidthPin As System.Windows.Forms.ComboBox
	Public WithEvents cmbPoleWidth As System.Windows.Forms.ComboBox
	Public WithEvents txtWidTime As System.Windows.Forms.TextBox
	Public WithEvents cmbPoleOnOf As System.Windows.Forms.ComboBox
	Public WithEvents cmbBitOnOfPin As System.Windows.Forms.ComboBox
	Public WithEvents txtBitTimeOnOf As System.Windows.Forms.TextBox
	Public WithEvents cmdBitOnOff As System.Windows.Forms.Button
	Public WithEvents Line10 As System.Windows.Forms.Label
	Public WithEvents lblExplain As System.Windows.Forms.Label
	Public WithEvents Line6 As System.Windows.Forms.Label
	Public WithEvents _Line2_2 As System.Windows.Forms.Label
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents lblStatInt As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents lblWidthInt As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents Line9 As System.Windows.Forms.Label
	Public WithEvents Line11 As System.Windows.Forms.Label
	Public WithEvents Line12 As System.Windows.Forms.Label
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents Line13 As System.Windows.Forms.Label
	Public WithEvents Line14 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents lblWidth As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents lblStat2 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
#End Region
#End Region

    Private Sub frmUsbUVIOMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'フォームが呼ばれたときの処理
        lblExplain.Text = "【 説明 】" & vbCrLf & _
                          "   BD:基板指定,PIN:PIN指定" & vbCrLf & vbCrLf & _
                          "  (1) Bit On/Off: 指定BDの" & vbCrLf & _
                          "    指定PINをPole1でOn/Off" & vbCrLf & _
                          "    しPole0でOff/Onします" & vbCrLf & vbCrLf & _
                          "  (2) Get Pulse Width:" & vbCrLf & _
                          "    指定BDの指定PIN入力を" & vbCrLf & _
                          "    Pole1で正,Pole0で負の" & vbCrLf & _
                          "    パルス幅を測定します" & vbCrLf & vbCrLf & _
                          "  (3) Get Interval Pulses:" & vbCrLf & _
                          "    ふたつのパルスの間隔を" & vbCrLf & _
                          "    測定します、開始と終了" & vbCrLf & _
                          "    のトリガの正負をそれぞ" & vbCrLf & _
                          "    れのPoleで指定します"

        ' FormClosing calls UioClose only when CloseF is 0, so starting at -1 keeps a close before
        ' any open from calling UioClose.
        CloseF = -1
        cmdClose.Enabled = False

        'オープン状態の設定
        Call SetComboBox()
        ' Starting button state for no device open: Open is usable and Close is not; the close
        ' handler is then called directly with cmdClose as sender, after gRcv has been emptied.
        cmdOpen.Enabled = True
        cmdClose.Enabled = False
        'UioとUACコンタクトON/OFFボタンの標準外設定
        Call AllDisenable()
        'gRcvをクリアしておく
        gRcv = ""
        'USBの初期化
        Call cmdClose_Click(cmdClose, New System.EventArgs())

        'イベント関連のフォームの初期化
        TimIOM.Interval = 100
        ' The 100 ms timer is configured here but left stopped.
        TimIOM.Enabled = False
        ' Checking this option button can raise its CheckedChanged event during load.
        optPort(PTiom).Checked = True

    End Sub


    Private Sub frmUsbUVIOMain_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel is copied here and written back unchanged at the end, so this handler never
        ' cancels the close.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason


        '起動フォームを閉じたときの終了処理
        'フォームを閉じる時にLeft,Topを取得
        IoFrmTop = Me.Top
        ' The position is stored before frmUsbUVIOMainSave runs, so that call sees the current Top
        ' and Left.
        IoFrmLeft = Me.Left
        Call frmUsbUVIOMainSave()

        '閉じられるフォームがマスターページの場合
        If CloseF = 0 Then
            ' Runs only when CloseF is 0; with the initial -1 the device close is skipped.
            Call UioClose()
        End If

        eventArgs.Cancel = Cancel
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub frmUsbUVIOMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'プログラムを完全に終了する
        End
    End Sub


    ''' <summary>
    ''' Items are appended without clearing, so this is meant to run once; a second call would
    ''' duplicate every entry.
    ''' </summary>
    Public Sub SetComboBox()
        '各ComboBoxに数値項目を作る
        Dim n As Short

        ' Item order is "1" then "0", so SelectedIndex 0 makes Pole 1 the default.
        cmbPoleOnOf.Items.Add("1")
        cmbPoleOnOf.Items.Add("0")
        cmbPoleOnOf.SelectedIndex = 0

        For n = 1 To 64
            ' Str puts a leading space before positive numbers, so the items read " 1" to " 64"
            ' and any code reading them must convert rather than compare strings.
            cmbBitOnOfPin.Items.Add((Str(n)))
        Next n

        cmbBitOnOfPin.SelectedIndex = 0

        cmbPoleWidth.Items.Add("1")
        cmbPoleWidth.Items.Add("0")
        cmbPoleWidth.SelectedIndex = 0

        For n = 1 To 64
            cmbBitWidthPin.Items.Add((Str(n)))
        Next n
        cmbBitWidthPin.SelectedIndex = 0

        cmbPoleTrg.Items.Add("1")
        cmbPoleTrg.Items.Add("0")
        cmbPoleTrg.SelectedIndex = 0

        cmbPoleEnd.Items.Add("1")
        cmbPoleEnd.Items.Add("0")
        cmbPoleEnd.SelectedIndex = 0
        'Bit なのでもっと増やす必要はない
        'Board の数
        For n = 1 To 8
            ' The four board lists are filled in one loop with boards 1 to 8 and all default to
            ' board 1.
            cmbBitBoardOnOf.Items.Add((Str(n)))
            cmbBitBoardWidth.Items.Add((Str(n)))
            cmbBoardTrg.Items.Add((Str(n)))
            cmbBoardEnd.Items.Add((Str(n)))
        Next n
        cmbBitBoardOnOf.SelectedIndex = 0
        cmbBitBoardWidth.SelectedIndex = 0
        cmbBoardTrg.SelectedIndex = 0
        cmbBoardEnd.SelectedIndex = 0

        For n = 1 To 64
            cmbPinTrg.Items.Add((Str(n)))
        Next n
        cmbPinTrg.SelectedIndex = 0

        For n = 1 To 64
            cmbPinEnd.Items.Add((Str(n)))
        Next n
        ' Index 1 makes the end-trigger pin default to pin 2, so the start and end triggers begin
        ' on different pins.
        cmbPinEnd.SelectedIndex = 1

        ' The cmdOutClr caption is set here in code instead of in the designer.
        cmdOutClr.Text = "ALL Port CLS"
    End Sub

    ''' <summary>
    ''' Disables all three measurement buttons together; AllEnable below reverses this.
    ''' </summary>
    Public Sub AllDisenable()
        'ALL Disenable cmdUacPol.disenable判定
        cmdBitOnOff.Enabled = False
        cmdGetWidth.Enabled = False
        cmdGetInterval.Enabled = False
    End Sub
    Public Sub AllEnable()
        'ALL Enable　すべて使用可能
        cmdBitOnOff.Enabled = True
        cmdGetWidth.Enabled = True
        cmdGetInterval.Enabled = True
    End Sub

    ''' <summary>
    ''' Depending on the device reply, the board bitmask is split into PTNUM, with two boards
    ''' sharing each second index 0 to 3.
    ''' </summary>
    Public Sub SetEnablePortNum()
        Dim ret As Short
        Dim BDcount As Short
        '利用可能な基板ナンバーを取得し、ボタンに反映する

        '気のせいかもしれないがレスポンスが帰ってこないときがある
        'とあるノートパソコン  115kB かかったりした。

        '基板認識数の確認
        ret = UioUsbSndGetRep("FC", 0)
        ' SELBD is decoded from characters 4 and 5 of gRcv as hex before ret is checked, so it is
        ' overwritten even when the call fails. For example, "05" gives SELBD = 5.
        SELBD = Val("&H" & Mid(gRcv, 4, 2))
        ' PTNUM is cleared and rebuilt only on a 0 return; on failure it keeps its old values.
        If ret = 0 Then  '正常
            '変数クリア
            For BDcount = 0 To 7
                ' BDcount \ 2 maps 0 to 7 onto 0 to 3, so each PTNUM cell is cleared twice; this
                ' is harmless.
                PTNUM(0, BDcount \ 2) = 0
                PTNUM(1, BDcount \ 2) = 0
            Next BDcount
            For BDcount = 0 To 7
                ' Bit BDcount of SELBD set means board BDcount+1 is present. The And result is
                ' nonzero for a set bit, which is taken as True.
                If (SELBD And (2 ^ BDcount)) Then
                    '基板有
                    If (BDcount + 1) Mod 2 Then  '奇数カードを下位へ
                        ' Odd board numbers (even BDcount) go to row 0 and even ones to row 1. The
                        ' two Ors together give &HFF. For example, SELBD = 5 sets PTNUM(0,0) and
                        ' PTNUM(0,1) to &HFF and leaves the rest 0.
                        PTNUM(0, BDcount \ 2) = PTNUM(0, BDcount \ 2) Or &HFS
                        PTNUM(0, BDcount \ 2) = PTNUM(0, BDcount \ 2) Or &HF0S
                    Else
                        PTNUM(1, BDcount \ 2) = PTNUM(1, BDcount \ 2) Or &HFS
                        PTNUM(1, BDcount \ 2) = PTNUM(1, BDcount \ 2) Or &HF0S
                    End If
                End If
            Next BDcount
        End If
    End Sub

End Class
