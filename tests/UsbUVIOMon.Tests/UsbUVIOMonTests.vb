Imports System.IO
Imports System.Reflection
Imports UsbUVIO_Mon

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program runs from its own Sub Main against the stand-in board (boards 1 and 2 fitted, inputs
' wired back to the outputs); its settings file places the window at 40, 50 with port group 3. Each
' test leaves the window closed with group 3 checked.
Public Class UsbUVIOMonTests
    Implements IDisposable

    Private ReadOnly form As UsbUVIO_Mon.frmUsbUVIOMain = CType(Start(AddressOf UsbUVIOMon_Main.Main, "40,50,3,0" & vbCrLf), UsbUVIO_Mon.frmUsbUVIOMain)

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

    Private Function CommandButtons() As Button()
        Return {form.cmdOutClr, form.cmdByteOut, form.cmdWordOut, form.cmdDWordOut, form.cmdBitOn, form.cmdBitOff, form.cmdOutputSingle,
                form.cmdByteInp, form.cmdWordInp, form.cmdDWordInp, form.cmdBitInp, form.cmdInputSingle, form.cmdQinputSingle,
                form.cmdStatusVersion, form.cmdTest}
    End Function

    <Fact>
    Public Sub StartPlacesTheWindowClosedAndItsLoopShowsCommOnAndOff()
        Assert.Equal(40, Run(Function() form.Top))
        Assert.Equal(50, Run(Function() form.Left))
        Run(Sub()
                Assert.True(form._optPort_3.Checked And form.cmdOpen.Enabled)
                Assert.False(form.cmdClose.Enabled Or CommandButtons().Any(Function(b) b.Enabled))
            End Sub)
        Assert.True(WaitFor(Function() form.lblConf.Text = Spn & "Comm Off"))
        Run(Sub() form.cmdOpen.PerformClick())
        Assert.True(WaitFor(Function() form.lblConf.Text = Spn & "Comm  On"))
        Run(Sub() form.cmdClose.PerformClick())
        Assert.True(WaitFor(Function() form.lblConf.Text = Spn & "Comm Off"))
    End Sub

    <Fact>
    Public Sub OpenEnablesTheFittedRowsAndEveryCommandAndCloseDisablesThem()
        OpenGroup(0)
        Run(Sub()
                Assert.False(form.cmdOpen.Enabled)
                Assert.True(form.cmdClose.Enabled And CommandButtons().All(Function(b) b.Enabled))
                Assert.True(form.lblIO(0).Enabled And form.lblIO2(7).Enabled)
                form.cmdClose.PerformClick()
                Assert.False(OpenFlag)
                Assert.True(form.cmdOpen.Enabled)
                Assert.False(form.cmdClose.Enabled Or CommandButtons().Any(Function(b) b.Enabled) Or form.lblIO(0).Enabled)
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
        Run(Sub() Assert.True(form.cmdOpen.Enabled And Not form.cmdByteOut.Enabled))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesItsPlaceAndPortGroup()
        Dim settings As String = Path.Combine(Environment.CurrentDirectory, "..", "Dat", "UsbUVIO_Iom.ini")
        Run(Sub()
                form._optPort_1.Checked = True
                CallPrivate(form, "frmUsbUVIOMain_FormClosing", form, New FormClosingEventArgs(CloseReason.UserClosing, False))
            End Sub)
        Assert.Equal("40,50,1,0", File.ReadAllText(settings).TrimEnd())
    End Sub

    <Fact>
    Public Sub AllClearTurnsEveryOutputOff()
        OpenGroup(0)
        Run(Sub()
                UioOutputDWord(1, 4, -1)
                UioBitOn(2, 1)
                form.cmdOutClr.PerformClick()
                Assert.Equal(0, UioQinputDword(1, 4))
                Assert.Equal(0S, UioBitQinp(2, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub ByteWordAndDWordOutSetTheChosenRange()
        OpenGroup(0)
        Run(Sub()
                form.cmbByteBD.SelectedIndex = 1
                form.cmbBytePIN.SelectedIndex = 2
                form.txtByteDT.Text = "A5"
                form.cmdByteOut.PerformClick()
                Assert.Equal(&HA5S, UioQinputByte(2, 2))
                form.cmbWordBD.SelectedIndex = 0
                form.cmbWordPIN.SelectedIndex = 1
                form.txtWordDT.Text = "6C93"
                form.cmdWordOut.PerformClick()
                Assert.Equal(&H6C93, UioQinputWord(1, 2))
                form.cmbDWordBD.SelectedIndex = 0
                form.cmbDWordPIN.SelectedIndex = 1
                form.txtDWordDT.Text = "ABCD1234"
                form.cmdDWordOut.PerformClick()
                Assert.Equal(&HABCD1234, UioQinputDword(1, 4))
                Assert.Equal(&H6C93S, UioQinputWord(1, 2))
            End Sub)
    End Sub

    <Fact>
    Public Sub BitOnAndBitOffSwitchTheChosenPoint()
        OpenGroup(0)
        Run(Sub()
                form.cmbBtOnBD.SelectedIndex = 1
                form.cmbBtOnPIN.SelectedIndex = 9
                form.cmdBitOn.PerformClick()
                Assert.Equal(1S, UioBitQinp(2, 10))
                form.cmbBtOffBD.SelectedIndex = 1
                form.cmbBtOffPIN.SelectedIndex = 9
                form.cmdBitOff.PerformClick()
                Assert.Equal(0S, UioBitQinp(2, 10))
            End Sub)
    End Sub

    <Fact>
    Public Sub OutputSingleWritesTheSixPointSample()
        OpenGroup(0)
        Run(Sub()
                UioOutputByte(1, 1, &HFF)
                form.cmdOutputSingle.PerformClick()
                Assert.Equal(&HF9S, UioQinputByte(1, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub InputsShowTheValueReadPaddedToTheirWidth()
        OpenGroup(0)
        Run(Sub()
                UioOutputDWord(1, 0, &H3A05)
                UioOutputDWord(1, 4, &H12ABCD)
                For Each list As ComboBox In {form.cmbByteInBD, form.cmbWordInBD, form.cmbDWordInBD, form.cmbBtInBD, form.cmbByteInPIN, form.cmbWordInPIN}
                    list.SelectedIndex = 0
                Next
                form.cmdByteInp.PerformClick()
                Assert.Equal("05", form.lblByteInDT.Text)
                form.cmdWordInp.PerformClick()
                Assert.Equal("3A05", form.lblWordInDT.Text)
                form.cmbWordInPIN.SelectedIndex = 1
                form.cmdWordInp.PerformClick()
                Assert.Equal("0000", form.lblWordInDT.Text)
                form.cmbDWordInPIN.SelectedIndex = 1
                form.cmdDWordInp.PerformClick()
                Assert.Equal("0012ABCD", form.lblDWordInDT.Text)
                form.cmbBtInPIN.SelectedIndex = 2
                form.cmdBitInp.PerformClick()
                Assert.Equal("1", form.lblBitInDT.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InputSingleAndQinputSingleShowTheSixPoints()
        OpenGroup(0)
        Run(Sub()
                form.cmdOutputSingle.PerformClick()
                form.cmdInputSingle.PerformClick()
                form.cmdQinputSingle.PerformClick()
                Assert.Equal("39", form.lblIinSingle.Text)
                Assert.Equal("39", form.lblQinSingle.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StatusAndVersionShowTheFittedBoardsAndTheVersion()
        OpenGroup(0)
        Run(Sub()
                form.cmdStatusVersion.PerformClick()
                Assert.Equal("03", form.lblStatus.Text)
                Assert.StartsWith("V", form.lblVersion.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TestWritesSixtyFourPointsAndShowsThemWrittenQueriedAndRead()
        OpenGroup(0)
        Dim shown As List(Of String) = CloseMessageBoxes(Sub() CallPrivate(form, "cmdTest_Click", form.cmdTest, EventArgs.Empty))
        Assert.Equal({"BAAAAAAAAAAAAAA8", "BAAAAAAAAAAAAAA8", "BAAAAAAAAAAAAAA8"}, shown)
        Run(Sub() Assert.Equal(&HAAAAAAA8, UioQinputDword(1, 0)))
    End Sub

    <Fact>
    Public Sub PortGroupOptionsNameTheBoardsAndEnableTheirRows()
        OpenGroup(0)
        Run(Sub()
                form._optPort_1.Checked = True
                Assert.Equal("I/O Board3", form.lblION(1).Text)
                Assert.Equal("I/O Board4", form.lblION(2).Text)
                Assert.False(form.lblIO(0).Enabled Or form.lblIO2(7).Enabled)
                form._optPort_0.Checked = True
                Assert.Equal("I/O Board1", form.lblION(0).Text)
                Assert.True(form.lblIO(0).Enabled And form.lblIO2(7).Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub MonitorShowsTheBoardsAndAClickSwitchesAPoint()
        OpenGroup(0)
        Run(Sub()
                UioBitOn(1, 60)
                UioBitOn(2, 10)
            End Sub)
        Assert.True(WaitFor(Function() form.lblIO(7).Text = " 0 0 0 1 0 0 0 0" And form.lblIO2(1).Text = " 0 1 0 0 0 0 0 0"))
        Dim x As Integer = Run(Function() CInt(500 * form.CreateGraphics().DpiX / 1440))
        Dim y As Integer = Run(Function() CInt(75 * form.CreateGraphics().DpiY / 1440))
        Run(Sub()
                MouseDown(form.lblIO(2), x, y)
                MouseDown(form.lblIO2(1), x, y)
                Assert.Equal(1S, UioBitQinp(1, 20))
                Assert.Equal(1S, UioBitQinp(2, 12))
            End Sub)
        Assert.True(WaitFor(Function() form.lblIO(2).Text = " 0 0 0 1 0 0 0 0"))
        Run(Sub()
                MouseDown(form.lblIO(2), x, y)
                Assert.Equal(0S, UioBitQinp(1, 20))
            End Sub)
    End Sub
End Class
