/*
 * Drives the Form1 window and the two board libraries, UNIV_IO and USB_UNIV_IO, against the
 * simulated board. Buttons are clicked with PerformClick, private handlers and helpers are reached
 * by reflection, and results are read from labels or by querying the board back. The board,
 * UNIV_IO's open flag and its point buffer are static, so state carries from one test to the next,
 * and test parallelization is turned off. Tick stands in for the form's timer, and CloseMessageBox
 * answers the modal boxes that a click opens.
 */
using System;
using System.Reflection;
using System.Windows.Forms;
using USB_UNIV_IONS;
using UsbUNIV_IOM;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

// Each test shows a new Form1 against the stand-in board (boards 1 and 2 fitted, inputs wired back
// to the outputs), as the program does.
public class Form1Tests : IDisposable
{
	/// <summary>
	/// Fifteen spaces, the padding lblConf carries before its Comm On or Comm Off text.
	/// </summary>
	const string spn = "               ";
	/// <summary>
	/// xUnit builds a new instance for each test, so every test gets its own window, though the
	/// board behind it is shared.
	/// </summary>
	readonly Form1 form = new Form1();

	/// <summary>
	/// Show raises Load and creates the control handles, as the running program does.
	/// </summary>
	public Form1Tests() { form.Show(); }

	public void Dispose() { form.Dispose(); }

	/// <summary>
	/// Pass a Type to call a static method. The inner exception is rethrown so that a test sees
	/// what the method threw, not the reflection wrapper.
	/// </summary>
	static object Call(object target, string name, params object[] args)
	{
		var type = target as Type ?? target.GetType();
		var flags = BindingFlags.NonPublic | BindingFlags.Public | BindingFlags.Static | BindingFlags.Instance;
		try { return type.GetMethod(name, flags).Invoke(target is Type ? null : target, args); }
		catch (TargetInvocationException e) { throw e.InnerException; }
	}

	T Field<T>(string name)
	{
		return (T)typeof(Form1).GetField(name, BindingFlags.NonPublic | BindingFlags.Instance).GetValue(form);
	}

	/// <summary>
	/// Runs the timer handler once, directly, so monitor updates happen at the test's pace.
	/// </summary>
	void Tick() { Call(form, "TimIOM_Tick", null, EventArgs.Empty); }

	void Open()
	{
		form.cmdOpen.PerformClick();
		Assert.True(UNIV_IO.OpenFlag);
	}

	static void MouseDown(Label label, int x, int y)
	{
		// OnMouseDown is protected, so reflection calls it. It raises the label's MouseDown event
		// at a point given in the label's own coordinates.
		typeof(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic | BindingFlags.Instance)
			.Invoke(label, new object[] { new MouseEventArgs(MouseButtons.Left, 1, x, y, 0) });
	}

	// Runs the action and closes the message box it shows, returning the box's text.
	static string CloseMessageBox(Action action)
	{
		string text = null;
		// A message box runs a modal loop that keeps pumping messages, so this timer still ticks
		// while action is blocked. It finds the box's form by type name, reads its text from a
		// private field and closes it, which lets action return. If no box opens, null comes back.
		using (var timer = new Timer { Interval = 50 })
		{
			timer.Tick += (s, e) =>
			{
				foreach (Form f in Application.OpenForms)
					if (f.GetType().Name == "MessageBoxForm")
					{
						text = (string)f.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(f);
						timer.Stop();
						f.Close();
						break;
					}
			};
			timer.Start();
			action();
		}
		return text;
	}

	[Fact]
	public void StartOpensClosed()
	{
		Assert.True(form.cmdOpen.Enabled);
		Assert.False(form.cmdClose.Enabled);
		Assert.False(form.cmdByteOut.Enabled);
		Assert.False(form.cmdBitInp.Enabled);
		Assert.False(form.cmdOutClr.Enabled);
		Assert.False(form.lblIO1_0.Enabled);
		Assert.Equal(8, form.cmbByteBD.Items.Count);
		Assert.Equal(64, form.cmbBtOnPIN.Items.Count);
		Assert.Equal("OUT 1_8", form.cmbBytePIN.Text);
		Assert.True(form.optPort_0.Checked);
	}

