' Drives a USB I/O board through WinUSB with a line-based ASCII protocol: each command goes out as
' ASCII text ending in CR in one bulk write, and the reply, cut after its first CR, is stored in
' the shared string gRcv. Pin-level routines move 1 to 64 pin states between the shared array
' nBuffer and hex digits, four pins per digit with the lowest pins first. The byte, word and dword
' wrappers turn an integer into nBuffer bits, or turn hex digits back into an integer, starting at
' pin nNo*8+1. Every exchange goes through UioUsbSndGetRep. It writes the command, polls for a
' reply until a deadline, and makes one more attempt after closing and reopening the device. If
' that attempt also fails, it ends the program through UioTimeOutMessage. UioOpen must set
' OpenFlag before any exchange, and OpenFlag, gRcv, nBuffer, flg, erf and IomFlg are overwritten
' by each call.
Option Explicit On

Module USB_UVIO_WB
    Public deviceNotificationHandle As IntPtr
    Public Const INVALID_HANDLE_VALUE As Short = -1
    Public Const ERROR_INVALID_HANDLE As Short = 6

    ''' <summary>
    ''' IomFlg is cleared while an exchange or pulse wait is in progress and set back to True when
    ''' it finishes.
    ''' </summary>
    Public IomFlg As Boolean, UerrN As Integer
    ''' <summary>
    ''' UerrR counts the retries made by UioUsbSndGetRep and is not reset anywhere in this module.
    ''' </summary>
    Public UerrR As Integer
    ''' <summary>
    ''' Bit n of ExtIoF is set when board n+1 is reported present by the FC reply; VerStr keeps the
    ''' whole V reply, including its CR; gRcv always holds the latest reply, or "" after a failed
    ''' read.
    ''' </summary>
    Public ExtIoF As Short, VerStr As String, gRcv As String
    ''' <summary>
    ''' flg holds the last exchange result from UioUsbSndGetRep; erf is 0 or 1 as set by UioOpen and
    ''' UioUsbGetRep.
    ''' </summary>
    Public flg As Short, erf As Short
    Public Inst As Integer

    'UNIO High IO board
    Public Const UNIVIO_IN1_8 As Short = 0
    ''' <summary>
    ''' Each value is the 8-pin group index passed as nNo, and the start pin is nNo*8+1, so
    ''' UNIVIO_IN17_24 = 2 starts at pin 17; the 16-pin and 32-pin names reuse the index of their
    ''' first group, e.g. UNIVIO_IN33_64 = 4 also starts at pin 33.
    ''' </summary>
    Public Const UNIVIO_IN9_16 As Short = 1
    Public Const UNIVIO_IN17_24 As Short = 2
    Public Const UNIVIO_IN25_32 As Short = 3
    Public Const UNIVIO_IN33_40 As Short = 4
    Public Const UNIVIO_IN41_48 As Short = 5
    Public Const UNIVIO_IN49_56 As Short = 6
    Public Const UNIVIO_IN57_64 As Short = 7
    Public Const UNIVIO_IN1_16 As Short = 0
    Public Const UNIVIO_IN17_32 As Short = 2
    Public Const UNIVIO_IN33_48 As Short = 4
    Public Const UNIVIO_IN49_64 As Short = 6
    Public Const UNIVIO_IN1_32 As Short = 0
    Public Const UNIVIO_IN33_64 As Short = 4

    ''' <summary>
    ''' Output names use the same group numbering as the input names.
    ''' </summary>
    Public Const UNIVIO_OUT1_8 As Short = 0
    Public Const UNIVIO_OUT9_16 As Short = 1
    Public Const UNIVIO_OUT17_24 As Short = 2
    Public Const UNIVIO_OUT25_32 As Short = 3
    Public Const UNIVIO_OUT33_40 As Short = 4
    Public Const UNIVIO_OUT41_48 As Short = 5
    Public Const UNIVIO_OUT49_56 As Short = 6
    Public Const UNIVIO_OUT57_64 As Short = 7
    Public Const UNIVIO_OUT1_16 As Short = 0
    Public Const UNIVIO_OUT17_32 As Short = 2
    Public Const UNIVIO_OUT33_48 As Short = 4
    Public Const UNIVIO_OUT49_64 As Short = 6
    Public Const UNIVIO_OUT1_32 As Short = 0
    Public Const UNIVIO_OUT33_64 As Short = 4

    Public myDeviceManagement As New DeviceManagement()
    Public myWinUsbDevice As New WinUsbDevice()
    ''' <summary>
    ''' FindMyDevice converts this to a Guid to locate the device interface.
    ''' </summary>
    Public Const WINUSB_DEMO_GUID_STRING As String = "{955618AC-859E-4f91-9FB1-87D8498C6907}"
    Public Declare Function GetLastError Lib "kernel32" () As Integer
    ''' <summary>
    ''' Every exchange checks this first; UioClose, UioClose_ReOpen, CheckInvalidHandle and a failed
    ''' write in UioUSBWrite clear it.
    ''' </summary>
    Public OpenFlag As Boolean = False  ' デバイスオープン中=True

    ''' <summary>
    ''' Has 65 entries (0 to 64); entry 0 is the first pin of the current range, and every pin-level
    ''' call overwrites it.
    ''' </summary>
    Public nBuffer(64) As Short

    Public Declare Function timeGetTime Lib "winmm.dll" () As Integer
    ''' <summary>
    ''' All deadlines and waits in this module are measured with this millisecond tick count.
    ''' </summary>
    Public Declare Function GetTickCount Lib "kernel32" () As Integer
    Public Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer
    Public Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short
    Public Declare Function GetKeyboardType Lib "user32" (ByVal nTypeFlag As Integer) As Integer
    Public Declare Function ExitWindowsEx Lib "user32" (ByVal uFlags As Integer, ByVal dwReserved As Integer) As Integer
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    '************************************
    '* ユニバーサルＩＯ　インターフェイス
    '************************************
    '==================================
    '** 初期化・オープン・クローズ関数
    '==================================
    Public Sub UioOpen()    ' デバイスオープン
        ' デバイスを検索してオープンする
        OpenFlag = FindMyDevice()
        ' erf reports the open result: 0 when a device was opened, 1 when none was found.
        If OpenFlag = True Then
            erf = 0
        Else
            erf = 1
        End If
    End Sub

    Public Sub UioClose()   ' デバイスクローズ
        ' A second close returns here, so calling UioClose twice touches the handle only once.
        If OpenFlag = False Then Exit Sub
        myWinUsbDevice.CloseDeviceHandle()
        OpenFlag = False
    End Sub

    Public Sub UioAllInit() ' 出力０での初期化
        ' Any nonzero result, including -1 when the device is not open, ends the program through
        ' UioTimeOutMessage.
        flg = UioUsbSndGetRep("ET")
        If flg <> 0 Then UioTimeOutMessage()
    End Sub

    Public Sub UioAllOutClear() ' 出力をすべて０にする
        flg = UioUsbSndGetRep("EC")
        If flg <> 0 Then UioTimeOutMessage()
    End Sub

    '====================
    '**     出力関数
    '====================
    Public Function UioOutputPoint(ByVal BD As Short, ByRef Buf() As Short, ByVal stpin As Short, ByRef num As Short) As String
        ' ポイント単位でＯＮ・ＯＦＦする
        ' 戻り  書き込んだビットデータ（左が上位側、右が下位側）
        Dim buf16 As String = XbufToStr(Buf, stpin, num)
        ' For BD=1, stpin=9, num=8 and digits "D8", the command is "EO1" & "09" & "08" & "D8" =
        ' "EO10908D8"; start and count are always two hex digits.
        flg = UioUsbSndGetRep("EO" & Hex(BD) & Right("0" & Hex(stpin), 2) & Right("0" & Hex(num), 2) & buf16)
        If flg <> 0 Then UioTimeOutMessage()
        ' The digits were built lowest pins first, so reversing them gives a hex number whose bit
        ' k is pin stpin+k: "D8" becomes "8D" = &H8D.
        Return StrReverse(buf16)    ' バッファのビット並びに合わせるため
    End Function

    Public Function UioOutputByte(ByRef BD As Short, ByVal nNo As Int32, ByRef Dat As Short) As String
        ' 1byte単位でＯＮ・ＯＦＦする
        ' 戻り  書き込んだビットデータ（左が上位側、右が下位側）
        Dim mdat As Short
        Dim mno As Short, stpin As Short

        ' nNo 0 to 7 covers pins 1 to 64 in eight-pin groups.
        If (nNo > 7) Or (BD > 8) Then Return ""

        mdat = Dat And &HFF
        ' nNo=2 gives start pin 17.
        stpin = CType(nNo * 8 + 1, Short)
        For mno = 0 To 7
            ' Bit k of Dat goes to nBuffer(k); Dat=&HB1 gives nBuffer 1,0,0,0,1,1,0,1, sent as
            ' "1B" and returned as "B1".
            If (mdat And (2 ^ mno)) <> 0 Then
                nBuffer(mno) = 1
            Else
                nBuffer(mno) = 0
            End If
        Next mno
        Return UioOutputPoint(BD, nBuffer, stpin, 8)
    End Function

    Public Function UioOutputWord(ByRef BD As Short, ByVal nNo As Int32, ByRef wDat As Int32) As String
        ' 1word単位でＯＮ・ＯＦＦする
        Dim mdat As Int32
        Dim mno As Short, stpin As Short

        ' A 16-pin span from nNo*8+1 must end by pin 64, so nNo=6 covers pins 49 to 64.
        If (nNo > 6) Or (BD > 8) Then Return ""

        mdat = wDat And &HFFFFFFFF
        stpin = CType(nNo * 8 + 1, Short)
        For mno = 0 To 15
            If (mdat And (2 ^ mno)) <> 0 Then
                nBuffer(mno) = 1
            Else
                nBuffer(mno) = 0
            End If
        Next mno
        Return UioOutputPoint(BD, nBuffer, stpin, 16)
    End Function

    Public Function UioOutputDWord(ByRef BD As Short, ByVal nNo As Int32, ByRef dwDat As Int32) As String
        ' 1dword単位でＯＮ・ＯＦＦする
        Dim mdat As Int32
        Dim mno As Int32, stpin As Short

        ' A 32-pin span from nNo*8+1 must end by pin 64, so nNo=4 covers pins 33 to 64.
        If (nNo > 4) Or (BD > 8) Then Return ""

        mdat = dwDat And &HFFFFFFFF
        stpin = CType(nNo * 8 + 1, Short)
        For mno = 0 To 31
            ' Bit 31 is the sign bit of a 32-bit integer, so it is taken from whether mdat is
            ' negative.
            If mno = 31 Then
                If mdat < 0 Then
                    nBuffer(mno) = 1
                Else
                    nBuffer(mno) = 0
                End If
            Else
                If (mdat And (2 ^ mno)) <> 0 Then
                    nBuffer(mno) = 1
                Else
                    nBuffer(mno) = 0
                End If
            End If
        Next mno
        Return UioOutputPoint(BD, nBuffer, stpin, 32)
    End Function

    Public Sub UioBitOn(ByRef BD As Short, ByRef pin As Short)
        ' ビットＯＮ
        Dim ret As String
        ' Only the upper bound of pin is checked here; XbufToStr rejects a start pin below 1 by
        ' returning no data digits.
        If (pin > 64) Or (BD > 8) Then Exit Sub
        nBuffer(0) = 1
        ret = UioOutputPoint(BD, nBuffer, pin, 1)
    End Sub

    Public Sub UioBitOff(ByRef BD As Short, ByRef pin As Short)
        ' ビットＯＦＦ
        Dim ret As String
        If (pin > 64) Or (BD > 8) Then Exit Sub
        nBuffer(0) = 0
        ret = UioOutputPoint(BD, nBuffer, pin, 1)
    End Sub

    '====================
    ' **     入力関数
    '====================
    Public Function UioInputPoint(ByRef BD As Short, ByRef Buf() As Short, ByRef stpin As Short, ByRef num As Short) As String
        ' ポイント単位入力
        ' 戻り  読み込んだビットデータ（左が上位側、右が下位側）
        flg = UioUsbSndGetRep("EI" & Hex(BD) & Right("0" & Hex(stpin), 2) & Right("0" & Hex(num), 2))
        If flg <> 0 Then UioTimeOutMessage()
        ' Decodes the reply into nBuffer(0..num-1) and returns the digits with the highest pins
        ' leftmost.
        Dim Stmp As String = XstrToBuf(Buf, stpin, num, gRcv)
        Return Stmp
    End Function

    Public Function UioInputByte(ByRef BD As Short, ByVal nNo As Int32) As Short
        ' 1byte単位入力
        Dim stpin As Short
        Dim Stmp As String
        If (nNo > 7) Or (BD > 8) Then Return 0
        stpin = CType(nNo * 8 + 1, Short)
        Stmp = UioInputPoint(BD, nBuffer, stpin, 8)
        ' The returned digits read as hex give the byte directly: "8D" gives 141.
        Return CType(Val("&H" & Stmp) And &HFF, Short)
    End Function

    Public Function UioInputWord(ByRef BD As Short, ByVal nNo As Int32) As Int32
        ' 1word単位入力
        Dim stpin As Short
        Dim Stmp As String
        If (nNo > 6) Or (BD > 8) Then Return CType(0, Int32)
        stpin = CType(nNo * 8 + 1, Short)
        Stmp = UioInputPoint(BD, nBuffer, stpin, 16)
        Return CType(Val("&H" & Stmp & "&") And &HFFFFFFFF, Int32)
    End Function

    Public Function UioInputDword(ByRef BD As Short, ByVal nNo As Int32) As Int32
        ' 1dword単位入力
        Dim stpin As Short
        Dim Stmp As String
        If (nNo > 4) Or (BD > 8) Then Return CType(0, Int32)
        stpin = CType(nNo * 8 + 1, Short)
        Stmp = UioInputPoint(BD, nBuffer, stpin, 32)
        Return CType(Val("&H" & Stmp & "&") And &HFFFFFFFF, Int32)
    End Function

    Public Function UioBitIinp(ByRef BD As Short, ByRef pin As Short) As Short
        'ビット入力
        Dim Stmp As String
        If (pin > 64) Or (BD > 8) Then Return 0
        Stmp = UioInputPoint(BD, nBuffer, pin, 1)
        ' With one pin, the reply has a single digit 0 or 1, which decimal Val reads unchanged.
        Return CType(Val(Stmp), Short)
    End Function

    '====================
    ' **     クエリー入力
    '====================
    Public Function UioQinputPoint(ByVal BD As Short, ByRef Buf() As Short, ByVal stpin As Short, ByRef num As Short) As String
        ' ポイント単位入力
        ' 戻り  読み込んだビットデータ（左が上位側、右が下位側）
        flg = UioUsbSndGetRep("EO" & Hex(BD) & Right("0" & Hex(stpin), 2) & Right("0" & Hex(num), 2))
        If flg <> 0 Then UioTimeOutMessage()
        Dim Stmp As String = XstrToBuf(Buf, stpin, num, gRcv)
        Return Stmp
    End Function

    Public Function UioQinputByte(ByRef BD As Short, ByVal nNo As Int32) As Short
        ' 1byte単位入力
        Dim stpin As Short
        Dim Stmp As String
        If (nNo > 7) Or (BD > 8) Then Return 0
        stpin = CType(nNo * 8 + 1, Short)
        Stmp = UioQinputPoint(BD, nBuffer, stpin, 8)
        Return CType(Val("&H" & Stmp) And &HFF, Short)
    End Function

    Public Function UioQinputWord(ByRef BD As Short, ByVal nNo As Int32) As Int32
        ' 1word単位入力
        Dim stpin As Short
        Dim Stmp As String
        If (nNo > 6) Or (BD > 8) Then Return CType(0, Int32)
        stpin = CType(nNo * 8 + 1, Short)
        Stmp = UioQinputPoint(BD, nBuffer, stpin, 16)
        Return CType(Val("&H" & Stmp & "&") And &HFFFFFFFF, Int32)
    End Function

    Public Function UioQinputDword(ByRef BD As Short, ByVal nNo As Int32) As Int32
        ' 1dword単位入力
        Dim stpin As Short
        Dim Stmp As String
        If (nNo > 4) Or (BD > 8) Then Return CType(0, Int32)
        stpin = CType(nNo * 8 + 1, Short)
        Stmp = UioQinputPoint(BD, nBuffer, stpin, 32)
        Return CType(Val("&H" & Stmp & "&") And &HFFFFFFFF, Int32)
    End Function

    Public Function UioBitQinp(ByRef BD As Short, ByRef pin As Short) As Short
        'ビット入力
        Dim Stmp As String
        If (pin > 64) Or (BD > 8) Then Return 0
        Stmp = UioQinputPoint(BD, nBuffer, pin, 1)
        Return CType(Val(Stmp), Short)
    End Function

    '===================================
    ' **  ボード存在確認、ステータスチェック
    '===================================
    Public Function UioCheckIOboard(ByRef BdNum As Short) As Boolean
        'ＩＯボード1～8　存在チェック
        If (BdNum < 0) Or (8 < BdNum) Then Return False
        ' Refreshes ExtIoF with two exchanges on every check.
        UioGetStatus()
        ' BdNum=3 tests bit 2 (value 4): ExtIoF=&H05 gives 5 And 4 = 4, so the result is True.
        If (ExtIoF And (2 ^ (BdNum - 1))) <> 0 Then
            UioCheckIOboard = True
        Else
            UioCheckIOboard = False
        End If
    End Function

    Public Sub UioGetStatus()
        'ＩＯボード存在フラグのみ更新
        'ボードタイプとバージョン情報更新
        flg = UioUsbSndGetRep("FC")
        ' Characters 4 and 5 of the FC reply hold the presence bits as two hex digits; flg from FC
        ' is not tested before they are read.
        ExtIoF = CType(Val("&H" & Mid$(gRcv, 4, 2)), Short)
        ' Pauses 10 ms between the FC and V exchanges.
        UioWaitH(10)
        flg = UioUsbSndGetRep("V")
        If flg <> 0 Then UioTimeOutMessage()
        VerStr = gRcv
    End Sub

    '====================
    ' **　パルス測定
    '====================
    Public Function UioGetPulseWidth(ByRef pulwid As Single, ByVal tout As Integer) As Short
        ' パルス幅測定
        IomFlg = False
        ' No command is sent here; the routine only waits for a reply from the device, with
        ' tout=50 giving 50*10+100 = 600 ms.
        tout = tout * 10 + 100
        ' This local flg hides the module-level flg, so the module value is left unchanged.
        Dim flg As Short = UioUsbGetRep(tout)
        Dim errs As Short
        If flg = 0 Then
            ' Reply character 4 is a decimal status digit, and characters 5 to 10 are six hex
            ' digits holding the measured value.
            errs = CType(Val(Mid$(gRcv, 4, 1)), Short)
            pulwid = CType(Val("&H" & Mid$(gRcv, 5, 6) & "&"), Single)
        Else
            ' 9 marks a timeout, but UioTimeOutMessage then ends the program.
            errs = 9
            pulwid = CType(0, Single)
            UioTimeOutMessage()
        End If
        IomFlg = True
        Return errs
    End Function

    Public Function UioGetIntervalPulse(ByRef intpul As Single, ByVal tout As Integer) As Short
        ' パルス間隔測定
        IomFlg = False
        ' Uses the same wait budget and reply layout as UioGetPulseWidth.
        tout = tout * 10 + 100
        Dim flg As Short = UioUsbGetRep(tout)
        Dim errs As Short
        If flg = 0 Then
            errs = CType(Val(Mid$(gRcv, 4, 1)), Short)
            intpul = CType(Val("&H" & Mid$(gRcv, 5, 6) & "&"), Single)
        Else
            errs = 9
            intpul = CType(0, Single)
            UioTimeOutMessage()
        End If
        IomFlg = True
        Return errs
    End Function

    '*****************
    ' * サブルーチン　*
    '*****************
    '-----------------------------------------
    ' Searches for a device with the WinUSB device interface GUID.
    ' GetDeviceHandle returns a Bool if the specifed device is found
    ' and opens the device's first interface (interface 0) and its default setting (setting 0).
    '
    ' If GetDeviceHandle returns True, the device is open
    ' and other methods of WinUsbDevice can be called to communicate with the device.
    '
    '***********************************************************************************
    ' USBデバイスのオープン
    '
    Function FindMyDevice() As Boolean
        Dim MyDeviceGUID As Guid

        Dim DevicePathName As String = ""
        Dim FindResult As Boolean
        Dim OpenResult As Boolean

        Try
            ' When a device is already open, the function returns True at once without searching
            ' again.
            If OpenFlag = False Then
                ' Find a device

                ' Convert the GUID to a .NET Guid
                MyDeviceGUID = New Guid(WINUSB_DEMO_GUID_STRING)

                ' Find a device by calling the FindDeviceFromGuid method in DeviceManagement.vb.
                ' Returns true if an enabled device is found.
                FindResult = myDeviceManagement.FindDeviceFromGuid(MyDeviceGUID, DevicePathName)

                ' Open device and winusb handle
                If FindResult = True Then
                    OpenResult = myWinUsbDevice.GetDeviceHandle(DevicePathName)
                    If OpenResult = True Then
                        OpenFlag = True
                    Else
                        OpenFlag = False
                        ' A failed open closes whatever handle was partly set up.
                        myWinUsbDevice.CloseDeviceHandle()
                    End If
                End If

                ' InitializeDevice runs only after GetDeviceHandle succeeded.
                If OpenFlag = True Then
                    'Initialize the device
                    myWinUsbDevice.InitializeDevice()
                Else
                    MessageBox.Show("Device not found.")
                End If

            End If
            Return OpenFlag
        Catch ex As Exception
            ' Rethrows with the original stack trace.
            Throw
        End Try

    End Function

    ' Returns True if the operating system is Windows XP or later, false otherwise.
    Function Check_OS_XpOrLater() As Boolean
        Dim IsXP As Boolean
        IsXP = myWinUsbDevice.IsWindowsXpOrLater()
        Try
            If Not IsXP Then
                MessageBox.Show("The operating system is not Windows XP or later." & ControlChars.CrLf & _
                       "The WinUsb driver requires Windows XP or later.")
            End If
        Catch ex As Exception
            Throw
        End Try
        Return IsXP
    End Function

    Function SendDataViaTransfer(ByVal senddata As String) As Boolean
        Dim bytes As Byte()
        Dim numberofbytestosend As UInt32
        Dim Result As Boolean
        Dim NewValue As String = ""
        Dim ascii As New System.Text.ASCIIEncoding()   ' Convert a .NET string to an array of bytes

        ' CR marks the end of a command; ASCIIEncoding turns any non-ASCII character into '?'.
        NewValue = senddata + vbCr
        bytes = ascii.GetBytes(NewValue)
        numberofbytestosend = Convert.ToUInt32(bytes.Length)
        Result = myWinUsbDevice.SendViaBulkTransfer(bytes, numberofbytestosend)
        Return Result
    End Function

    Function ReadDataViaBulkTransfer() As Boolean
        ' Using bulk read, read the data from the device into gRcv.
        Dim bytes(63) As Byte
        ' Asks for at most 50 bytes into a 64-byte buffer.
        Dim numberofbytestoread As UInt32 = 50
        Dim numberofbytesread As UInt32
        Dim Success As Boolean
        Dim i, j As Integer
        Dim ascii As New System.Text.ASCIIEncoding()

        i = 0
        myWinUsbDevice.ReadViaBulkTransfer(myWinUsbDevice.myDevInfo.bulkInPipe, numberofbytestoread, bytes, _
                                               numberofbytesread, Success)
        If Success = True Then
            ' The whole 64-byte buffer is decoded, so unfilled bytes become NUL characters; the
            ' loop keeps text up to and including the first CR, and if there is no CR the NULs
            ' stay.
            gRcv = ascii.GetString(bytes)
            For j = 1 To gRcv.Length
                If (Mid(gRcv, j, 1) = vbCr) Then
                    gRcv = Left(gRcv, j)
                    Exit For
                End If
            Next
        Else
            ' A failed read clears gRcv so that an earlier reply is not parsed as a new one.
            gRcv = ""
        End If
        Return Success
    End Function

    Public Sub CheckInvalidHandle()
        ' Error 6 means the handle is no longer valid, so the handle is closed and OpenFlag
        ' cleared to let the next open search again; other error codes are only shown.
        If GetLastError = ERROR_INVALID_HANDLE Then
            ' BluetoothのDCRシャットダウンやPCのスタンバイからの復帰時などで無効なハンドルになった時の処理
            OpenFlag = False
            myWinUsbDevice.CloseDeviceHandle()
            OpenFlag = False
        Else
            MsgBox("Error code: " & Str(GetLastError))
        End If
    End Sub

    ' 書き込み関数とエラーチェック
    Public Sub UioUSBWrite(ByVal WrtMes As String)
        Dim ret As Boolean
        If OpenFlag = True Then
            ret = SendDataViaTransfer(WrtMes)
            ' A failed write closes the device, so later exchanges return -1 until it is reopened.
            If ret = False Then
                UioClose()
            End If
        End If
    End Sub

    Function UioUSBRead() As String
        ' Makes a single read attempt with no waiting or retry.
        ReadDataViaBulkTransfer()
        Return gRcv
    End Function

    Public Sub UioClose_ReOpen()
        ' デバイスクローズ
        OpenFlag = False
        ' OpenFlag is cleared first so that FindMyDevice below searches again instead of returning
        ' at once.
        myWinUsbDevice.CloseDeviceHandle()
        ' Waits one second between closing and searching.
        UioWaitH(1000)

        ' デバイスを検索してオープンする
        OpenFlag = FindMyDevice()
        UioWaitH(10)    'FindMyDeviceのすぐ後ではスリープしているらしくReadDataViaBulkTransferが反応しない
    End Sub

    ' I/Oの確認先頭から順に見る
    Public Function XbufToStr(ByRef Buf() As Short, ByRef stpin As Short, ByRef num As Short) As String
        ' 参照　Buf(#)
        ' 戻り  通信文字列
        Dim _bno As Short, sbuf As Short, nc As Short
        Dim wss As String, tpin As Short, bno As Short

        ' stpin is 1-based: stpin=60 with num=8 gives 59+8 = 67 > 64, so no digits are produced.
        tpin = stpin - 1
        If (tpin < 0) Or ((tpin + num) > 64) Then Return ""

        ' nc is num/4 rounded up, e.g. num=5 needs 2 digits.
        nc = CType(num \ 4, Short)
        If (num Mod 4) <> 0 Then nc = nc + 1
        wss = ""
        tpin = 0
        For _bno = 0 To nc - 1
            sbuf = 0
            For bno = 0 To 3
                ' The weight is 2^bno, so each nBuffer entry becomes one bit of its digit: 1,0,1,1
                ' gives 1+4+8 = 13 = "D".
                sbuf = CType(sbuf + (nBuffer((_bno * 4) + bno) * (2 ^ ((_bno * 4 + bno) Mod 4))), Short)
                tpin = CType(tpin + 1, Short)
                ' Stops inside the last group once num pins are packed, which leaves its high bits
                ' 0.
                If tpin = num Then Exit For
            Next bno
            ' Digits are appended lowest pins first.
            wss = wss + Hex(sbuf)
            sbuf = 0
        Next _bno
        Return wss
    End Function

    Public Function XstrToBuf(ByRef Buf() As Short, ByRef stpin As Short, ByRef num As Short, ByRef rcv As String) As String
        ' 参照　Buf(#)
        ' 戻り  通信文字列
        Dim _bno As Short, sbuf As Short, nc As Short
        Dim wstr As String, tpin As Short, bno As Short

        tpin = stpin - 1
        If (tpin < 0) Or ((tpin + num) > 64) Then Return ""

        nc = CType(num \ 4, Short)
        If (num Mod 4) <> 0 Then nc = nc + 1
        ' Skips the three header characters of the reply.
        wstr = Mid$(rcv, 4)
        If Right$(wstr, 1) = vbCr Then wstr = Left$(wstr, Len(wstr) - 1)
        tpin = 0
        For _bno = 0 To nc - 1
            ' Digit n fills nBuffer(4n) to nBuffer(4n+3) from its bits 0 to 3; "D8" gives 1,0,1,1
            ' then 0,0,0,1.
            sbuf = CType(Val("&H" & Mid$(wstr, _bno + 1, 1)), Short)
            For bno = 0 To 3
                If (sbuf And (2 ^ bno)) <> 0 Then
                    nBuffer((_bno * 4) + bno) = 1
                Else
                    nBuffer((_bno * 4) + bno) = 0
                End If
                tpin = CType(tpin + 1, Short)
                If tpin = num Then Exit For
            Next bno
        Next _bno
        ' Returns every remaining reply digit reversed, highest pins leftmost.
        Return StrReverse(wstr)
    End Function

    ' タイムアウト値を設定し通信する（I/O読込）
    Public Function UioUsbSndGetRep(ByVal Cm As String, Optional ByVal tout As Short = 0) As Short
        ' 戻り　０=正常終了、９=タイムアウト、それ以外は中断
        Dim flg As Short
        Dim ntr2 As String
        Dim cnt As Short

        ' Returns -1 without touching the device when it is not open.
        If OpenFlag = False Then Return -1
        IomFlg = False
        ' A nonzero tout is also sent to the device as two hex digits, e.g. 5 gives "05".
        If tout <> 0 Then Cm = Cm & Right("0" & Hex(tout), 2)
        ' Wait budget in ms: tout 0 gives 1200, tout 5 gives 1250.
        tout = CType((tout * 10) + 1200, Short)

        Do
            UioUSBWrite(Cm)
            flg = UioUsbGetRep(tout)
            IomFlg = True           ' 割込みチェックフラグONにする
            If (flg = 0) Then Return flg    ' タイムアウトではない時
            ' 書き込みエラーとみなしリトライ
            If (cnt >= 1) Then Exit Do
            cnt = CType(cnt + 1, Short)
            UerrR = UerrR + 1
            UioClose_ReOpen()
            ' Reads once after reopening so that a late reply is consumed before the command is
            ' resent; ntr2 only receives it.
            ReadDataViaBulkTransfer()
            ntr2 = gRcv
        Loop
        ' Reached only after the second timeout, and UioTimeOutMessage ends the program.
        UioTimeOutMessage()
        Return flg
    End Function

    ' タイムアウト値を設定し通信する（I/O読込以外）
    Public Function UioUsbGetRep(ByVal wt_tim As Integer) As Short
        Dim et As Integer
        ' Absolute deadline on the GetTickCount clock.
        et = GetTickCount() + wt_tim

        Do
            ' Bulkから読み込み
            If ReadDataViaBulkTransfer() = True Then
                erf = 0
                Exit Do
            End If
            ' Waits 10 ms while pumping window messages before checking the deadline.
            UioWaitH(10)
            erf = 1
            ' The deadline is checked after the wait, so at least one read is always attempted and
            ' erf is 1 when time runs out.
            If GetTickCount() >= et Then Exit Do
            ' repeat loop until time over
        Loop
        Return erf
    End Function

    '========================
    '**　　スリープ
    '========================
    Public Sub UioMyConCommInit()
        Dim SS1 As String
        ' オプション関数（ソフエアーのドライバー設定）
        Application.DoEvents()
        UioUSBWrite("ET")
        ' The Short result is stored in a String and not examined further.
        SS1 = UioUsbGetRep(1000)
    End Sub

    ' High IOのスリープ処理（単位：ms）
    Public Sub UioWaitH(ByRef tw As Short)
        ' Static, so cc_start is shared by every call, including one entered through DoEvents
        ' during another wait.
        Static cc_start As Integer
        cc_start = GetTickCount()
        Do
            ' Exits once tw ms have passed since the start; tw=10 waits at least 10 ms.
            If GetTickCount() - cc_start >= tw Then
                Exit Do
            Else
                Application.DoEvents()  ' 早く停止できるので、こちらの方が反応が早い
            End If
        Loop
    End Sub

    '======================================
    ' **　エラーメッセージとSTOP（RUNプロ限定)
    '======================================
    Public Sub UioDspErrMs(ByRef mess As String)
        ' Disp ERR mess and Stop(for RUN only)
        MsgBox(mess & vbCrLf & "Stop to RUN !")
        End
    End Sub

    '======================================
    ' **　エラーメッセージとSTOP（RUNプロ限定)
    '======================================
    Public Sub UioTimeOutMessage()
        ' UioDspErrMs shows the message and then ends the process, so no caller continues after
        ' this call.
        Dim MesTmp As String = "Time Out! Review TimeOut value and Rerun."
        ' Disp ERR mess and Stop(for RUN only)
        UioDspErrMs(MesTmp)
        End
    End Sub

End Module
