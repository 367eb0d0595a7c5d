Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' UsbUVIOIom's own jobs and rules; the jobs it shares with UsbUVIOMon are in BoardWindowTests.
Public Class UsbUVIOIomTests
    Inherits BoardWindowTests

    ''' <summary>
    ''' Shadows the base's Object field with the concrete form type so these tests bind early; both
    ''' fields hold the same window.
    ''' </summary>
    Private Shadows ReadOnly form As frmUsbUVIOMain

    Public Sub New()
        MyBase.New(AddressOf UsbUVIO_Main.Main)
        form = CType(MyBase.form, frmUsbUVIOMain)
    End Sub

    Protected Overrides Function CommandButtons() As Button()
        ' The base tests expect exactly these four to be enabled only while the board is open.
        Return New Button() {form.cmdOutClr, form.cmdBitOnOff, form.cmdGetWidth, form.cmdGetInterval}
    End Function

    Private Function Field(Of T)(name As String) As T
        ' Reads a private instance field by reflection; a wrong name makes GetField return Nothing
        ' and the call throws.
        Return CType(GetType(frmUsbUVIOMain).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), T)
    End Function

    <Fact>
    Public Sub BitOnOffPulsesThePointAndTheMonitorShowsItsFinalState()
        OpenGroup(0)
        Run(Sub()
                ' The asserts show these choices address board 2 point 10; cmdBitOnOff_Click waits
                ' up to 300/10 + 3000 = 3030 for the reply before it restarts polling.
                form.cmbPoleOnOf.SelectedIndex = 1
                form.cmbBitBoardOnOf.SelectedIndex = 1
                form.cmbBitOnOfPin.SelectedIndex = 9
                form.txtBitTimeOnOf.Text = "300"
                form.cmdBitOnOff.PerformClick()
                Assert.Equal(1S, UioBitQinp(2, 10))
            End Sub)
        ' After the pulse the point stays on, so the polled even board shows row 1 bit 1 in
        ' lblIO2.
        Assert.True(WaitFor(Function() form.lblIO2(1).Text = " 0 1 0 0 0 0 0 0"))
        Run(Sub()
                ' With pole index 0 the same command leaves the point off.
                form.cmbPoleOnOf.SelectedIndex = 0
                form.cmdBitOnOff.PerformClick()
                Assert.Equal(0S, UioBitQinp(2, 10))
            End Sub)
    End Sub

    <Fact>
    Public Sub GetPulseWidthShowsTheStatusAndTheWidthOfTheLastPulse()
        OpenGroup(0)
        Run(Sub()
                For Each list As ComboBox In {form.cmbPoleOnOf, form.cmbBitBoardOnOf, form.cmbPoleWidth, form.cmbBitBoardWidth}
                    list.SelectedIndex = 0
                Next
                form.cmbBitOnOfPin.SelectedIndex = 2
                form.txtBitTimeOnOf.Text = "500"
                form.cmdBitOnOff.PerformClick()
                form.cmbBitWidthPin.SelectedIndex = 2
                ' The count is divided by ten and formatted "####.0", so the pulse from the 500 on
                ' time reads "50.0".
                form.cmdGetWidth.PerformClick()
                Assert.Equal("0", form.lblStat2.Text)
                Assert.Equal("50.0", form.lblWidth.Text)
                form.cmbPoleWidth.SelectedIndex = 1
                form.cmdGetWidth.PerformClick()
                Assert.Equal("1", form.lblStat2.Text)
                ' With the other pole the status is 1 and a zero count prints ".0", because #
                ' prints nothing for a leading zero.
                Assert.Equal(".0", form.lblWidth.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub GetIntervalPulsesShowsTheTimeFromTriggerToEnd()
        OpenGroup(0)
        Run(Sub()
                For Each list As ComboBox In {form.cmbPoleOnOf, form.cmbBitBoardOnOf, form.cmbPoleTrg, form.cmbBoardTrg, form.cmbPoleEnd, form.cmbBoardEnd}
                    list.SelectedIndex = 0
                Next
                form.cmbBitOnOfPin.SelectedIndex = 4
                form.txtBitTimeOnOf.Text = "300"
                form.cmdBitOnOff.PerformClick()
                form.cmbBitOnOfPin.SelectedIndex = 5
                form.txtBitTimeOnOf.Text = "200"
                form.cmdBitOnOff.PerformClick()
                form.cmbPinTrg.SelectedIndex = 4
                form.cmbPinEnd.SelectedIndex = 5
                ' The displayed interval is the count over ten, 30.0 here; picking end board index
                ' 7 makes the status 1.
                form.cmdGetInterval.PerformClick()
                Assert.Equal("0", form.lblStatInt.Text)
                Assert.Equal("30.0", form.lblWidthInt.Text)
                form.cmbBoardEnd.SelectedIndex = 7
                form.cmdGetInterval.PerformClick()
                Assert.Equal("1", form.lblStatInt.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PointsPackFourToADigitLowestPointFirst()
        Run(Sub()
                ' Points 1,0,0,1 set bits 0 and 3, giving 9, and 1,1 give 3, lowest point in the
                ' lowest bit, so six points read "93".
                Array.Copy(New Short() {1, 0, 0, 1, 1, 1}, nBuffer, 6)
                Assert.Equal("93", XbufToStr(nBuffer, 9, 6))
                ' A start of 0, or a span that runs past point 64 (60 + 8 - 1 = 67), gives an
                ' empty string.
                Assert.Equal("", XbufToStr(nBuffer, 0, 1))
                Assert.Equal("", XbufToStr(nBuffer, 60, 8))
                Array.Clear(nBuffer, 0, 65)
                ' The reply digits C and 5 fill the points lowest bit first, C as 0,0,1,1 and 5 as
                ' 1,0,1,0, while the returned string holds them reversed as "5C".
                Assert.Equal("5C", XstrToBuf(nBuffer, 9, 8, "EI1C5" & vbCr))
                Assert.Equal(New Short() {0, 0, 1, 1, 1, 0, 1, 0}, nBuffer.Take(8))
                Assert.Equal("", XstrToBuf(nBuffer, 64, 2, "EI1C5" & vbCr))
                ' The previous test's Dispose left the board closed, and here these calls return
                ' an empty string and 0 without raising.
                Assert.Equal("", UioOutputByte(1, 8, 255))
                Assert.Equal(0S, UioInputByte(9, 0))
            End Sub)
        OpenGroup(0)
        Run(Sub()
                Array.Copy(New Short() {1, 0, 0, 1, 1, 1}, nBuffer, 6)
                ' Written to the board, the same six points come back with the digits in the other
                ' order, "39", which matches the byte &H39 read back.
                Assert.Equal("39", UioOutputPoint(1, nBuffer, 9, 6))
                Assert.Equal(&H39S, UioQinputByte(1, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub FittedBoardsFillTheOddAndEvenBoardTable()
        OpenGroup(0)
        Dim table As Short(,) = Field(Of Short(,))("PTNUM")
        ' Group 0 is boards 1 and 2, both fitted, so both rows hold all eight bits; groups 1 and 3
        ' name unfitted boards and stay 0.
        Assert.Equal(&HFFS, table(0, 0))
        Assert.Equal(&HFFS, table(1, 0))
        Assert.Equal(0S, table(0, 1) Or table(1, 1) Or table(0, 3) Or table(1, 3))
    End Sub

    <Fact>
    Public Sub MonitorReplyBytesAreLowNibbleFirst()
        Dim pt As Short
        ' The third character gives pt = 2. Bytes start at character 5 as two hex digits with the
        ' low nibble first, so "3A" is &HA3 and "F0" is &HF.
        Run(Sub() form.ReformIOB("FB20" & "3A10" & "00000000" & "00F0" & vbCr, pt))
        Assert.Equal(2S, pt)
        Assert.Equal(New Short() {&HA3, 1, 0, 0, 0, 0, 0, &HF}, Field(Of Short())("BlkMonTbl").Take(8))
    End Sub

    <Fact>
    Public Sub SettingsFileIsWrittenAndReadBackAndAMissingOneIsReported()
        ' Ends in a separator, as "..\Dat\" does.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "uvio-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Run(Sub()
                Try
                    DirData = folder
                    IoFrmTop = 12 : IoFrmLeft = 34 : PTiom = 2 : ComMod = 1
                    ' Saving and then reloading round-trips all four values in the order top,
                    ' left, port group, ComMod.
                    frmUsbUVIOMainSave()
                    IoFrmTop = 0 : IoFrmLeft = 0 : PTiom = 0 : ComMod = 0
                    frmUsbUVIOMainInit()
                    Assert.Equal({12, 34, 2, 1}, {IoFrmTop, IoFrmLeft, PTiom, ComMod})
                    DirData = Path.Combine(folder, "none") & Path.DirectorySeparatorChar
                    ' A missing folder makes the loader show one message box and leaves the values
                    ' read earlier untouched.
                    Assert.Equal({"Open Disp Data Error!"}, CloseMessageBoxes(Sub() frmUsbUVIOMainInit()))
                    Assert.Equal({12, 34}, {IoFrmTop, IoFrmLeft})
                Finally
                    ' Restores the path and the values from the shared settings line (group 3,
                    ' ComMod 0) for the later tests on the same window.
                    DirData = "..\Dat\"
                    PTiom = 3 : ComMod = 0
                End Try
            End Sub)
    End Sub
End Class