	[Fact]
	public void OpenEnablesFittedBoardsAndShowsCommOn()
	{
		Open();
		Assert.False(form.cmdOpen.Enabled);
		Assert.True(form.cmdClose.Enabled);
		Assert.True(form.cmdByteOut.Enabled && form.cmdDWordInp.Enabled && form.cmdStatusVersion.Enabled && form.cmdTest.Enabled);
		Assert.True(form.lblIO1_0.Enabled && form.lblIO2_7.Enabled);
		Tick();
		Assert.Equal(spn + "Comm  On", form.lblConf.Text);
	}

	[Fact]
	public void OpenWithTheBoardUnpluggedSaysDeviceNotFound()
	{
		// The variable is process-wide, so finally clears it; otherwise later tests would find no
		// board.
		Environment.SetEnvironmentVariable("UVIO_UNPLUGGED", "1");
		try
		{
			Assert.Equal("Device not found.", CloseMessageBox(() => form.cmdOpen.PerformClick()));
		}
		finally
		{
			Environment.SetEnvironmentVariable("UVIO_UNPLUGGED", null);
		}
		Assert.False(UNIV_IO.OpenFlag);
		Assert.True(form.cmdOpen.Enabled);
		Assert.False(form.cmdByteOut.Enabled);
	}

	[Fact]
	public void CloseReturnsToTheClosedState()
	{
		Open();
		Tick();
		form.cmdClose.PerformClick();
		Assert.False(UNIV_IO.OpenFlag);
		Assert.True(form.cmdOpen.Enabled);
		Assert.False(form.cmdClose.Enabled || form.cmdByteOut.Enabled || form.lblIO1_0.Enabled);
		Tick();
		Assert.Equal(spn + "Comm Off", form.lblConf.Text);
	}

	[Fact]
	public void ClosingTheWindowClosesTheDevice()
	{
		Open();
		form.Close();
		Assert.False(UNIV_IO.OpenFlag);
	}

	[Fact]
	public void AllClearTurnsEveryOutputOff()
	{
		Open();
		// Sets all of board 1's first 32 points and board 2's last point before the clear.
		UNIV_IO.OutputDWord(1, 0, 0xFFFFFFFF);
		UNIV_IO.BitOn(2, 64);
		form.cmdOutClr.PerformClick();
		Assert.Equal(0, UNIV_IO.QinputDword(1, 0));
		Assert.Equal(0, UNIV_IO.BitQinp(2, 64));
	}

	[Fact]
	public void ByteWordAndDWordOutSetThoseOutputs()
	{
		Open();
		// Index 1 is board 2, and index 2 is byte 2, points 17 to 24.
		form.cmbByteBD.SelectedIndex = 1;
		form.cmbBytePIN.SelectedIndex = 2;
		form.txtByteDT.Text = "A5";
		form.cmdByteOut.PerformClick();
		Assert.Equal(0xA5, UNIV_IO.QinputByte(2, 2));
		// An empty data box is sent as 0.
		form.txtByteDT.Text = "";
		form.cmdByteOut.PerformClick();
		Assert.Equal(0, UNIV_IO.QinputByte(2, 2));
		// The second word entry is read back at word position 2 and the second dword entry at
		// position 4.
		form.cmbWordPIN.SelectedIndex = 1;
		form.txtWordDT.Text = "6C93";
		form.cmdWordOut.PerformClick();
		Assert.Equal(0x6C93, UNIV_IO.QinputWord(1, 2));
		form.cmbDWordPIN.SelectedIndex = 1;
		form.txtDWordDT.Text = "ABCD1234";
		form.cmdDWordOut.PerformClick();
		Assert.Equal(unchecked((int)0xABCD1234), UNIV_IO.QinputDword(1, 4));
	}

	[Fact]
	public void BitOnAndBitOffSwitchTheChosenPoint()
	{
		Open();
		form.cmbBtOnBD.SelectedIndex = 1;
		// Index 9 is point 10.
		form.cmbBtOnPIN.SelectedIndex = 9;
		form.cmdBitOn.PerformClick();
		Assert.Equal(1, UNIV_IO.BitQinp(2, 10));
		form.cmbBtOffBD.SelectedIndex = 1;
		form.cmbBtOffPIN.SelectedIndex = 9;
		form.cmdBitOff.PerformClick();
		Assert.Equal(0, UNIV_IO.BitQinp(2, 10));
	}

