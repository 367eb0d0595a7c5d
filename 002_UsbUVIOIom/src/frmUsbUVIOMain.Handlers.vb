' Event handlers for a USB I/O unit form: opening and closing the link, polling board inputs on a
' timer, toggling single output bits by clicking on a label, and sending timed-pulse and
' measurement commands. Each timer tick polls one board of the selected pair, PTiom*2+1 or
' PTiom*2+2, chosen by Monf. DisplayIOM flips Monf, so successive successful ticks alternate
' between lblIO and lblIO2. ReformIOB decodes the reply into the shared BlkMonTbl. CloseF gates
' the polling and the label updates, and cmdOpen must succeed (erf = 0) before polling starts.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmUsbUVIOMain
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------
    'Set UIO Port Enable for IO 0-7bit

    Private Sub SetPortEnable(ByRef Index As Short)
        Dim i As Short

        ' PTiom holds the selected port pair. Polling and clicks derive board numbers from it as
        ' PTiom*2+1 and PTiom*2+2.
        PTiom = Index
        If CloseF = 0 Then
            For i = 0 To 7
                ' PTNUM(0,Index) and PTNUM(1,Index) are bit masks, and bit i enables label i. For
                ' example, a mask of &H0F enables labels 0 to 3 only.
                If (PTNUM(0, Index) And (2 ^ i)) Then
                    lblIO.Item(i).Enabled = True
                Else
                    lblIO.Item(i).Enabled = False
                End If
                If (PTNUM(1, Index) And (2 ^ i)) Then
                    lblIO2.Item(i).Enabled = True
                Else
                    lblIO2.Item(i).Enabled = False
                End If
            Next i
            For i = 0 To 3
                ' i\2 yields 0,0,1,1, so with PTiom=1 the captions read board 3, 3, 4, 4 in hex.
                lblION.Item(i).Text = "I/O Board" & Hex(PTiom * 2 + i \ 2 + 1)
            Next i
        End If
        PlaySound(ClickSnd)
    End Sub

    Private Sub optPort_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPort.CheckedChanged
        ' CheckedChanged also fires for the button being unchecked, so only the newly checked one
        ' reconfigures the labels.
        If eventSender.Checked Then
            Dim index As Short = optPort.GetIndex(eventSender)
            SetPortEnable(index)
        End If
    End Sub

    Private Sub TimIOM_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimIOM.Tick
        Static ComCmd(4) As Short
        Dim EXRt As Short
        Dim Rep As String

        ' A failed reply leaves Monf unchanged, so the same board is polled again on the next
        ' tick.
        If CloseF = 0 Then
            If Monf = False Then
                EXRt = UioUsbSndGetRep("FB" & Hex(PTiom * 2 + 1), 0)
            Else
                EXRt = UioUsbSndGetRep("FB" & Hex(PTiom * 2 + 2), 0)
            End If
            If EXRt = 0 Then
                Rep = gRcv
                DisplayIOM(Rep)
                ' ConFlg is -1 after a good reply and 0 after a failed one.
                ConFlg = -1
            Else
                ConFlg = 0
            End If
        End If
    End Sub


    Public Sub ReformIOB(ByRef r As String, ByRef pt As Short)
        Dim BoardNum, i, High, Low As Short
        ' Character 3 of the reply is one hex digit returned through pt. From character 5 onward
        ' come eight two-character byte fields, low nibble first, so "3A" gives 3 + 10*16 = 163.
        pt = Val("&H" & Mid(r, 3, 1))
        BoardNum = pt * 8
        High = 0
        For i = 0 To 7
            Low = Val("&H" & Mid(r, 5 + High, 1))
            Low = Low + Val("&H" & Mid(r, 6 + High, 1)) * 16
            BlkMonTbl(i) = Low
            High = High + 2
        Next i
    End Sub

    Public Sub DisplayIOM(ByRef Recv As String)
        Dim i, ii, Pt As Short
        Dim ss As String

        Call ReformIOB(Recv, Pt)
        ' The Step 2 loops make i\2 the label index and ii\2 the bit number, and each bit occupies
        ' two characters at offset ii+1. The Mid statement overwrites in place and never lengthens
        ' the string, so the label text must already be long enough.
        For i = 0 To 15 Step 2
            ss = lblIO.Item(i \ 2).Text
            For ii = 0 To 15 Step 2
                If (BlkMonTbl(i \ 2) And (2 ^ (ii \ 2))) <> 0 Then
                    Mid(ss, ii + 1, 2) = " 1"
                Else
                    Mid(ss, ii + 1, 2) = " 0"
                End If
            Next ii
            If Monf = False Then
                lblIO.Item(i \ 2).Text = ss
            Else
                lblIO2.Item(i \ 2).Text = ss
            End If
        Next i
        ' This toggle must stay in step with the board choice in TimIOM_Tick.
        If Monf = True Then
            Monf = False
        Else
            Monf = True
        End If
    End Sub

    Private Sub lblIO_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblIO.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' The hit-test constants below are in twips.
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim index As Short = lblIO.GetIndex(eventSender)
        Dim ON_Status(16) As Byte
        Dim H, L As Short
        Dim PX, lx, PY, ly, Ry, Dx1, j As Single
        ' Bit cells are 152 twips wide after a 7-twip margin. For X=361, PX=354, so
        ' j=(354\152)*2=4 and lx=50, which is a hit on bit 2, characters 5-6.
        Dx1 = 152
        PX = X - 7 : PY = Y
        j = (PX \ Dx1) * 2
        lx = PX Mod Dx1
        If 24 <= lx And lx <= 168 And j <= 14 Then
            H = -1
        End If
        ly = PY \ Dx1
        Ry = PY Mod Dx1
        ' Only the band 24 to 144 twips down the first row counts as a hit.
        If 24 <= Ry And Ry <= 144 And ly = 0 Then
            L = -1
        End If
        ' H and L start at 0, so the toggle runs only when both are -1.
        If H And L Then
            Dim ss As String
            ss = lblIO.Item(index).Text
            ' The displayed state decides the action: " 0" switches the bit on and anything else
            ' switches it off. The bit number is 1-based, so label 1, bit 2 gives 8+2+1=11.
            If Mid(ss, j + 1, 2) = " 0" Then
                UioBitOn(PTiom * 2 + 1, index * 8 + j \ 2 + 1)
            Else
                UioBitOff(PTiom * 2 + 1, index * 8 + j \ 2 + 1)
            End If
            PlaySound(ClickSnd)
        End If
    End Sub

    Private Sub lblIO2_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblIO2.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim index As Short = lblIO2.GetIndex(eventSender)
        Dim ON_Status(16) As Byte
        Dim H, L As Short
        Dim PX, lx, PY, ly, Ry, Dx1, j As Single
        Dx1 = 152
        PX = X - 7 : PY = Y
        j = (PX \ Dx1) * 2
        lx = PX Mod Dx1
        If 24 <= lx And lx <= 168 And j <= 14 Then
            H = -1
        End If
        ly = PY \ Dx1
        Ry = PY Mod Dx1
        If 24 <= Ry And Ry <= 144 And ly = 0 Then
            L = -1
        End If
        If H And L Then
            Dim ss As String
            ss = lblIO2.Item(index).Text
            If Mid(ss, j + 1, 2) = " 0" Then
                ' This uses the even board PTiom*2+2 to match the board that lblIO2 displays.
                UioBitOn(PTiom * 2 + 2, index * 8 + j \ 2 + 1)
            Else
                UioBitOff(PTiom * 2 + 2, index * 8 + j \ 2 + 1)
            End If
            PlaySound(ClickSnd)
        End If
    End Sub

    Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
        Dim ii, Exrt As Short

        ' UioOpen reports failure through erf, and nothing is enabled unless erf is 0.
        UioOpen()
        If erf = 0 Then
            cmdOpen.Enabled = False
            cmdClose.Enabled = True
            AllEnable()
            TimIOM.Enabled = True
            CloseF = 0
            For ii = 0 To 7
                lblIO.Item(ii).Enabled = True
                lblIO2.Item(ii).Enabled = True
            Next ii
            SetEnablePortNum()
            cmdOutClr.Enabled = True
            ' All labels were just enabled, so this reapplies the PTNUM masks for the current
            ' pair.
            SetPortEnable(PTiom)
        End If

    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Dim ii As Short
        Dim ExRt As Short

        ' With Resume Next, a failing statement is skipped and the remaining UI reset still runs.
        On Error GoTo ErOut

        ' Setting CloseF first makes any tick that runs before the timer stops do nothing.
        CloseF = -1
        UioClose()
        cmdOpen.Enabled = True
        cmdClose.Enabled = False
        TimIOM.Enabled = False
        ConFlg = 0

        Me.Controls("lblConf").BackColor = System.Drawing.ColorTranslator.FromOle(&H80FFFF)
        Me.Controls("lblConf").Text = spn + "Comm Off"
        For ii = 0 To 7
            lblIO.Item(ii).Enabled = False
            lblIO2.Item(ii).Enabled = False
        Next ii
        cmdOutClr.Enabled = False
        AllDisenable()
        Exit Sub
