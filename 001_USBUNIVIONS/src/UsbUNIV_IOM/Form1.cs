/*
 * Builds a Windows Forms test panel for a USB I/O unit, driving the static UNIV_IO class for every
 * device call. Form1_Load fills the controls and forces the disconnected state. cmdOpen_Click
 * opens the device and reads which boards are fitted into PTNUM, then SetPortEnable enables the
 * label rows of the chosen board group. A 100 ms timer sends an "FB" request for one board of that
 * group and DisplayIOM paints the reply as bit rows, switching between the odd and even board
 * after each successful read. Clicking a bit in a row toggles that output. Shared state: PTiom
 * (group×16), Monf (which board is next) and BlkMonTbl (last decoded bytes).
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using USB_UNIV_IONS;

namespace UsbUNIV_IOM
{
	public partial class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// Leading padding put in front of the "Comm On"/"Comm Off" text written to lblConf.
		/// </summary>
		const string spn = "               ";

		/// <summary>
		/// Last OpenFlag value the timer acted on; lblConf is repainted only when the live flag
		/// differs from it.
		/// </summary>
		bool OpenFlagS = false;
		/// <summary>
		/// Selected board group times 16; PTiom / 16 gives the group 0–3, which picks the radio
		/// button, the PTNUM column and the board numbers 2g+1 and 2g+2.
		/// </summary>
		int PTiom = 0;
		/// <summary>
		/// Starts at 5, outside the radio Tags 0–3, so the first checked radio button is seen as a
		/// change and calls SetPortEnable.
		/// </summary>
		int idxa = 5;
		int OptIdx = 0; 
		/// <summary>
		/// Column is the group; each entry is 0xFF when that board was reported present, else 0,
		/// and is used as a bit mask over the eight label rows.
		/// </summary>
		int[,] PTNUM = new int[2, 4]; // 使用したIOボード基板 0=odd(PT1-3), 1=even(PT2-4)
		/// <summary>
		/// False means the next poll and repaint use the odd board and lblIO1; true means the even
		/// board and lblIO2.
		/// </summary>
		bool Monf = false;

		// モニタ用基板テーブル
		int[] BlkMonTbl = new int[64/8];

		/// <summary>
		/// Eight rows per board: row r of lblIO1 shows bits for pins r*8+1..r*8+8 of the odd board,
		/// as pairs " 1" or " 0".
		/// </summary>
		public System.Windows.Forms.Label[] lblIO1;
		public System.Windows.Forms.Label[] lblIO2;
		public System.Windows.Forms.Label[] lblION;
		public System.Windows.Forms.RadioButton[] optPort;

		public Form1()
		{
			InitializeComponent();
		}

		private void Form1_Load(object sender, System.EventArgs e)
		{
			lblIO1 = new Label[] { lblIO1_0, lblIO1_1, lblIO1_2, lblIO1_3, lblIO1_4, lblIO1_5, lblIO1_6, lblIO1_7 };
			lblIO2 = new Label[] { lblIO2_0, lblIO2_1, lblIO2_2, lblIO2_3, lblIO2_4, lblIO2_5, lblIO2_6, lblIO2_7 };
			lblION = new Label[] { lblION_0, lblION_1, lblION_2, lblION_3 };
			optPort = new RadioButton[] { optPort_0, optPort_1, optPort_2, optPort_3 };

			int i;
			for (i = 0; i <= 7; i++)
			{
				// Tag holds the array index; the MouseDown handlers read it as the row and
				// optPort_CheckedChanged reads it as the group.
				lblIO1[i].Tag = i;
				lblIO2[i].Tag = i;
				if (i <= 3)
				{
					lblION[i].Tag = i;
					optPort[i].Tag = i;
				}
			}
			USB_UNIV_IONS.UNIV_IO.OpenFlag = false;
			cmdOpen.Enabled = true;
			cmdClose.Enabled = false;
			for (i = 0; i <= 7; i++)
			{
				// Board numbers 1–8 in hex; the handlers read them back with HexToIntOne, which
				// looks only at the first character.
				cmbByteBD.Items.Add((i + 1).ToString("X"));
				cmbWordBD.Items.Add((i + 1).ToString("X"));
				cmbDWordBD.Items.Add((i + 1).ToString("X"));
				cmbBtOnBD.Items.Add((i + 1).ToString("X"));
				cmbBtOffBD.Items.Add((i + 1).ToString("X"));
				cmbByteInBD.Items.Add((i + 1).ToString("X"));
				cmbWordInBD.Items.Add((i + 1).ToString("X"));
				cmbDWordInBD.Items.Add((i + 1).ToString("X"));
				cmbBtInBD.Items.Add((i + 1).ToString("X"));
			}
			// Pin numbers are decimal and are parsed with Convert.ToInt32; non-numeric text throws
			// FormatException.
			for (i = 1; i <= 64; i++)
			{
				cmbBtOnPIN.Items.Add(i.ToString());
				cmbBtOffPIN.Items.Add(i.ToString());
				cmbBtInPIN.Items.Add(i.ToString());
			}
			cmbBytePIN.Items.Add("OUT 1_8");
			cmbBytePIN.Items.Add("OUT 9_16");
			cmbBytePIN.Items.Add("OUT 17_24");
			cmbBytePIN.Items.Add("OUT 25_32");
			cmbBytePIN.Items.Add("OUT 33_40");
			cmbBytePIN.Items.Add("OUT 41_48");
			cmbBytePIN.Items.Add("OUT 49_56");
			cmbBytePIN.Items.Add("OUT 57_64");
			// The click handlers switch on SelectedIndex, so each range list starts at item 0.
			cmbBytePIN.SelectedIndex = 0;
			cmbWordPIN.Items.Add("OUT 1_16");
			cmbWordPIN.Items.Add("OUT 17_32");
			cmbWordPIN.Items.Add("OUT 33_48");
			cmbWordPIN.Items.Add("OUT 49_64");
			cmbWordPIN.SelectedIndex = 0;
			cmbDWordPIN.Items.Add("OUT 1_32");
			cmbDWordPIN.Items.Add("OUT 33_64");
			cmbDWordPIN.SelectedIndex = 0;
			cmbByteInPIN.Items.Add("IN 1_8");
			cmbByteInPIN.Items.Add("IN 9_16");
			cmbByteInPIN.Items.Add("IN 17_24");
			cmbByteInPIN.Items.Add("IN 25_32");
			cmbByteInPIN.Items.Add("IN 33_40");
			cmbByteInPIN.Items.Add("IN 41_48");
			cmbByteInPIN.Items.Add("IN 49_56");
			cmbByteInPIN.Items.Add("IN 57_64");
			cmbByteInPIN.SelectedIndex = 0;
			cmbWordInPIN.Items.Add("IN 1_16");
			cmbWordInPIN.Items.Add("IN 17_32");
			cmbWordInPIN.Items.Add("IN 33_48");
			cmbWordInPIN.Items.Add("IN 49_64");
			cmbWordInPIN.SelectedIndex = 0;
			cmbDWordInPIN.Items.Add("IN 1_32");
			cmbDWordInPIN.Items.Add("IN 33_64");
			cmbDWordInPIN.SelectedIndex = 0;
			// Runs the close handler to disable every device button until Open succeeds.
			cmdClose_Click(cmdClose, new System.EventArgs());
			USB_UNIV_IONS.UNIV_IO.gRcv = "";
			TimIOM.Interval = 100;
			TimIOM.Enabled = false;
			// PTiom is 0 here, so optPort_0 becomes checked and SetPortEnable(0) runs; it changes
			// the labels only if OpenFlag is set.
			optPort[PTiom / 16].Checked = true;
		}

		private void Form1_FormClosed(object sender, FormClosedEventArgs e)
		{
			USB_UNIV_IONS.UNIV_IO.USB_Close();
		}

		private void cmdOpen_Click(object sender, System.EventArgs e)
		{
			// On a false return nothing changes and the form stays in the closed state.
			if (USB_UNIV_IONS.UNIV_IO.USB_Open())
			{
				cmdOpen.Enabled = false;
				cmdClose.Enabled = true;
				TimIOM.Enabled = true;
				int i;
				for (i = 0; i <= 7; i++)
				{
					lblIO1[i].Enabled = true;
					lblIO2[i].Enabled = true;
				}
				// Must run before SetPortEnable, which reads PTNUM to disable the rows of absent
				// boards after the loop above enabled all of them.
				SetEnablePortNum();
				cmdOutClr.Enabled = true;
				SetPortEnable(PTiom / 16);
				cmdByteOut.Enabled = true;
				cmdBitOn.Enabled = true;
				cmdBitOff.Enabled = true;
				cmdWordOut.Enabled = true;
				cmdDWordOut.Enabled = true;
				cmdOutputSingle.Enabled = true;
				cmdInputSingle.Enabled = true;
				cmdQinputSingle.Enabled = true;
				cmdStatusVersion.Enabled = true;
				cmdByteInp.Enabled = true;
				cmdWordInp.Enabled = true;
				cmdDWordInp.Enabled = true;
				cmdBitInp.Enabled = true;
				cmdTest.Enabled = true;
            }
		}

		private void cmdClose_Click(object sender, System.EventArgs e)
		{
			USB_UNIV_IONS.UNIV_IO.USB_Close();
			cmdOpen.Enabled = true;
			cmdClose.Enabled = false;
			int i;
			for (i = 0; i <= 7; i++)
			{
				lblIO1[i].Enabled = false;
				lblIO2[i].Enabled = false;
			}
			cmdOutClr.Enabled = false;
			cmdByteOut.Enabled = false;
			cmdBitOn.Enabled = false;
			cmdBitOff.Enabled = false;
			cmdWordOut.Enabled = false;
			cmdDWordOut.Enabled = false;
			cmdOutputSingle.Enabled = false;
			cmdInputSingle.Enabled = false;
			cmdQinputSingle.Enabled = false;
			cmdStatusVersion.Enabled = false;
			cmdByteInp.Enabled = false;
			cmdWordInp.Enabled = false;
			cmdDWordInp.Enabled = false;
			cmdBitInp.Enabled = false;
			cmdTest.Enabled = false;
		}

		private void cmdOutClr_Click(object sender, System.EventArgs e)
		{
			USB_UNIV_IONS.UNIV_IO.AllOutClear();
		}

		private void cmdByteOut_Click(object sender, System.EventArgs e)
		{
			int Bd, pt, idat;
			string rt;
			// Example: board text "1" gives 1, "A" gives 10.
			Bd = HexToIntOne(cmbByteBD.Text);
			// HexToIntTow reads exactly two characters. The "00" prefix pads a one-digit or a
			// blank entry to two.
			idat = HexToIntTow(RightStr("00" + txtByteDT.Text, 2));

			// Each index selects the matching UNIV_IO range constant; with no selection (-1) no
			// case matches and nothing is sent.
			switch (cmbBytePIN.SelectedIndex)
			{
				case 0:
                    rt = USB_UNIV_IONS.UNIV_IO.OutputByte(Bd, USB_UNIV_IONS.UNIV_IO.OUT1_8, idat);
					break;
				case 1:
					rt = USB_UNIV_IONS.UNIV_IO.OutputByte(Bd, USB_UNIV_IONS.UNIV_IO.OUT9_16, idat);
					break;
				case 2:
					rt = USB_UNIV_IONS.UNIV_IO.OutputByte(Bd, USB_UNIV_IONS.UNIV_IO.OUT17_24, idat);
					break;
				case 3:
					rt = USB_UNIV_IONS.UNIV_IO.OutputByte(Bd, USB_UNIV_IONS.UNIV_IO.OUT25_32, idat);
					break;
				case 4:
					rt = USB_UNIV_IONS.UNIV_IO.OutputByte(Bd, USB_UNIV_IONS.UNIV_IO.OUT33_40, idat);
					break;
				case 5:
					rt = USB_UNIV_IONS.UNIV_IO.OutputByte(Bd, USB_UNIV_IONS.UNIV_IO.OUT41_48, idat);
					break;
				case 6:
					rt = USB_UNIV_IONS.UNIV_IO.OutputByte(Bd, USB_UNIV_IONS.UNIV_IO.OUT49_56, idat);
					break;
				case 7:
					rt = USB_UNIV_IONS.UNIV_IO.OutputByte(Bd, USB_UNIV_IONS.UNIV_IO.OUT57_64, idat);
					break;
			}
		}

		private void cmdWordOut_Click(object sender, System.EventArgs e)
		{
			int Bd, pt, idat;
			string rt;
			Bd = HexToIntOne(cmbWordBD.Text);
			// "000" pads a short entry to four digits; "6C93" becomes "0006C93", whose last four
			// characters parse to 0x6C93.
			idat = HexToInt(RightStr("000" + txtWordDT.Text, 4));

			switch (cmbWordPIN.SelectedIndex)
			{
				case 0:
                    rt = USB_UNIV_IONS.UNIV_IO.OutputWord(Bd, USB_UNIV_IONS.UNIV_IO.OUT1_16, idat);
					break;
				case 1:
					rt = USB_UNIV_IONS.UNIV_IO.OutputWord(Bd, USB_UNIV_IONS.UNIV_IO.OUT17_32, idat);
					break;
				case 2:
					rt = USB_UNIV_IONS.UNIV_IO.OutputWord(Bd, USB_UNIV_IONS.UNIV_IO.OUT33_48, idat);
					break;
				case 3:
					rt = USB_UNIV_IONS.UNIV_IO.OutputWord(Bd, USB_UNIV_IONS.UNIV_IO.OUT49_64, idat);
					break;
			}
		}

		private void cmdDWordOut_Click(object sender, System.EventArgs e)
		{
			int Bd, pt;
            long idat;
			string rt;
			Bd = HexToIntOne(cmbDWordBD.Text);
			idat = HexToInt(RightStr("0000000" + txtDWordDT.Text, 8));

			switch (cmbDWordPIN.SelectedIndex)
			{
				case 0:
					rt = USB_UNIV_IONS.UNIV_IO.OutputDWord(Bd, USB_UNIV_IONS.UNIV_IO.OUT1_32, idat);
					break;
				case 1:
					rt = USB_UNIV_IONS.UNIV_IO.OutputDWord(Bd, USB_UNIV_IONS.UNIV_IO.OUT33_64, idat);
					break;
			}
		}

		private void cmdBitOn_Click(object sender, System.EventArgs e)
		{
			int Bd, pt;
			Bd = HexToIntOne(cmbBtOnBD.Text);
			// The pin number is decimal, 1–64 as listed.
			pt = Convert.ToInt32(cmbBtOnPIN.Text);
			USB_UNIV_IONS.UNIV_IO.BitOn(Bd, pt);
		}

		private void cmdBitOff_Click(object sender, System.EventArgs e)
		{
			int Bd, pt;
			Bd = HexToIntOne(cmbBtOffBD.Text);
			pt = Convert.ToInt32(cmbBtOffPIN.Text);
			USB_UNIV_IONS.UNIV_IO.BitOff(Bd, pt);
		}

		private void cmdOutputSingle_Click(object sender, System.EventArgs e)
		{
			int idat, pt, Bd;
			// Fixed sample: board 1, start pin 9 and 6 as the third argument, matching the six
			// nBuffer slots filled before the call.
			Bd = 1;
			pt = 9;
			idat = 6;
			USB_UNIV_IONS.UNIV_IO.nBuffer[0] = 1;
			USB_UNIV_IONS.UNIV_IO.nBuffer[1] = 0;
			USB_UNIV_IONS.UNIV_IO.nBuffer[2] = 0;
			USB_UNIV_IONS.UNIV_IO.nBuffer[3] = 1;
			USB_UNIV_IONS.UNIV_IO.nBuffer[4] = 1;
			USB_UNIV_IONS.UNIV_IO.nBuffer[5] = 1;
			string rt;
			rt = USB_UNIV_IONS.UNIV_IO.OutputPoint(Bd, pt, idat);
		}

		private void cmdByteInp_Click(object sender, System.EventArgs e)
		{
			// idat starts at 0 so that, with no range selected, the label shows "00".
			int Bd, pt, idat = 0;
			Bd = HexToIntOne(cmbByteInBD.Text);
			switch (cmbByteInPIN.SelectedIndex)
			{
				case 0:
                    idat = USB_UNIV_IONS.UNIV_IO.InputByte(Bd, USB_UNIV_IONS.UNIV_IO.IN1_8);
					break;
				case 1:
					idat = USB_UNIV_IONS.UNIV_IO.InputByte(Bd, USB_UNIV_IONS.UNIV_IO.IN9_16);
					break;
				case 2:
					idat = USB_UNIV_IONS.UNIV_IO.InputByte(Bd, USB_UNIV_IONS.UNIV_IO.IN17_24);
					break;
				case 3:
					idat = USB_UNIV_IONS.UNIV_IO.InputByte(Bd, USB_UNIV_IONS.UNIV_IO.IN25_32);
					break;
				case 4:
					idat = USB_UNIV_IONS.UNIV_IO.InputByte(Bd, USB_UNIV_IONS.UNIV_IO.IN33_40);
					break;
				case 5:
					idat = USB_UNIV_IONS.UNIV_IO.InputByte(Bd, USB_UNIV_IONS.UNIV_IO.IN41_48);
					break;
				case 6:
					idat = USB_UNIV_IONS.UNIV_IO.InputByte(Bd, USB_UNIV_IONS.UNIV_IO.IN49_56);
					break;
				case 7:
					idat = USB_UNIV_IONS.UNIV_IO.InputByte(Bd, USB_UNIV_IONS.UNIV_IO.IN57_64);
					break;
			}
			// Pads to two hex digits: 0x5 gives "05", 0x5A gives "05A", cut to "5A".
			lblByteInDT.Text = RightStr("0" + idat.ToString("X"), 2);
		}

		private void cmdWordInp_Click(object sender, System.EventArgs e)
		{
			int Bd, pt, idat = 0;
			Bd = HexToIntOne(cmbWordInBD.Text);
			switch (cmbWordInPIN.SelectedIndex)
			{
				case 0:
					idat = USB_UNIV_IONS.UNIV_IO.InputWord(Bd, USB_UNIV_IONS.UNIV_IO.IN1_16);
					break;
				case 1:
					idat = USB_UNIV_IONS.UNIV_IO.InputWord(Bd, USB_UNIV_IONS.UNIV_IO.IN17_32);
					break;
				case 2:
					idat = USB_UNIV_IONS.UNIV_IO.InputWord(Bd, USB_UNIV_IONS.UNIV_IO.IN33_48);
					break;
				case 3:
					idat = USB_UNIV_IONS.UNIV_IO.InputWord(Bd, USB_UNIV_IONS.UNIV_IO.IN49_64);
					break;
			}
			lblWordInDT.Text = RightStr("000" + idat.ToString("X"), 4);
		}

		private void cmdDWordInp_Click(object sender, System.EventArgs e)
		{
			int Bd, pt;
            long idat = 0;
            Bd = HexToIntOne(cmbDWordInBD.Text);
			switch (cmbDWordInPIN.SelectedIndex)
			{
				case 0:
					idat = USB_UNIV_IONS.UNIV_IO.InputDword(Bd, USB_UNIV_IONS.UNIV_IO.IN1_32);
					break;
				case 1:
					idat = USB_UNIV_IONS.UNIV_IO.InputDword(Bd, USB_UNIV_IONS.UNIV_IO.IN33_64);
					break;
			}
			lblDWordInDT.Text = RightStr("0000000" + idat.ToString("X"), 8);
		}

		private void cmdBitInp_Click(object sender, System.EventArgs e)
		{
			int Bd, pt, idat;
			Bd = HexToIntOne(cmbBtInBD.Text);
			pt = Convert.ToInt32(cmbBtInPIN.Text);
			idat = USB_UNIV_IONS.UNIV_IO.BitIinp(Bd, pt);
			// Shows the raw BitIinp result in hex, with no padding.
			lblBitInDT.Text = idat.ToString("X");
		}

		private void cmdInputSingle_Click(object sender, System.EventArgs e)
		{
			int idat, pt, Bd;
			Bd = 1;
			pt = 9;
			idat = 6;
			string rt;
			rt = USB_UNIV_IONS.UNIV_IO.InputPoint(Bd, pt, idat);
			lblIinSingle.Text = rt;
		}

		private void cmdQinputSingle_Click(object sender, System.EventArgs e)
		{
			int idat, pt, Bd;
			Bd = 1;
			pt = 9;
			idat = 6;
			string rt;
			rt = USB_UNIV_IONS.UNIV_IO.QinputPoint(Bd, pt, idat);
			lblQinSingle.Text = rt;
		}

		private void cmdStatusVersion_Click(object sender, System.EventArgs e)
		{
			// GetStatus fills ExtIoF and VerStr, so it must be called before either is read.
			USB_UNIV_IONS.UNIV_IO.GetStatus();
			lblStatus.Text                   = RightStr("0" + USB_UNIV_IONS.UNIV_IO.ExtIoF.ToString("X")      , 2);
			lblVersion.Text = USB_UNIV_IONS.UNIV_IO.VerStr;
		}

		/// <summary>
		/// Bit i of ExtIoF stands for board i+1. Even i (boards 1, 3, 5, 7) goes to row 0 and odd i
		/// to row 1, both in column i/2. Example: ExtIoF 0x06 marks boards 2 and 3, so PTNUM[1,0]
		/// and PTNUM[0,1] become 0xFF.
		/// </summary>
		private void SetEnablePortNum()
		{	// IOボードの数と実装位置を取得
			USB_UNIV_IONS.UNIV_IO.GetStatus();
			int i;
			int bd = USB_UNIV_IONS.UNIV_IO.ExtIoF;
			// When ExtIoF is 0, PTNUM keeps its previous contents, all zero on first use.
			if (bd != 0)
			{
				for (i = 0; i <= 7; i++)
				{
					// i/2 repeats each column twice, which clears all eight entries.
					PTNUM[0, i / 2] = 0; PTNUM[1, i / 2] = 0;
				}

				for (i = 0; i <= 7; i++)
				{
					if ((bd & (0x01 << i)) != 0)
					{
						if ((i + 1) % 2 != 0)
						{
							// The two ORs together give 0xFF, enabling all eight rows of this
							// board.
							PTNUM[0, i / 2] = PTNUM[0, i / 2] | 0x0f;
							PTNUM[0, i / 2] = PTNUM[0, i / 2] | 0xf0;
						}
						else
						{
							PTNUM[1, i / 2] = PTNUM[1, i / 2] | 0x0f;
							PTNUM[1, i / 2] = PTNUM[1, i / 2] | 0xf0;
						}
					}
				}
			}
		}

		/// <summary>
		/// PTiom is updated even while closed; row enabling and captions change only while OpenFlag
		/// is set.
		/// </summary>
		private void SetPortEnable(int idx)
		{
			PTiom = idx * 16;
			if (USB_UNIV_IONS.UNIV_IO.OpenFlag)
			{
				int i;
				for (i = 0; i <= 7; i++)
				{
					if ((PTNUM[0, idx] & (1 << i)) != 0)
					{
						lblIO1[i].Enabled = true;
					}
					else
					{
						lblIO1[i].Enabled = false;
					}
					if ((PTNUM[1, idx] & (1 << i)) != 0)
					{
						lblIO2[i].Enabled = true;
					}
					else
					{
						lblIO2[i].Enabled = false;
					}
				}
				for (i = 0; i <= 3; i++)
				{
					// Rows 0–1 name the odd board and 2–3 the even one; group 1 gives "I/O Board3"
					// twice, then "I/O Board4" twice.
					lblION[i].Text = "I/O Board" + (idx * 2 + i / 2 + 1).ToString("X");
				}
			}
		}

		private void optPort_CheckedChanged(object sender, System.EventArgs e)
		{
			// CheckedChanged fires for the button losing its check as well, which leaves idxa at
			// that button's Tag.
			OptIdx = (int)(((System.Windows.Forms.RadioButton)sender).Tag);
			if ((((System.Windows.Forms.RadioButton)sender).Checked) && (idxa != OptIdx))
			{
				SetPortEnable(OptIdx);
			}
			idxa = OptIdx;
		}

		private void TimIOM_Tick(object sender, System.EventArgs e)
		{
			int stat;
			if (USB_UNIV_IONS.UNIV_IO.OpenFlag)
			{
				// IOM_1,3,5,7 & IOM_2,4,6,8
				if (!Monf)
				{
					// Group g requests board 2g+1 or 2g+2 in hex, e.g. "FB1"/"FB2" for group 0 and
					// "FB7"/"FB8" for group 3. A status of 0 means gRcv holds the reply.
					stat = USB_UNIV_IONS.UNIV_IO.UsbSndGetRep("FB" + (PTiom / 16 * 2 + 1).ToString("X"), 0);
				}
				else
				{
					stat = USB_UNIV_IONS.UNIV_IO.UsbSndGetRep("FB" + (PTiom / 16 * 2 + 2).ToString("X"), 0);
				}
				// Only DisplayIOM flips Monf, so after a failed read the next tick asks the same
				// board again.
				if (stat == 0)
				{
					DisplayIOM(USB_UNIV_IONS.UNIV_IO.gRcv);
				}
			}
			if (USB_UNIV_IONS.UNIV_IO.OpenFlag != OpenFlagS)
			{
				if (USB_UNIV_IONS.UNIV_IO.OpenFlag)
				{
					// FromOle takes 0x00BBGGRR: 0x80FF80 is light green and 0x8080FF is light red.
					lblConf.BackColor = ColorTranslator.FromOle(0x80FF80);
					lblConf.Text = spn + "Comm  On";
				}
				else
				{
					lblConf.BackColor = ColorTranslator.FromOle(0x8080FF);
					lblConf.Text = spn + "Comm Off";
				}
				OpenFlagS = USB_UNIV_IONS.UNIV_IO.OpenFlag;
			}
		}

		/// <summary>
		/// Reads the character at index 2 into pt, then eight bytes from index 4. Each byte is two
		/// hex characters, low nibble first, so "A5" gives 0xA + 0x5*16 = 0x5A. The reply needs at
		/// least 20 characters or Substring throws.
		/// </summary>
		private void ReformIOB(string r, ref int pt)
		{
            pt    = HexToIntOne(r.Substring(2,1));
            int top, end, i, j;
			j = 0; end = 7; top = 0;
			for (i = top; i <= end; i++)
			{
				BlkMonTbl[i] = HexToIntOne(r.Substring(4 + j, 1)) + (HexToIntOne(r.Substring(5 + j, 1)) * 16);
				j += 2;
			}
		}

		/// <summary>
		/// i = 0,2,…,14 gives rows 0–7 and j gives bits 0–7; bit b goes to characters 2b and 2b+1,
		/// lowest bit leftmost. Example: 0x05 paints " 1 0 1 0 0 0 0 0".
		/// </summary>
		private void DisplayIOM(string Recv)
		{
			int i, j, pt = 0;
			ReformIOB(Recv, ref pt);
			int end = 15;
			for (i = 0; i <= end; i += 2)
			{
				// Builds on the current text; PutMidString keeps its length, so the label must
				// already hold 16 characters, as the designer text does.
				string tgtREG = lblIO1[i / 2].Text;
				for (j = 0; j <= 15; j += 2)
				{
					if ((BlkMonTbl[i / 2] & (1 << (j / 2))) != 0)
					{
						tgtREG = PutMidString(tgtREG, j, " 1");
					}
					else
					{
						tgtREG = PutMidString(tgtREG, j, " 0");
					}
				}
				if (!Monf)
				{
					lblIO1[i / 2].Text = tgtREG;
				}
				else
				{
					lblIO2[i / 2].Text = tgtREG;
				}
			}
			// Switches board so that the next tick polls the other half of the group.
			if (!Monf) Monf = true; else Monf = false;
		}

		/// <summary>
		/// Maps the click to a bit: 5 px margin, 10 px per bit, top 16 px only. Example: e.X 37
		/// gives xx 32, c 6 and bit 3, so label 2 of group 0 toggles board 1, pin 2*8+3+1 = 20. e.X
		/// under 5 gives a negative rem and 85 or more gives c ≥ 16; both are rejected.
		/// </summary>
		private void lblIO1_MouseDown(object sender, System.Windows.Forms.MouseEventArgs e)
		{
			int id = (int)(((System.Windows.Forms.Label)sender).Tag);
			int xx, yy, r, c, rem, rmr;
			bool tfc, tfr;
			string tgt;
			xx = e.X;
			yy = e.Y;

			// Echoes the raw click coordinates to txtTest.
			this.txtTest.Text = xx.ToString() + ", " + yy.ToString();
			xx = xx - 5;
			tfc = false; tfr = false;
			c = (xx / 10) * 2; rem = xx % 10;
			if (((0 <= rem) && (rem <= 10)) && (c < 15)) tfc = true;
			r = yy / 16; rmr = yy % 16;
			if (((0 <= rmr) && (rmr <= 16)) && (r == 0)) tfr = true;
			if (tfc && tfr)
			{
				tgt = lblIO1[id].Text;
				// The current " 0" or " 1" decides whether to switch the pin on or off, so each
				// click toggles it.
				if (tgt.Substring(c, 2) == " 0")
				{
                    UNIV_IO.BitOn(PTiom / 16 * 2 + 1, id * 8 + ((c) / 2 + 1) + (r * 16));
				}
				else
				{
                    UNIV_IO.BitOff(PTiom / 16 * 2 + 1, id * 8 + ((c) / 2 + 1) + (r * 16));
				}
			}
		}

		/// <summary>
		/// Same mapping as lblIO1_MouseDown, but for the even board 2g+2 of the group.
		/// </summary>
		private void lblIO2_MouseDown(object sender, System.Windows.Forms.MouseEventArgs e)
		{
			int id = (int)(((System.Windows.Forms.Label)sender).Tag);
			int xx, yy, r, c, rem, rmr;
			bool tfc, tfr;
			string tgt;
			xx = e.X;
			yy = e.Y;

			this.txtTest.Text = xx.ToString() + ", " + yy.ToString();

			xx = xx - 5;
			tfc = false; tfr = false;
			c = (xx / 10) * 2; rem = xx % 10;
			if (((0 <= rem) && (rem <= 10)) && (c < 15)) tfc = true;
			r = yy / 16; rmr = yy % 16;
			if (((0 <= rmr) && (rmr <= 16)) && (r == 0)) tfr = true;
			if (tfc && tfr)
			{
				tgt = lblIO2[id].Text;
				if (tgt.Substring(c, 2) == " 0")
				{
					USB_UNIV_IONS.UNIV_IO.BitOn(PTiom / 16 * 2 + 2, id * 8 + ((c) / 2 + 1) + (r * 16));
				}
				else
				{
                    USB_UNIV_IONS.UNIV_IO.BitOff(PTiom / 16 * 2 + 2, id * 8 + ((c) / 2 + 1) + (r * 16));
				}
			}
		}
		/// <summary>
		/// Returns the last n characters, or "" when str is shorter than n.
		/// </summary>
		private string RightStr(string str, int n)
		{
			// ＥＸＣＥＬのソラと同じ()
			int len = str.Length;
			if ((len - n) >= 0)
			{
				str = str.Substring(len-n,n);
			}
			else
				str = "";
            return str;
		}
		/// <summary>
		/// Letters ('A' onward, above 64) subtract 55 and digits subtract 48; each nibble is ORed
		/// in and shifted left except the last. "6C93" builds 0x6, 0x6C, 0x6C9, 0x6C93. An empty
		/// string returns 0.
		/// </summary>
		private Int32 HexToInt(string h)
		{
			// VB 16 -> 10進数
			int SS = 0;
			h = h.ToUpper();
			for (int i = 0; i < h.Length; i++)
			{
				char hh = h[i];

                if (hh > 64)
					SS = SS | hh - 55;
				else
					SS = SS | hh - 48;

				if (i < h.Length-1)
					SS = SS << 4;
			}
			return SS;
		}
		/// <summary>
		/// Reads exactly the first two characters, high nibble first: "5A" gives 5&lt;&lt;4 | 10 =
		/// 90. Fewer than two characters throws IndexOutOfRangeException.
		/// </summary>
		private Int32 HexToIntTow(string h)
		{
			int SS = 0;
			// VB 16 -> 10進数
			h = h.ToUpper();
			char hh = h[0];
			if (hh > 64)
				SS = hh - 55;
			else
				SS = hh - 48;
			SS = SS << 4;
			hh = h[1];
			if (hh > 64)
				SS = SS | hh - 55;
			else
				SS = SS | hh - 48;
			return SS;
		}
		/// <summary>
		/// Only the first character counts: "A" gives 10 and "10" gives 1; empty text throws.
		/// </summary>
		private Int32 HexToIntOne(string h)
		{
			// VB 16 -> 10進数
			int SS = 0;
			h = h.ToUpper();
			char hh = h[0];
			if (hh > 64)
				SS = hh - 55;
			else
				SS = hh - 48;
			return SS;
		}
		/// <summary>
		/// Copies dstr, replacing characters from pos for sstr.Length; the length is kept and
		/// overflow past the end is dropped. (" 1 1", 2, " 0") gives " 1 0".
		/// </summary>
		private string PutMidString(string dstr, int pos, string sstr)
		{
			string S = "";
			for (int i = 0; i < dstr.Length; i++)
			{
				if (i < pos || i > pos + sstr.Length - 1)
					S = S + dstr[i];
				else
					S = S + sstr[i-pos];
			}
			return S;
		}

		/// <summary>
		/// Shows UNIV_IO.StrReverse of a fixed string in txtTest, then writes 0x69 to OUT1_8 of
		/// board 1.
		/// </summary>
		private void cmdTest_Click(object sender, EventArgs e)
		{
			string alpha = "ABCDEFGHIJKLMN";
			txtTest.Text = UNIV_IO.StrReverse(alpha);
			string rt = UNIV_IO.OutputByte(1, UNIV_IO.OUT1_8, 0x69);
        }
	}
}