	[Fact]
	public void OutputSingleWritesTheSixPointSample()
	{
		Open();
		// Points 9 to 16 start on. The sample 1,0,0,1,1,1 on points 9 to 14 clears points 10 and
		// 11, while 15 and 16 stay on, giving 11111001, or 0xF9.
		UNIV_IO.OutputByte(1, 1, 0xFF);
		form.cmdOutputSingle.PerformClick();
		Assert.Equal(0xF9, UNIV_IO.QinputByte(1, 1));
	}

	[Fact]
	public void InputsShowTheValueRead()
	{
		Open();
		// Board 1 now holds 78 56 34 12 in bytes 0 to 3 and 98 BA DC FE in bytes 4 to 7. So byte 1
		// reads 56, word 1 reads 1234 and dword 1 reads FEDCBA98, and point 4, bit 3 of 0x78 (0111
		// 1000), reads 1.
		UNIV_IO.OutputDWord(1, 0, 0x12345678);
		UNIV_IO.OutputDWord(1, 4, 0xFEDCBA98);
		form.cmbByteInPIN.SelectedIndex = 1;
		form.cmdByteInp.PerformClick();
		Assert.Equal("56", form.lblByteInDT.Text);
		form.cmbWordInPIN.SelectedIndex = 1;
		form.cmdWordInp.PerformClick();
		Assert.Equal("1234", form.lblWordInDT.Text);
		form.cmbDWordInPIN.SelectedIndex = 1;
		form.cmdDWordInp.PerformClick();
		Assert.Equal("FEDCBA98", form.lblDWordInDT.Text);
		// The dword comes back as an unsigned long, not a negative int.
		Assert.Equal(0xFEDCBA98L, UNIV_IO.InputDword(1, 4));
		form.cmbBtInPIN.SelectedIndex = 3;
		form.cmdBitInp.PerformClick();
		Assert.Equal("1", form.lblBitInDT.Text);
	}

	[Fact]
	public void InputSingleAndQinputSingleShowTheSixPoints()
	{
		Open();
		form.cmdOutputSingle.PerformClick();
		form.cmdInputSingle.PerformClick();
		form.cmdQinputSingle.PerformClick();
		Assert.Equal("39", form.lblIinSingle.Text);
		Assert.Equal("39", form.lblQinSingle.Text);
	}

	[Fact]
	public void StatusAndVersionShowTheFittedBoardsAndTheVersion()
	{
		Open();
		form.cmdStatusVersion.PerformClick();
		// The stub reports boards 1 and 2 fitted as 03.
		Assert.Equal("03", form.lblStatus.Text);
		Assert.StartsWith("V", form.lblVersion.Text);
	}

	[Fact]
	public void PortGroupOptionsNameTheBoardsAndEnableTheirRows()
	{
		Open();
		// The second group covers boards 3 and 4, which are not fitted, so their rows are
		// disabled.
		form.optPort_1.Checked = true;
		Assert.Equal("I/O Board3", form.lblION_1.Text);
		Assert.Equal("I/O Board4", form.lblION_2.Text);
		Assert.False(form.lblIO1_0.Enabled || form.lblIO2_7.Enabled);
		form.optPort_0.Checked = true;
		Assert.Equal("I/O Board1", form.lblION_0.Text);
		Assert.Equal("I/O Board2", form.lblION_3.Text);
		Assert.True(form.lblIO1_0.Enabled && form.lblIO2_7.Enabled);
	}

	[Fact]
	public void MonitorShowsTheOddAndTheEvenBoard()
	{
		Open();
		// The board keeps outputs from earlier tests, so they are cleared first.
		form.cmdOutClr.PerformClick();
		UNIV_IO.BitOn(1, 1);
		UNIV_IO.BitOn(1, 60);
		UNIV_IO.BitOn(2, 10);
		Tick();
		Tick();
		// Each label shows one row of eight points, lowest first. Board 1's row 7 is points 57 to
		// 64, with point 60 fourth, and board 2's row 1 has point 10 second.
		Assert.Equal(" 1 0 0 0 0 0 0 0", form.lblIO1_0.Text);
		Assert.Equal(" 0 0 0 1 0 0 0 0", form.lblIO1_7.Text);
		Assert.Equal(" 0 1 0 0 0 0 0 0", form.lblIO2_1.Text);
		Assert.Equal(" 0 0 0 0 0 0 0 0", form.lblIO2_0.Text);
	}

