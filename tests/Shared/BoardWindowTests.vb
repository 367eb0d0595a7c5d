Imports System.IO

''' <summary>
''' The jobs that UsbUVIOIom and UsbUVIOMon share, run through each program's own window. The program
''' runs from its own Sub Main against the stand-in board (boards 1 and 2 fitted, inputs wired back to
''' the outputs); its settings file places the window at 40, 50 with port group 3. Each test leaves the
''' window closed with group 3 checked.
''' </summary>
Public MustInherit Class BoardWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Typed Object so that calls on it bind late, letting the shared tests reach either program's
    ''' controls by name.
    ''' </summary>
    Protected ReadOnly form As Object

    Protected Sub New(main As Threading.ThreadStart)
        ' Start launches the program only on its first call and afterwards returns the same
        ' window, so every test in a run shares one form and the settings line is written just
        ' once.
        form = Start(main, "40,50,3,0" & vbCrLf)
    End Sub

    ' The buttons that only an open board enables.
    Protected MustOverride Function CommandButtons() As Button()

    ''' <summary>
    ''' Puts the shared window back to closed with group 3 checked, because the next test reuses it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                If form.cmdClose.Enabled Then form.cmdClose.PerformClick()
                form._optPort_3.Checked = True
            End Sub)
    End Sub

    ''' <summary>
    ''' The option is checked before Open because UsbUVIOIom's cmdOpen_Click passes the current
    ''' PTiom to SetPortEnable; clearing the outputs afterwards keeps points left on by earlier
    ''' tests out of the monitor.
    ''' </summary>
    Protected Sub OpenGroup(group As Short)
        Run(Sub()
                form.optPort(group).Checked = True
                form.cmdOpen.PerformClick()
                Assert.True(OpenFlag)
                UioAllOutClear()
            End Sub)
    End Sub

    <Fact>
    Public Sub StartPlacesTheWindowClosedAndItsLoopShowsCommOnAndOff()
        Assert.Equal(40, CInt(Run(Function() form.Top)))
        Assert.Equal(50, CInt(Run(Function() form.Left)))
        Run(Sub()
                Assert.True(form._optPort_3.Checked And form.cmdOpen.Enabled)
                Assert.False(form.cmdClose.Enabled Or CommandButtons().Any(Function(b) b.Enabled))
            End Sub)
        ' The program's loop repaints lblConf, so each state is waited for rather than read at
        ' once; note the two spaces in "Comm  On".
        Assert.True(WaitFor(Function() form.lblConf.Text = Spn & "Comm Off"))
        Run(Sub() form.cmdOpen.PerformClick())
        Assert.True(WaitFor(Function() form.lblConf.Text = Spn & "Comm  On"))
        Run(Sub() form.cmdClose.PerformClick())
        Assert.True(WaitFor(Function() form.lblConf.Text = Spn & "Comm Off"))
    End Sub

    <Fact>
    Public Sub OpenEnablesTheFittedRowsAndEveryCommandAndCloseDisablesThem()
        ' Boards 1 and 2 are fitted, so group 0 gives both rows full masks and lblIO(0) and
        ' lblIO2(7) stay enabled after SetPortEnable.
        OpenGroup(0)
        Run(Sub()
                Assert.False(form.cmdOpen.Enabled)
                Assert.True(form.cmdClose.Enabled And CommandButtons().All(Function(b) b.Enabled))
                Assert.True(form.TimIOM.Enabled And form.lblIO(0).Enabled And form.lblIO2(7).Enabled)
                form.cmdClose.PerformClick()
                Assert.False(OpenFlag)
                Assert.True(form.cmdOpen.Enabled)
                Assert.False(form.cmdClose.Enabled Or CommandButtons().Any(Function(b) b.Enabled) Or form.TimIOM.Enabled Or form.lblIO(0).Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenWithTheBoardUnpluggedSaysDeviceNotFound()
        ' Set only around the click and cleared in Finally, so later tests see the board plugged
        ' in.
        Environment.SetEnvironmentVariable("UVIO_UNPLUGGED", "1")
        Try
            Assert.Equal({"Device not found."}, CloseMessageBoxes(Sub() form.cmdOpen.PerformClick()))
        Finally
            Environment.SetEnvironmentVariable("UVIO_UNPLUGGED", Nothing)
        End Try
        ' A failed Open must leave the form in its closed state.
        Run(Sub() Assert.True(form.cmdOpen.Enabled And Not CommandButtons().Any(Function(b) b.Enabled)))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesItsPlaceAndPortGroup()
        ' The settings file sits in the Dat folder next to the run folder that Start made.
        Dim settings As String = Path.Combine(Environment.CurrentDirectory, "..", "Dat", "UsbUVIO_Iom.ini")
        Run(Sub()
                form._optPort_2.Checked = True
                ' FormClosing is private, so it is called by reflection with a user close instead
                ' of closing the shared window.
                CallPrivate(form, "frmUsbUVIOMain_FormClosing", form, New FormClosingEventArgs(CloseReason.UserClosing, False))
            End Sub)
        Assert.Equal("40,50,2,0", File.ReadAllText(settings).TrimEnd())
    End Sub

    <Fact>
    Public Sub AllClearTurnsEveryOutputOff()
        OpenGroup(0)
        Run(Sub()
                ' -1 sets all 32 bits of board 1's first dword, and board 2 gets point 64, so the
                ' clear must reach both boards.
                UioOutputDWord(1, 0, -1)
                UioBitOn(2, 64)
                form.cmdOutClr.PerformClick()
                Assert.Equal(0, UioQinputDword(1, 0))
                Assert.Equal(0S, UioBitQinp(2, 64))
            End Sub)
    End Sub

    <Fact>
    Public Sub PortGroupOptionsNameTheBoardsAndEnableTheirRows()
        OpenGroup(0)
        Run(Sub()
                ' Checking option 1 runs SetPortEnable(1): labels name boards 1*2 + i\2 + 1,
                ' giving 3 and 4, and since those boards are not fitted their rows get no mask
                ' bits.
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
                ' Point 1 is row 0 bit 0; point 60 is row 59\8 = 7, bit 59 mod 8 = 3; board 2
                ' point 10 is row 1 bit 1.
                UioBitOn(1, 1)
                UioBitOn(1, 60)
                UioBitOn(2, 10)
            End Sub)
        ' Each poll alternates between the odd board (lblIO) and the even board (lblIO2), so two
        ' ticks are needed before both rows show.
        Assert.True(WaitFor(Function() form.lblIO(0).Text = " 1 0 0 0 0 0 0 0" And form.lblIO(7).Text = " 0 0 0 1 0 0 0 0"))
        Assert.True(WaitFor(Function() form.lblIO2(1).Text = " 0 1 0 0 0 0 0 0" And form.lblIO2(0).Text = " 0 0 0 0 0 0 0 0"))
    End Sub

    <Fact>
    Public Sub ClickOnAMonitorPointSwitchesThatOutput()
        OpenGroup(0)
        ' 500 twips across and 75 down hit bit 3 of the row; 2000 across is past the last cell.
        Dim dpi As Drawing.SizeF = Run(Function()
                                           Using g As Drawing.Graphics = form.CreateGraphics()
                                               Return New Drawing.SizeF(g.DpiX, g.DpiY)
                                           End Using
                                       End Function)
        ' The handler converts back to twips: X=500 gives cell j=6, which is bit 3, and Y=75 falls
        ' in the 24 to 144 band. 2000 gives 1993\152 = 13, so j=26, which is past the limit of 14,
        ' and that click is ignored.
        Dim x As Integer = CInt(500 * dpi.Width / 1440), y As Integer = CInt(75 * dpi.Height / 1440)
        Dim beyond As Integer = CInt(2000 * dpi.Width / 1440)
        ' The click toggles from the displayed text, so the row must first be seen all zero.
        Assert.True(WaitFor(Function() form.lblIO(2).Text = " 0 0 0 0 0 0 0 0"))
        Run(Sub()
                MouseDown(form.lblIO(2), x, y)
                MouseDown(form.lblIO2(0), beyond, y)
                ' Row 2 bit 3 on group 0 is pin 2*8 + 3 + 1 = 20 of board 1.
                Assert.Equal(1S, UioBitQinp(1, 20))
                Assert.Equal(0, UioQinputDword(2, 0))
            End Sub)
        ' Once the monitor shows " 1", the second click on the same cell turns the point off; row
        ' 7 bit 3 of lblIO2 is pin 60 of board 2.
        Assert.True(WaitFor(Function() form.lblIO(2).Text = " 0 0 0 1 0 0 0 0"))
        Run(Sub()
                MouseDown(form.lblIO(2), x, y)
                MouseDown(form.lblIO2(7), x, y)
                Assert.Equal(0S, UioBitQinp(1, 20))
                Assert.Equal(1S, UioBitQinp(2, 60))
            End Sub)
    End Sub
End Class
