<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' UsbUVIOMon's own jobs and rules; the jobs it shares with UsbUVIOIom are in BoardWindowTests.
Public Class UsbUVIOMonTests
    Inherits BoardWindowTests

    Private Shadows ReadOnly form As UsbUVIO_Mon.frmUsbUVIOMain

    Public Sub New()
        MyBase.New(AddressOf UsbUVIO_Mon.UsbUVIOMon_Main.Main)
        ' The base class builds the window from the program's Main and keeps it as a general form,
        ' so the cast here gives the tests typed access to this window's lists, boxes and labels.
        form = CType(MyBase.form, UsbUVIO_Mon.frmUsbUVIOMain)
    End Sub

    ''' <summary>
    ''' There are fifteen buttons: seven that write, six that read, and then status/version and
    ''' test.
    ''' </summary>
    Protected Overrides Function CommandButtons() As Button()
        Return New Button() {form.cmdOutClr, form.cmdByteOut, form.cmdWordOut, form.cmdDWordOut, form.cmdBitOn, form.cmdBitOff, form.cmdOutputSingle,
                form.cmdByteInp, form.cmdWordInp, form.cmdDWordInp, form.cmdBitInp, form.cmdInputSingle, form.cmdQinputSingle,
                form.cmdStatusVersion, form.cmdTest}
    End Function

    <Fact>
    Public Sub ByteWordAndDWordOutSetTheChosenRange()
        OpenGroup(0)
        Run(Sub()
                ' The board list is zero-based but board numbers start at one, so index 1 is board
                ' 2; the byte port index is used as is, so index 2 is port 2.
                form.cmbByteBD.SelectedIndex = 1
                form.cmbBytePIN.SelectedIndex = 2
                form.txtByteDT.Text = "A5"
                form.cmdByteOut.PerformClick()
                Assert.Equal(&HA5S, UioQinputByte(2, 2))
                form.cmbWordBD.SelectedIndex = 0
                ' A word port index steps by two ports, so index 1 is port 2.
                form.cmbWordPIN.SelectedIndex = 1
                form.txtWordDT.Text = "6C93"
                form.cmdWordOut.PerformClick()
                Assert.Equal(&H6C93, UioQinputWord(1, 2))
                form.cmbDWordBD.SelectedIndex = 0
                ' A dword port index steps by four ports, so index 1 is port 4.
                form.cmbDWordPIN.SelectedIndex = 1
                form.txtDWordDT.Text = "ABCD1234"
                form.cmdDWordOut.PerformClick()
                Assert.Equal(&HABCD1234, UioQinputDword(1, 4))
                form.txtDWordDT.Text = "0000ABCD"
                form.cmdDWordOut.PerformClick()
                Assert.Equal(&HABCD, UioQinputDword(1, 4))
                ' The word at ports 2-3 still reads 6C93 after the second dword write, which shows
                ' that a dword write changes only ports 4-7.
                Assert.Equal(&H6C93S, UioQinputWord(1, 2))
            End Sub)
    End Sub

    <Fact>
    Public Sub BitOnAndBitOffSwitchTheChosenPoint()
        OpenGroup(0)
        Run(Sub()
                form.cmbBtOnBD.SelectedIndex = 1
                ' Bit point indexes are zero-based, so index 9 is point 10.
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
                ' From FF, the sample clears bits 1 and 2 and leaves the rest set, giving F9.
                Assert.Equal(&HF9S, UioQinputByte(1, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub InputsShowTheValueReadPaddedToTheirWidth()
        OpenGroup(0)
        Run(Sub()
                UioOutputDWord(1, 0, &H3A05)
                ' Port 0 then holds 05, port 1 holds 3A and ports 2-3 hold zero, which gives the
                ' byte, word and zero word checked below.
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
                ' The label pads to eight hex digits, so 12ABCD shows as 0012ABCD.
                Assert.Equal("0012ABCD", form.lblDWordInDT.Text)
                ' The word at port 4 is the low half of the dword written there.
                Assert.Equal(&HABCD, UioInputWord(1, 4))
                Assert.Equal(&HABCD, UioQinputWord(1, 4))
                UioOutputDWord(1, 4, &HABCD)
                form.cmdDWordInp.PerformClick()
                Assert.Equal("0000ABCD", form.lblDWordInDT.Text)
                form.cmbBtInPIN.SelectedIndex = 2
                ' Port 0 holds 05, which is binary 101, so point index 2 (bit 2) reads 1.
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
                ' F9 masked to its six low bits is 111001, which is 39 in hex.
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
        ' Every message box the handler shows is closed, and its text is collected into the list
        ' in the order shown.
        Dim shown As List(Of String) = CloseMessageBoxes(Sub() CallPrivate(form, "cmdTest_Click", form.cmdTest, EventArgs.Empty))
        Assert.Equal({"BAAAAAAAAAAAAAA8", "BAAAAAAAAAAAAAA8", "BAAAAAAAAAAAAAA8"}, shown)
        ' The low eight hex digits of the 64-point value, AAAAAAA8, are what the dword at port 0
        ' of board 1 reads back.
        Run(Sub() Assert.Equal(&HAAAAAAA8, UioQinputDword(1, 0)))
    End Sub

End Class