	[Fact]
	public void ClickOnAMonitorPointSwitchesThatOutput()
	{
		Open();
		form.cmdOutClr.PerformClick();
		Tick();
		Tick();
		// x 37 in row 2 (points 17 to 24) picks point 20; x 6 in row 0 picks point 1.
		MouseDown(form.lblIO1_2, 37, 5);
		Assert.Equal(1, UNIV_IO.BitQinp(1, 20));
		Tick();
		Tick();
		MouseDown(form.lblIO1_2, 37, 5);
		Assert.Equal(0, UNIV_IO.BitQinp(1, 20));
		MouseDown(form.lblIO2_0, 6, 5);
		Assert.Equal(1, UNIV_IO.BitQinp(2, 1));
	}

	[Fact]
	public void TestButtonReversesTheTextAndWritesByteZero()
	{
		Open();
		form.cmdTest.PerformClick();
		Assert.Equal("NMLKJIHGFEDCBA", Field<TextBox>("txtTest").Text);
		Assert.Equal(0x69, UNIV_IO.QinputByte(1, 0));
	}

	[Fact]
	public void PointsPackFourToADigitLowestPointFirst()
	{
		int[] sample = { 1, 0, 0, 1, 1, 1 };
		// One int per point, 1 for on, copied to points starting at index 0.
		sample.CopyTo(UNIV_IO.nBuffer, 0);
		// Points pack four to a hex digit, lowest point in bit 0: 1,0,0,1 gives 9 and 1,1 gives 3.
		// A start of 0, or 60 with 8 points (past 64), gives an empty string.
		Assert.Equal("93", Call(typeof(UNIV_IO), "XbufToStr", 9, 6));
		Assert.Equal("", Call(typeof(UNIV_IO), "XbufToStr", 0, 1));
		Assert.Equal("", Call(typeof(UNIV_IO), "XbufToStr", 60, 8));
		Array.Clear(UNIV_IO.nBuffer, 0, 64);
		UNIV_IO.gRcv = "EI1C5";
		// The reply's data digits C and 5 fill the points bit 0 first: C gives 0,0,1,1 and 5 gives
		// 1,0,1,0. The returned digits come in reverse order, 5C. Point 64 with 2 points runs past
		// the board and gives an empty string.
		Assert.Equal("5C", Call(typeof(UNIV_IO), "XstrToBuf", 9, 8));
		Assert.Equal(new[] { 0, 0, 1, 1, 1, 0, 1, 0 }, new ArraySegment<int>(UNIV_IO.nBuffer, 0, 8));
		Assert.Equal("", Call(typeof(UNIV_IO), "XstrToBuf", 64, 2));
		Open();
		sample.CopyTo(UNIV_IO.nBuffer, 0);
		Assert.Equal("39", UNIV_IO.OutputPoint(1, 9, 6));
		Assert.Equal("NMLKJIHGFEDCBA", UNIV_IO.StrReverse("ABCDEFGHIJKLMN"));
	}

	[Fact]
	public void HexHelpersReadUpperAndLowerCase()
	{
		Assert.Equal(unchecked((int)0xABCD1234), Call(typeof(UNIV_IO), "HexToInt", "abcd1234"));
		Assert.Equal(15, Call(typeof(UNIV_IO), "HexToIntOne", "f"));
		Assert.Equal(0x5A, Call(typeof(UNIV_IO), "HexToIntTow", "5a"));
		Assert.Equal(0x6C93, Call(form, "HexToInt", "6c93"));
		Assert.Equal(8, Call(form, "HexToIntOne", "8"));
		Assert.Equal(0xA5, Call(form, "HexToIntTow", "A5"));
		Assert.Equal("34", Call(form, "RightStr", "1234", 2));
		Assert.Equal("", Call(form, "RightStr", "4", 2));
		// The second point's two characters are replaced by " 0".
		Assert.Equal(" 1 0 1", Call(form, "PutMidString", " 1 1 1", 2, " 0"));
	}