ErOut:
        Resume Next
    End Sub

    Private Sub cmdOutClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOutClr.Click
        UioAllOutClear()
    End Sub

    Private Sub cmdBitOnOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOnOff.Click
        Dim board, pole, Pin, ExRt As Short
        Dim OnOffTime, WaitTime As Integer
        Dim point As Short
        Dim Cmd As String

        ' Polling is paused so the timer's requests do not interleave with this command's reply.
        TimIOM.Enabled = False
        point = Val(cmbPoleOnOf.Text)
        OnOffTime = Val(txtBitTimeOnOf.Text)
        board = Val("&H" & cmbBitBoardOnOf.Text)
        Pin = Val(cmbBitOnOfPin.Text)
        ' The reply wait grows with the pulse time. For example, 5000 gives 5000/10 + 3000 = 3500.
        WaitTime = OnOffTime / 10 + 3000
        ' The command is "KW", then point and board as single hex digits, pin as 2 hex digits and
        ' time as 5 hex digits. Point 1, board A, pin 5 and time 5000 give "KW1A0501388".
        Cmd = "KW" & Hex(point) & Hex(board) & VB.Right("0" & Hex(Pin), 2) & VB.Right("0000" & Hex(OnOffTime), 5)
        UioUSBWrite(Cmd)
        ExRt = UioUsbGetRep(WaitTime)
        TimIOM.Enabled = True
    End Sub

    Private Sub cmdGetWidth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetWidth.Click
        Dim point, board, pole, PulseWidth, Pin, ExRt As Short
        Dim Time As Integer
        Dim i As Single
        Dim Cmd As String

        TimIOM.Enabled = False
        lblStat2.Text = ""
        lblWidth.Text = ""
        lblStat2.Refresh()
        lblWidth.Refresh()
        pole = Val(cmbPoleWidth.Text)
        Time = Val(txtWidTime.Text)
        board = Val("&H" & cmbBitBoardWidth.Text)
        Pin = Val(cmbBitWidthPin.Text)
        ' The command is "KU0", then board, a 2-digit pin, pole and a 4-digit hex time. A time of
        ' 1000 becomes "03E8".
        Cmd = "KU0" & Hex(board) & VB.Right("0" & Hex(Pin), 2) & Hex(pole) & VB.Right("000" & Hex(Time), 4)
        UioUSBWrite(Cmd)
        ' The value left in i is shown divided by ten with one decimal, so 1234 is displayed as
        ' 123.4.
        PulseWidth = UioGetPulseWidth(i, Time)
        lblStat2.Text = PulseWidth
        i = i / 10
        lblWidth.Text = VB6.Format(i, "####.0")
        TimIOM.Enabled = True
    End Sub

    Private Sub cmdGetInterval_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetInterval.Click
        Dim i As Single
        Dim pole, tpole, board, tboard, pin, epin, ExRt As Short
        Dim Time As Integer
        Dim Cmd As String

        TimIOM.Enabled = False
        lblStatInt.Text = ""
        lblStatInt.Refresh()
        lblWidthInt.Text = ""
        lblWidthInt.Refresh()
        Time = Val(txtIntTime.Text)
        tpole = Val(cmbPoleTrg.Text)
        pole = Val(cmbPoleEnd.Text)
        tboard = Val("&H" & cmbBoardTrg.Text)
        board = Val("&H" & cmbBoardEnd.Text)
        epin = Val(cmbPinTrg.Text)
        pin = Val(cmbPinEnd.Text)
        ' The trigger board, pin and pole come first, then the end board, pin and pole, then the
        ' 4-digit hex time.
        Cmd = "KT0" & Hex(tboard) & VB.Right("0" & Hex(epin), 2) & Hex(tpole) & Hex(board) & VB.Right("0" & Hex(pin), 2) & Hex(pole) & VB.Right("000" & Hex(Time), 4)
        UioUSBWrite(Cmd)
        ExRt = UioGetIntervalPulse(i, Time)
        ' The return code is shown as is, and i is scaled the same way as in cmdGetWidth_Click.
        lblStatInt.Text = ExRt
        i = i / 10
        lblWidthInt.Text = VB6.Format(i, "####.0")
        TimIOM.Enabled = True
    End Sub

End Class
