Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program runs from its own Sub Main against the stand-in board (boards 1 and 2 fitted, inputs
' wired back to the outputs); its settings file places the window at 40, 50 with port group 3. Each
' test leaves the window closed with group 3 checked.
Public Class UsbUVIOIomTests
    Implements IDisposable

    Private ReadOnly form As frmUsbUVIOMain = CType(Start(AddressOf UsbUVIO_Main.Main, "40,50,3,0" & vbCrLf), frmUsbUVIOMain)

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                If form.cmdClose.Enabled Then form.cmdClose.PerformClick()
                form._optPort_3.Checked = True
            End Sub)
    End Sub

    Private Sub OpenGroup(group As Short)
        Run(Sub()
                form.optPort(group).Checked = True
                form.cmdOpen.PerformClick()
                Assert.True(OpenFlag)
                UioAllOutClear()
            End Sub)
    End Sub

    Private Function Field(Of T)(name As String) As T
        Return CType(GetType(frmUsbUVIOMain).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), T)
    End Function

    <Fact>
    Public Sub StartPlacesTheWindowAndItsLoopShowsCommOnAndOff()
        Assert.Equal(40, Run(Function() form.Top))
        Assert.Equal(50, Run(Function() form.Left))
        Run(Sub()
                Assert.True(form._optPort_3.Checked)
                Assert.True(form.cmdOpen.Enabled)
                Assert.False(form.cmdClose.Enabled Or form.cmdBitOnOff.Enabled Or form.cmdOutClr.Enabled)
            End Sub)
        Assert.True(WaitFor(Function() form.lblConf.Text = Spn & "Comm Off"))
        Run(Sub() form.cmdOpen.PerformClick())
        Assert.True(WaitFor(Function() form.lblConf.Text = Spn & "Comm  On"))
        Run(Sub() form.cmdClose.PerformClick())
        Assert.True(WaitFor(Function() form.lblConf.Text = Spn & "Comm Off"))
    End Sub

    <Fact>
    Public Sub OpenEnablesTheFittedRowsAndTheFunctionsAndCloseDisablesThem()
        OpenGroup(0)
        Run(Sub()
                Assert.False(form.cmdOpen.Enabled)
                Assert.True(form.cmdClose.Enabled And form.cmdBitOnOff.Enabled And form.cmdGetWidth.Enabled And form.cmdGetInterval.Enabled)
                Assert.True(form.cmdOutClr.Enabled And form.TimIOM.Enabled And form.lblIO(0).Enabled And form.lblIO2(7).Enabled)
                form.cmdClose.PerformClick()
                Assert.False(OpenFlag)
                Assert.True(form.cmdOpen.Enabled)
                Assert.False(form.cmdClose.Enabled Or form.cmdOutClr.Enabled Or form.TimIOM.Enabled Or form.lblIO(0).Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenWithTheBoardUnpluggedSaysDeviceNotFound()
        Environment.SetEnvironmentVariable("UVIO_UNPLUGGED", "1")
        Try
            Assert.Equal({"Device not found."}, CloseMessageBoxes(Sub() form.cmdOpen.PerformClick()))
        Finally
            Environment.SetEnvironmentVariable("UVIO_UNPLUGGED", Nothing)
        End Try
        Run(Sub()
                Assert.True(form.cmdOpen.Enabled)
                Assert.False(form.cmdClose.Enabled Or form.cmdBitOnOff.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesItsPlaceAndPortGroup()
        Dim settings As String = Path.Combine(Environment.CurrentDirectory, "..", "Dat", "UsbUVIO_Iom.ini")
        Run(Sub()
                form._optPort_2.Checked = True
                CallPrivate(form, "frmUsbUVIOMain_FormClosing", form, New FormClosingEventArgs(CloseReason.UserClosing, False))
            End Sub)
        Assert.Equal("40,50,2,0", File.ReadAllText(settings).TrimEnd())
    End Sub

    <Fact>
    Public Sub AllPortClsTurnsEveryOutputOff()
        OpenGroup(0)
        Run(Sub()
                UioOutputDWord(1, 0, -1)
                UioBitOn(2, 64)
                form.cmdOutClr.PerformClick()
                Assert.Equal(0, UioQinputDword(1, 0))
                Assert.Equal(0S, UioBitQinp(2, 64))
            End Sub)
    End Sub

    <Fact>
    Public Sub BitOnOffPulsesThePointAndTheMonitorShowsItsFinalState()
        OpenGroup(0)
        Run(Sub()
                form.cmbPoleOnOf.SelectedIndex = 1
                form.cmbBitBoardOnOf.SelectedIndex = 1
                form.cmbBitOnOfPin.SelectedIndex = 9
                form.txtBitTimeOnOf.Text = "300"
                form.cmdBitOnOff.PerformClick()
                Assert.Equal(1S, UioBitQinp(2, 10))
            End Sub)
        Assert.True(WaitFor(Function() form.lblIO2(1).Text = " 0 1 0 0 0 0 0 0"))
        Run(Sub()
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
                form.cmdGetWidth.PerformClick()
                Assert.Equal("0", form.lblStat2.Text)
                Assert.Equal("50.0", form.lblWidth.Text)
                form.cmbPoleWidth.SelectedIndex = 1
                form.cmdGetWidth.PerformClick()
                Assert.Equal("1", form.lblStat2.Text)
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
                form.cmdGetInterval.PerformClick()
                Assert.Equal("0", form.lblStatInt.Text)
                Assert.Equal("30.0", form.lblWidthInt.Text)
                form.cmbBoardEnd.SelectedIndex = 7
                form.cmdGetInterval.PerformClick()
                Assert.Equal("1", form.lblStatInt.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PortGroupOptionsNameTheBoardsAndEnableTheirRows()
        OpenGroup(0)
        Run(Sub()
                form._optPort_1.Checked = True
                Assert.Equal(1S, PTiom)
                Assert.Equal("I/O Board3", form.lblION(1).Text)
                Assert.Equal("I/O Board4", form.lblION(2).Text)
                Assert.False(form.lblIO(0).Enabled Or form.lblIO2(7).Enabled)
                form._optPort_0.Checked = True
                Assert.Equal("I/O Board1", form.lblION(0).Text)
                Assert.Equal("I/O Board2", form.lblION(3).Text)
                Assert.True(form.lblIO(0).Enabled And form.lblIO2(7).Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub MonitorShowsTheOddAndTheEvenBoard()
        OpenGroup(0)
        Run(Sub()
                UioBitOn(1, 1)
                UioBitOn(1, 60)
                UioBitOn(2, 10)
            End Sub)
        Assert.True(WaitFor(Function() form.lblIO(0).Text = " 1 0 0 0 0 0 0 0" And form.lblIO(7).Text = " 0 0 0 1 0 0 0 0"))
        Assert.True(WaitFor(Function() form.lblIO2(1).Text = " 0 1 0 0 0 0 0 0" And form.lblIO2(0).Text = " 0 0 0 0 0 0 0 0"))
    End Sub

    <Fact>
    Public Sub ClickOnAMonitorPointSwitchesThatOutput()
        OpenGroup(0)
        ' 500 twips across and 75 down hit bit 3 of the row; 2000 across is past the last cell.
        Dim x As Integer = Run(Function() CInt(500 * form.CreateGraphics().DpiX / 1440))
        Dim y As Integer = Run(Function() CInt(75 * form.CreateGraphics().DpiY / 1440))
        Dim beyond As Integer = Run(Function() CInt(2000 * form.CreateGraphics().DpiX / 1440))
        Assert.True(WaitFor(Function() form.lblIO(2).Text = " 0 0 0 0 0 0 0 0"))
        Run(Sub()
                MouseDown(form.lblIO(2), x, y)
                MouseDown(form.lblIO2(0), beyond, y)
                Assert.Equal(1S, UioBitQinp(1, 20))
                Assert.Equal(0, UioQinputDword(2, 0))
            End Sub)
        Assert.True(WaitFor(Function() form.lblIO(2).Text = " 0 0 0 1 0 0 0 0"))
        Run(Sub()
                MouseDown(form.lblIO(2), x, y)
                MouseDown(form.lblIO2(7), x, y)
                Assert.Equal(0S, UioBitQinp(1, 20))
                Assert.Equal(1S, UioBitQinp(2, 60))
            End Sub)
    End Sub

    <Fact>
    Public Sub PointsPackFourToADigitLowestPointFirst()
        Run(Sub()
                Array.Copy(New Short() {1, 0, 0, 1, 1, 1}, nBuffer, 6)
                Assert.Equal("93", XbufToStr(nBuffer, 9, 6))
                Assert.Equal("", XbufToStr(nBuffer, 0, 1))
                Assert.Equal("", XbufToStr(nBuffer, 60, 8))
                Array.Clear(nBuffer, 0, 65)
                Assert.Equal("5C", XstrToBuf(nBuffer, 9, 8, "EI1C5" & vbCr))
                Assert.Equal(New Short() {0, 0, 1, 1, 1, 0, 1, 0}, nBuffer.Take(8))
                Assert.Equal("", XstrToBuf(nBuffer, 64, 2, "EI1C5" & vbCr))
                Assert.Equal("", UioOutputByte(1, 8, 255))
                Assert.Equal(0S, UioInputByte(9, 0))
            End Sub)
        OpenGroup(0)
        Run(Sub()
                Array.Copy(New Short() {1, 0, 0, 1, 1, 1}, nBuffer, 6)
                Assert.Equal("39", UioOutputPoint(1, nBuffer, 9, 6))
                Assert.Equal(&H39S, UioQinputByte(1, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub FittedBoardsFillTheOddAndEvenBoardTable()
        OpenGroup(0)
        Dim table As Short(,) = Field(Of Short(,))("PTNUM")
        Assert.Equal(&HFFS, table(0, 0))
        Assert.Equal(&HFFS, table(1, 0))
        Assert.Equal(0S, table(0, 1) Or table(1, 1) Or table(0, 3) Or table(1, 3))
    End Sub

    <Fact>
    Public Sub MonitorReplyBytesAreLowNibbleFirst()
        Dim pt As Short
        Run(Sub() form.ReformIOB("FB20" & "3A10" & "00000000" & "00F0" & vbCr, pt))
        Assert.Equal(2S, pt)
        Assert.Equal(New Short() {&HA3, 1, 0, 0, 0, 0, 0, &HF}, Field(Of Short())("BlkMonTbl").Take(8))
    End Sub

    <Fact>
    Public Sub SettingsFileIsWrittenAndReadBackAndAMissingOneIsReported()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "uvio-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Run(Sub()
                Try
                    DirData = folder
                    IoFrmTop = 12 : IoFrmLeft = 34 : PTiom = 2 : ComMod = 1
                    frmUsbUVIOMainSave()
                    IoFrmTop = 0 : IoFrmLeft = 0 : PTiom = 0 : ComMod = 0
                    frmUsbUVIOMainInit()
                    Assert.Equal({12, 34, 2, 1}, {IoFrmTop, IoFrmLeft, PTiom, ComMod})
                    DirData = Path.Combine(folder, "none") & Path.DirectorySeparatorChar
                    Assert.Equal({"Open Disp Data Error!"}, CloseMessageBoxes(Sub() frmUsbUVIOMainInit()))
                    Assert.Equal({12, 34}, {IoFrmTop, IoFrmLeft})
                Finally
                    DirData = "..\Dat\"
                    PTiom = 3 : ComMod = 0
                End Try
            End Sub)
    End Sub
End Class