	[Fact]
	public void OutOfRangeCallsReturnEmptyOrZeroWithoutSending()
	{
		Open();
		// gRcv holds the last reply, so leaving it unchanged shows that no command went out.
		UNIV_IO.gRcv = "nothing sent";
		// Bytes run 0 to 7, boards 1 to 8 and points 1 to 64, and dword positions 5 and 7 run past
		// point 64.
		Assert.Equal("", UNIV_IO.OutputByte(1, 8, 0xFF));
		Assert.Equal("", UNIV_IO.OutputWord(9, 0, 0xFFFF));
		Assert.Equal("", UNIV_IO.OutputDWord(1, 7, 1));
		Assert.Equal(0, UNIV_IO.InputByte(1, 8));
		Assert.Equal(0, UNIV_IO.InputWord(9, 0));
		Assert.Equal(0L, UNIV_IO.InputDword(1, 7));
		Assert.Equal(0, UNIV_IO.BitIinp(1, 65));
		Assert.Equal(0L, UNIV_IO.InputDword(1, 5));
		Assert.Equal("nothing sent", UNIV_IO.gRcv);
	}

	// USB_UNIV_IO, the second board library, against the same board.
	[Fact]
	public void SecondLibraryReadsDWordsUnsignedKeepsThemInRangeAndReportsAClosedDevice()
	{
		// USB_UNIV_IO opens the device by itself, with no form involved.
		Assert.True(USB_UNIV_IO.USB_Open());
		USB_UNIV_IO.OutputDWord(1, 4, 0xFEDCBA98);
		Assert.Equal(0xFEDCBA98L, USB_UNIV_IO.InputDword(1, 4));
		USB_UNIV_IO.gRcv = "nothing sent";
		Assert.Equal("", USB_UNIV_IO.OutputDWord(1, 5, 1));
		Assert.Equal(0L, USB_UNIV_IO.InputDword(1, 5));
		Assert.Equal("nothing sent", USB_UNIV_IO.gRcv);
		USB_UNIV_IO.USB_Close();
		USB_UNIV_IO.gRcv = "";
		// With the device closed and gRcv empty, GetStatus gets no reply and shows a Time Out box.
		Assert.StartsWith("Time Out!", CloseMessageBox(USB_UNIV_IO.GetStatus));
	}

	[Fact]
	public void FittedBoardsFillTheOddAndEvenBoardTable()
	{
		Open();
		// Boards 1 and 2 are fitted, so column 0 holds 0xFF for both the odd and the even board,
		// while the other columns checked hold 0.
		var table = Field<int[,]>("PTNUM");
		Assert.Equal(0xFF, table[0, 0]);
		Assert.Equal(0xFF, table[1, 0]);
		Assert.Equal(0, table[0, 1] | table[1, 1] | table[0, 3] | table[1, 3]);
	}

	[Fact]
	public void MonitorReplyBytesAreLowNibbleFirst()
	{
		// The reply is FB, board 2 and a 0, then 16 digits, two per byte with the low nibble
		// first: 3A gives 0xA3, 10 gives 0x01 and F0 gives 0x0F. The board number comes back
		// through the ref argument, args[1].
		var args = new object[] { "FB20" + "3A10" + "00000000" + "00F0", 0 };
		Call(form, "ReformIOB", args);
		var bytes = Field<int[]>("BlkMonTbl");
		Assert.Equal(2, args[1]);
		Assert.Equal(new[] { 0xA3, 0x01, 0, 0, 0, 0, 0, 0x0F }, bytes);
	}

	[Fact]
	public void ClicksOutsideAPointCellSwitchNothing()
	{
		Open();
		form.cmdOutClr.PerformClick();
		Tick();
		// x 95 lies past the eighth cell and y 20 below the row, so the outputs stay all off.
		MouseDown(form.lblIO1_0, 95, 5);
		MouseDown(form.lblIO1_0, 37, 20);
		Assert.Equal(0, UNIV_IO.QinputDword(1, 0));
	}
}
