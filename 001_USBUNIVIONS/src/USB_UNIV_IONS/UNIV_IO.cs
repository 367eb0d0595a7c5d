/*
 * Drives an I/O board over a WinUSB bulk pipe using short ASCII commands, each sent with a
 * trailing carriage return, and keeps every reply in the shared gRcv string. The device handle
 * lives in static fields guarded by OpenFlag, so USB_Open must succeed first; while closed,
 * UsbSndGetRep returns -1 and USB_Write sends nothing. The point, byte, word and double-word
 * routines turn the bits in the shared nBuffer array into hex digits for output, and turn reply
 * hex digits back into nBuffer for input. UsbSndGetRep retries a failed exchange once after
 * reopening the device, and a second timeout shows a message and calls Application.Exit.
 */
using System;
using System.Text;
using System.Windows.Forms;
using WinUsbDriver;

namespace USB_UNIV_IONS
{
	internal class UNIV_IO
	{
		[System.Runtime.InteropServices.DllImport("kernel32.dll")]
		public static extern int GetLastError();

		[System.Runtime.InteropServices.DllImport("winmm.dll")]
		public static extern int timeGetTime();

		[System.Runtime.InteropServices.DllImport("kernel32.dll")]
		static extern int GetTickCount();

		[System.Runtime.InteropServices.DllImport("winmm.dll", EntryPoint = "sndPlaySoundA")]
		static extern int sndPlaySound(string lpszSoundName, int uFlags);

		[System.Runtime.InteropServices.DllImport("user32.dll")]
		static extern int ExitWindowsEx(int uFlags, int dwReserved);

		[System.Runtime.InteropServices.DllImport("kernel32.dll")]
		static extern void Sleep(int dwMilliseconds);

		const string WINUSB_DEMO_GUID_STRING = "{955618AC-859E-4F91-9FB1-87D8498C6907}";
		const short INVALID_HANDLE_VALUE = -1;
		const short ERROR_INVALID_HANDLE = 6;

		static DeviceManagement myDeviceManagement = new DeviceManagement();
		static WinUsbDevice myWinUsbDevice = new WinUsbDevice();

		/// <summary>
		/// Shared 64-byte receive area, reused by every read; only the reported length minus one is
		/// kept as text.
		/// </summary>
		static byte[] rcvbuffer = new byte[64];
		/// <summary>
		/// Counts the retries made in UsbSndGetRep; it is only ever incremented.
		/// </summary>
		static int UerrR = 0;

		public static string VerStr = "";

		/// <summary>
		/// Bank indices; the wider groups reuse the index of their first 8-point bank, so IN1_16,
		/// IN1_32 and IN1_8 are all 0.
		/// </summary>
		public const int IN1_8 = 0;
		public const int IN9_16 = 1;
		public const int IN17_24 = 2;
		public const int IN25_32 = 3;
		public const int IN33_40 = 4;
		public const int IN41_48 = 5;
		public const int IN49_56 = 6;
		public const int IN57_64 = 7;
		public const int IN1_16 = 0;
		public const int IN17_32 = 2;
		public const int IN33_48 = 4;
		public const int IN49_64 = 6;
		public const int IN1_32 = 0;
		public const int IN33_64 = 4;
		public const int OUT1_8 = 0;
		public const int OUT9_16 = 1;
		public const int OUT17_24 = 2;
		public const int OUT25_32 = 3;
		public const int OUT33_40 = 4;
		public const int OUT41_48 = 5;
		public const int OUT49_56 = 6;
		public const int OUT57_64 = 7;
		public const int OUT1_16 = 0;
		public const int OUT17_32 = 2;
		public const int OUT33_48 = 4;
		public const int OUT49_64 = 6;
		public const int OUT1_32 = 0;
		public const int OUT33_64 = 4;

		/// <summary>
		/// Only element 0 is touched here, reset to 0 by AllInit and AllOutClear.
		/// </summary>
		public static int[] OutTbl = new int[32];
		public static int[] BlkInTbl = new int[8];
		/// <summary>
		/// One entry per point (1 on, 0 off), up to 64. The Output routines fill it before
		/// OutputPoint reads it, and XstrToBuf overwrites it from input replies.
		/// </summary>
		public static int[] nBuffer = new int[64];

		static string myDevicePathName;

		/// <summary>
		/// Set by GetStatus from reply characters 3 and 4, read as hex.
		/// </summary>
		public static int ExtIoF;
		/// <summary>
		/// Last reply without its final byte; it is empty after a failed read.
		/// </summary>
		public static string gRcv;
		public static int flg = -1;
		/// <summary>
		/// 0 after a successful open or receive, 1 after a failure, set by USB_Open and UsbGetRep.
		/// </summary>
		public static int erf = -1;
		public static bool OpenFlag = false;
		/// <summary>
		/// Cleared while a command exchange or pulse wait is in progress and set again afterwards.
		/// </summary>
		public static bool IomFlg = false;

		/// <summary>
		/// Returns true at once while already open, so no second search is made. Otherwise it finds
		/// the path by the interface GUID, takes the handles, and runs InitializeDevice only if a
		/// handle was obtained; on failure it shows "Device not found." and returns false.
		/// </summary>
		public static bool FindMyDevice() // USB参ニの検索
		{
			string strPath = "";

			try
			{
				if (!OpenFlag)
				{
					System.Guid myGuid = new System.Guid(WINUSB_DEMO_GUID_STRING);
					bool result = myDeviceManagement.FindDeviceFromGuid(myGuid, ref strPath); // USBデバイスからパラメータを参照
					if (result)
					{
						bool resultDH = myWinUsbDevice.GetDeviceHandle(strPath); // デバイスから送受信ハンドルを取得
						if (resultDH)
						{
							OpenFlag = true;
							myDevicePathName = strPath;
						}
						else
							OpenFlag = false;
					}

					if (OpenFlag)
					{
						myWinUsbDevice.InitializeDevice(); // WINUSBデバイスにおける各オブジェクトの設定
					}
					else
						System.Windows.Forms.MessageBox.Show("Device not found.");
				}
				return OpenFlag;
			}
			catch (Exception)  // 上記以外の関数エラー
			{
				throw;
			}
		}

		/// <summary>
		/// For example, "ET" becomes the three bytes 'E', 'T', 0x0D and a length of 3.
		/// ASCIIEncoding turns any non-ASCII character into '?'.
		/// </summary>
		public static bool SendDataViaTransfer(string sndStr)
		{ // パイプへ送信
			bool rc = false;
			uint dataLength;
			string dt = "";
			byte[] UBuffer;

			ASCIIEncoding myEncoding = new ASCIIEncoding();

			dt = sndStr + "\r";
			UBuffer = myEncoding.GetBytes(dt);
			dataLength = Convert.ToUInt32(UBuffer.Length);

			rc = myWinUsbDevice.SendViaBulkTransfer(ref UBuffer, dataLength);

			return rc;

		}


		/// <summary>
		/// Returns the read's success flag and leaves the text in gRcv. Any exception shows a
		/// message, asks the application to exit and is rethrown to the caller.
		/// </summary>
		public static bool ReadDataViaBulkTransfer()
		{
			uint dataLengthR = 0;
			uint totalLengthR;
			bool rc = false;
			int dataLength;
			ASCIIEncoding myEncoding = new ASCIIEncoding();
			string str = "";

			try
			{
				totalLengthR = Convert.ToUInt32(rcvbuffer.Length);

				myWinUsbDevice.ReadViaBulkTransfer(Convert.ToByte(myWinUsbDevice.myDevInfo.bulkInPipe),
					totalLengthR, ref rcvbuffer, ref dataLengthR, ref rc);

				if (rc)
				{
					str = myEncoding.GetString(rcvbuffer);
					// Drops the last received byte, the terminator, so a 6-byte reply yields 5
					// characters.
					dataLength = (int)dataLengthR - 1;
					str = str.Substring(0, dataLength);
					gRcv = str;
				}
				else
				{
					gRcv = "";
				}
			}
			catch (Exception)
			{
				MessageBox.Show("異常が発生しました(ReadData)\r\nStop to RUN !");
				Application.Exit();
				throw;
			}
			return rc;
		}

		public static bool SendAndReceiveViaBulkTransfers(string sndStr)  // 送信プロセス : Open->Send->Receive->Close
		{
			bool rc = false;
			uint dataLength;
			string dt = "";

			try
			{

				dt = sndStr + "\r";
				byte[] UBuffer;
				ASCIIEncoding myEncoding = new ASCIIEncoding();

				UBuffer = myEncoding.GetBytes(dt);
				dataLength = Convert.ToUInt32(UBuffer.Length);

				if (OpenFlag)
				{
					rc = myWinUsbDevice.SendViaBulkTransfer(ref UBuffer, dataLength); // データパケット送信

					// The bool &= operator does not short-circuit, so the read still runs after a
					// failed send, but the result is then false.
					rc &= ReadDataViaBulkTransfer(); // 受信データを返答メッセージに格納
				}

			}
			catch (Exception)  // 上記以外の関数エラー
			{
				throw;
			}
			return rc;
		}

		#region 上位プログラム用 通信繰り返

		/// <summary>
		/// On success it sets erf to 0 and enables IomFlg; on failure it sets erf to 1.
		/// </summary>
		public static bool USB_Open()
		{
			OpenFlag = FindMyDevice();

			if (OpenFlag)
			{
				erf = 0;
				IomFlg = true;
			}
			else
				erf = 1;

			return OpenFlag;
		}

		public static void USB_Close()
		{

			// The handle is closed only when open, but IomFlg is cleared in every case.
			if (OpenFlag)
			{
				myWinUsbDevice.CloseDeviceHandle();
				OpenFlag = false;
			}

			IomFlg = false;
		}

		public static void USB_Write(string WrtMes)
		{
			bool r;

			// Nothing is sent while closed. A failed send clears OpenFlag, shows a message and
			// asks the application to exit, and control still returns to the caller.
			if (OpenFlag)
			{
				r = SendDataViaTransfer(WrtMes);
				if (!r)
				{
					OpenFlag = false;
					MessageBox.Show("異常が発生しました(USB_Write)\r\nStop to RUN !");
					Application.Exit();
				}
			}
		}

		public static string USB_Read()
		{
			// The success flag is ignored; the caller gets an empty string when the read failed.
			ReadDataViaBulkTransfer();
			return gRcv;
		}

		#endregion

		#region #### ＩＯシミュレータ最初に登録している主要な関数(_DR24_8ND) ####
		//IO初期化
		public static void AllInit()
		{
			flg = UsbSndGetRep("ET", 0);
			if (flg != 0)
				TimeOutMessage();
			OutTbl[0] = 0;
		}

		//出力全クリア
		public static void AllOutClear()
		{
			flg = UsbSndGetRep("EC", 0);
			if (flg != 0)
				TimeOutMessage();
			OutTbl[0] = 0;
		}

		//安全回路ポイント出力
		//Input
		//BD ; ID番号
		//stpin ; 開始ポイント
		//num ; 出力点数
		//Output
		//outstr ; 出力データ
		public static string OutputPoint(int BD, int stpin, int num)
		{
			// Builds "EO" + board id hex + start point in two hex digits + count in two hex digits
			// + data digits. For BD=1, stpin=9, num=8 with nBuffer 1,0,0,0,0,0,0,1, the data is
			// "18", the command is "EO1090818" and "81" is returned.
			string outstr = XbufToStr(stpin, num);
			flg = UsbSndGetRep("EO" + BD.ToString("X") + RightStr("0" + stpin.ToString("X"), 2) + RightStr("0" + num.ToString("X"), 2) + outstr, 0);
			if (flg != 0)
				TimeOutMessage();

			return StrReverse(outstr);
		}

		//安全回路バイト出力
		//Input
		// BD; ID番号
		//nNo; バイト番号(0-7)
		//Dat; 出力データ(0-&HFF or 0-255)
		//Output
		//outstr ; 出力データ
		public static string OutputByte(int BD, int nNo, int Dat)
		{
			if (nNo > 7 || BD > 8)
				return "";
			// Bit i of the value goes to nBuffer[i], so 0x81 sets nBuffer[0] and nBuffer[7]. The
			// start point is nNo*8+1, so nNo=3 starts at point 25.
			int dat = Dat & 0xFF;
			int ptNum = nNo * 8 + 1;
			for (int i = 0; i < 8; i++)
			{
				if ((dat & (1 << i)) != 0)
					nBuffer[i] = 1;
				else
					nBuffer[i] = 0;
			}
			return OutputPoint(BD, ptNum, 8);
		}

		//安全回路ワード出力
		//Input
		// BD; ID番号
		//nNo; ワード番号(0-6)
		//wDat; 出力データ(0-&HFFFF or 0-65535)
		//Output
		//outstr ; 出力データ
		public static string OutputWord(int BD, int nNo, int wDat)
		{
			if (nNo > 6 || BD > 8)
				return "";
			// The start point also steps by 8 per nNo, so nNo=2 covers points 17 to 32.
			int Dat = wDat & 0xFFFF;
			int ptNum = nNo * 8 + 1;
			for (int i = 0; i < 16; i++)
			{
				if ((Dat & (1 << i)) != 0)
					nBuffer[i] = 1;
				else
					nBuffer[i] = 0;
			}
			return OutputPoint(BD, ptNum, 16);
		}

		//安全回路ダブルワード出力
		//Input
		// BD; ID番号
		//nNo; ワード番号(0-4)
		//dwDat; 出力データ(0-&HFFFFFFFF or 0-4294967295)
		//Output
		//outstr ; 出力データ
		public static string OutputDWord(int BD, int nNo, long dwDat)
		{
			if (nNo > 4 || BD > 8)
				return "";
			long Dat = dwDat & 4294967295L;
			int ptNum = nNo * 8 + 1;
			for (int i = 0; i < 32; i++)
			{
				if ((Dat & (1 << i)) != 0)
					nBuffer[i] = 1;
				else
					nBuffer[i] = 0;
			}
			return OutputPoint(BD, ptNum, 32);
		}

		//ビットON
		//BD ; ID番号
		//pin ; ビット番号
		public static void BitOn(int BD, int pin)
		{
			if (pin > 64 || BD > 8)
				return;
			// Only nBuffer[0] is used for a single point; the returned string is not used.
			nBuffer[0] = 1;
			string outstr = OutputPoint(BD, pin, 1);
		}
		//ビットOFF
		//BD ; ID番号
		//pin ; ビット番号
		public static void BitOff(int BD, int pin)
		{
			if (pin > 64 || BD > 8)
				return;
			nBuffer[0] = 0;
			string outstr = OutputPoint(BD, pin, 1);
		}

		//安全回路ポイント入力
		//Input
		//BD ; ID番号
		//stpin ; 開始ポイント
		//num ; 出力点数
		//Output
		//inpStr ; データ
		public static string InputPoint(int BD, int stpin, int num)
		{
			// Sends "EI" with the address and no data digits. XstrToBuf then fills nBuffer from
			// the reply and returns the reply's digits reversed.
			flg = UsbSndGetRep("EI" + BD.ToString("X") + RightStr("0" + stpin.ToString("X"), 2) + RightStr("0" + num.ToString("X"), 2), 0);
			if (flg != 0)
				TimeOutMessage();
			string inpStr = XstrToBuf(stpin, num);
			return inpStr;
		}

		//安全回路バイト入力
		//Input
		//BD ; ID番号
		//nNo ; ワード番号(0-8)
		//Output
		//InpData ; 入力データ
		public static int InputByte(int BD, int nNo)
		{
			if (nNo > 7 || BD > 8)
				return 0;
			int ptNum = nNo * 8 + 1;
			string InpStr = InputPoint(BD, ptNum, 8);
			// The reversed digits put the first reply digit in the low nibble: reply digits "18"
			// become "81", which is 0x81. XstrToBuf returns the whole reply remainder, so the mask
			// keeps only the first two reply digits.
			int InpData = HexToInt(InpStr) & 0xFF;

			return InpData;
		}

		//安全回路ワード入力
		//Input
		//BD ; ID番号
		//nNo ; ワード番号(0-6)
		//Output
		//InpData ; 入力データ
		public static int InputWord(int BD, int nNo)
		{
			if (nNo > 6 || BD > 8)
				return 0;
			int ptNum = nNo * 8 + 1;
			string InpStr = InputPoint(BD, ptNum, 16);
			int InpData = HexToInt(InpStr) & 0xFFFF;

			return InpData;
		}

		//安全回路ダブルワード入力
		//Input
		//BD ; ID番号
		//nNo ; ワード番号(0-4)
		//Output
		//InpData ; 入力データ
		public static long InputDword(int BD, int nNo)
		{
			if (nNo > 4 || BD > 8)
				return 0;
			int ptNum = nNo * 8 + 1;
			string InpStr = InputPoint(BD, ptNum, 32);
			long InpData = HexToInt(InpStr) & 4294967295L;

			return InpData;
		}

		//安全回路ビット入力
		//Input
		//BD ; ID番号
		//pin ; ビット番号
		//Output
		//InpData ; 入力データ
		public static int BitIinp(int BD, int pin)
		{
			if (pin > 64 || BD > 8)
				return 0;
			string InpStr = InputPoint(BD, pin, 1);
			// HexToInt converts every digit of the reversed remainder without the mask the byte
			// and word reads apply.
			int InpData = HexToInt(InpStr);

			return InpData;
		}

		//リモートモードポイント入力
		//Input
		//BD ; ID番号
		//stpin ; 開始ポイント
		//num ; 入力点数
		//Output
		//qinpStr ; データ
		public static string QinputPoint(int BD, int stpin, int num)
		{
			// Sends "EO" with the address but no data digits, then parses the reply exactly like
			// InputPoint.
			flg = UsbSndGetRep("EO" + BD.ToString("X") + RightStr("0" + stpin.ToString("X"), 2) + RightStr("0" + num.ToString("X"), 2), 0);
			if (flg != 0)
				TimeOutMessage();

			string qinpStr = XstrToBuf(stpin, num);
			return qinpStr;
		}

		//リモートモードバイト入力
		//Input
		//BD ; ID番号
		//nNo ; ワード番号(0-8)
		//Output
		//InpData ; 入力データ
		public static int QinputByte(int BD, int nNo)
		{
			if (nNo > 7 || BD > 8)
				return 0;
			int ptNum = nNo * 8 + 1;
			string InpStr = QinputPoint(BD, ptNum, 8);
			int InpData = HexToInt(InpStr) & 0xFF;

			return InpData;
		}

		//リモートモードワード入力
		//Input
		//BD ; ID番号
		//nNo ; ワード番号(0-6)
		//Output
		//InpData ; 入力データ
		public static int QinputWord(int BD, int nNo)
		{
			if (nNo > 6 || BD > 8)
				return 0;
			int ptNum = nNo * 8 + 1;
			string InpStr = QinputPoint(BD, ptNum, 16);
			int InpData = HexToInt(InpStr) & 0xFFFF;

			return InpData;
		}
		//リモートモードダブルワード
		//Input
		//BD ; ID番号
		//nNo ; ワード番号(0-4)
		//Output
		//InpData ; 入力データ
		public static int QinputDword(int BD, int nNo)
		{
			if (nNo > 4 || BD > 8)
				return 0;
			int ptNum = nNo * 8 + 1;
			string InpStr = QinputPoint(BD, ptNum, 32);
			// Unlike the byte and word variants, the value is returned unmasked as an int.
			int InpData = HexToInt(InpStr);

			return InpData;
		}
		//リモートモードビット入力
		//Input
		//BD ; ID番号
		//pin ; ビット番号
		//Output
		//InpData ; 入力データ
		public static int BitQinp(int BD, int pin)
		{
			if (pin > 64 || BD > 8)
				return 0;
			string InpStr = QinputPoint(BD, pin, 1);
			int InpData = HexToInt(InpStr);

			return InpData;
		}

		/// <summary>
		/// Sends nothing and only waits for a reply, for tout*10+100 ms, so tout 50 waits 600 ms.
		/// The status is the single hex digit at reply position 3 and the width is six hex digits
		/// at positions 4 to 9. On timeout it returns 9 and a width of 0.
		/// </summary>
		public static int GetPulseWidth(ref double pulwid, int tout)
		{
			int result;

			IomFlg = false;
			tout = tout * 10 + 100;

			int r = UsbGetRep(tout);
			if (r == 0)
			{
				result = HexToIntOne(gRcv.Substring(3, 1));
				pulwid = HexToInt(gRcv.Substring(4, 6));
			}
			else
			{
				result = 9;
				pulwid = 0.0;
				TimeOutMessage();
			}

			IomFlg = true;

			return result;
		}

		/// <summary>
		/// Same reply layout, timeout formula and failure values as GetPulseWidth.
		/// </summary>
		public static int GetIntervalPulse(ref double intpul, int tout)
		{
			int result;

			IomFlg = false;
			tout = tout * 10 + 100;

			int r = UsbGetRep(tout);
			if (r == 0)
			{
				result = HexToIntOne(gRcv.Substring(3, 1));
				intpul = HexToInt(gRcv.Substring(4, 6));
			}
			else
			{
				result = 9;
				intpul = 0.0;
				TimeOutMessage();
			}

			IomFlg = true;

			return result;
		}

		//USB再起動
		public static void USB_Close_ReOpen()
		{
			// Closes the handle whether or not it was open and waits one second while pumping
			// messages. FindMyDevice then searches again, because OpenFlag was cleared first.
			OpenFlag = false;
			myWinUsbDevice.CloseDeviceHandle();
			WaitH(1000);

			OpenFlag = FindMyDevice();
			WaitH(10);
		}
		// 外部I/O信号取得
		public static void GetStatus()
		{
			flg = UsbSndGetRep("FC", 0);
			// Status is read from reply characters 3..4 only after the FC reply came back.
			if (flg != 0)
			{
				TimeOutMessage();
				return;
			}
			ExtIoF = HexToInt(gRcv.Substring(3, 2));
			WaitH(10);

			flg = UsbSndGetRep("V", 0);
			if (flg != 0)
				TimeOutMessage();
			// After a timeout the last failed read has left gRcv empty, so VerStr becomes empty.
			VerStr = gRcv;
		}

		//モニター&ダウン用---------------------------------------------------
		public static string GetIOblockData(int pn)
		{
			// Keeps only bits 4 and 5, so pn becomes 0x00, 0x10, 0x20 or 0x30; for example 0x35
			// sends "FB30". The block data is the reply from character 5 onward.
			pn &= 0x30;
			int rc = UsbSndGetRep("FB" + RightStr("0" + pn.ToString("X"), 2), 0);
			if (rc != 0)
				TimeOutMessage();

			return gRcv.Substring(5);

		}

		/// <summary>
		/// Packs nBuffer from index 0, whatever stpin is, into one hex digit per four points with
		/// the lowest point in bit 0. For num=6 and nBuffer 1,1,0,0,0,1 the result is "32". A start
		/// below 1 or a range past point 64 yields "".
		/// </summary>
		private static string XbufToStr(int stpin, int num)
		{
			//														出力メモリデータを文字データに変換

			int pt = 0;
			string strCn = "";
			int n;
			int ptnm = 0;

			int int0 = stpin - 1;
			if (int0 < 0 || int0 + num > 64)
				return "";
			int lencn = num / 4;
			if (num % 4 != 0)
				lencn++;
			strCn = "";
			ptnm = 0;
			for (int Cnt = 0; Cnt < lencn; Cnt++)
			{
				for (n = 0; n < 4; n++)
				{
					// The weight (Cnt*4+n)%4 equals n, giving 1, 2, 4 and 8 within each digit.
					// Breaking at num leaves the unused bits of the last digit at zero.
					pt += nBuffer[Cnt * 4 + n] * (1 << (Cnt * 4 + n) % 4);
					ptnm++;
					if (ptnm == num)
						break;
				}
				strCn += IntToHexOne(pt);
				pt = 0;
			}

			return strCn;

		}

		/// <summary>
		/// Reads one hex digit per four points from reply character 3, with bit 0 going to the
		/// lowest point. It stops after num points, so later nBuffer entries keep their earlier
		/// values. It returns the whole remainder reversed, not just lencn digits.
		/// </summary>
		private static string XstrToBuf(int stpin, int num)
		{
			//														入力データ を出力メモリデータに変換
			int[] dt = { 0, 0, 0, 0 };
			string strCn = "";
			int n;
			int ptnm = 0;
			int int0 = stpin - 1;
			if (int0 < 0 || int0 + num > 64)
				return "";

			int lencn = num / 4;
			if (num % 4 != 0)
				lencn++;
			strCn = gRcv.Substring(3);
			ptnm = 0;

			for (int Cnt = 0; Cnt < lencn; Cnt++)
			{
				dt[0] = HexToIntOne(strCn.Substring(Cnt, 1));
				for (n = 0; n < 4; n++)
				{
					if ((dt[0] & (0x1 << n)) != 0)
						nBuffer[Cnt * 4 + n] = 1;
					else
						nBuffer[Cnt * 4 + n] = 0;
					ptnm++;
					if (ptnm == num)
						break;
				}
			}

			return StrReverse(strCn);
		}

		private static void TimeOutMessage()
		{
			DspErrMs("Time Out! Review TimeOut value and Rerun.");
			Application.Exit();
		}

		/// <summary>
		/// CPUコマンド送信 返答待ち(送信END Byte込みデータ)
		/// </summary>
		/// <param name="Cm">送信コマンド</param>
		/// <param name="tout">タイムアウト時間指定(0-255)定数/ms</param>
		/// <returns>受信データ終末から取りだした処理結果状態</returns>

		public static int UsbSndGetRep(string Cm, int tout)
		{
			int result;
			int cnt = 0;
			string s;

			if (!OpenFlag)
				return -1;

			IomFlg = false;

			// A nonzero tout adds two hex digits to the command, so 20 appends "14" and the wait
			// becomes 20*10+1200 = 1400 ms.
			if (tout != 0)
				Cm += RightStr("0" + tout.ToString("X"), 2);
			tout = tout * 10 + 1200; // 1.2秒 + tout[x10m/s]
			// The first failure counts a retry, reopens the device and reads once to collect any
			// pending reply before resending. The second failure leaves the loop, reports the
			// timeout and returns the nonzero result.
			while (true)
			{
				USB_Write(Cm);
				result = UsbGetRep(tout);
				IomFlg = true;
				if (result == 0)
					return result;
				if (cnt >= 1)
					break;
				cnt++;
				UerrR++;
				USB_Close_ReOpen();
				ReadDataViaBulkTransfer();
				s = gRcv;
			}
			TimeOutMessage();
			return result;
		}

		/// <summary>
		/// CPU返答待ち(送信END Byte込みデータ)
		/// </summary>
		/// <param name="wt_tim">待ち時間指定(1-25500)定数/ms</param>
		/// <returns>受信結果(0:受信あり 1:タイムアウト)</returns>

		public static int UsbGetRep(int wt_tim) // 指定時間内の受信処理
		{
			int dt;
			// The deadline is a tick count in ms. The loop compares the difference, which stays
			// correct when the sum wraps past int.MaxValue.
			dt = GetTickCount() + wt_tim;

			do
			{
				// A successful read is the reply and returns 0; a failed read keeps polling every
				// 10 ms until the deadline, then returns 1.
				if (ReadDataViaBulkTransfer()) // 1回目受信確認
				{
					erf = 0;
					break;
				}
				WaitH(10); // CPU休止 10ms
				erf = 1;
			} while (GetTickCount() - dt < 0);

			return erf;
		}

		/// <summary>
		/// Pumps pending window messages, sends "ET" and waits up to one second; the receive result
		/// is not used.
		/// </summary>
		private static void MyConCommInit() // CPU初期化
		{
			Application.DoEvents();
			USB_Write("ET");
			int rc = UsbGetRep(1000);
		}

		/// <summary>
		/// Busy-waits while pumping window messages so the UI keeps responding. It measures elapsed
		/// time as a tick difference, which stays correct when the tick count wraps.
		/// </summary>
		private static void WaitH(int tw) // CPU休止
		{
			int Ct0, Ct2;

			Ct0 = GetTickCount();
			while (true)
			{
				Ct2 = GetTickCount() - Ct0;
				if (Ct2 >= tw) break;
				Application.DoEvents();
			}
		}

		/// <summary>
		/// A point whose low nibble is 8 or more, or a point of 56 or more, maps to 0. For example,
		/// 35 (0x23) maps to (35/16)*8+3 = 19.
		/// </summary>
		private static int GetOutTblNo(int pt) // 出力配列番号取得
		{
			int GetOutTblNo = 0;
			if ((pt & 0xF) < 8)
			{
				if (pt < 56)
					GetOutTblNo = (pt / 16) * 8 + (pt & 0xF);
			}
			return GetOutTblNo;
		}

		private static void DspErrMs(string mess) // メッセージ表示
		{
			MessageBox.Show(mess + "\r\nStop to RUN !");
			Application.Exit();
		}

		// 右からn文字取得
		private static string RightStr(string str, int n)
		{
			// Callers pass "0" plus a hex string, so "0" + "A" gives "0A" and "0" + "1F" gives
			// "1F".
			int len = str.Length;
			if (len >= 0)
				str = str.Substring(len - n, n);
			else
				str = "";

			return str;
		}

		private static string IntToHexOne(int v)
		{
			return v.ToString("X"); // HEx化
		}

		/// <summary>
		/// Reads only the first character: anything above '@' has 0x37 subtracted, so 'A' becomes
		/// 10, and anything else has 0x30 subtracted, so '7' becomes 7.
		/// </summary>
		private static int HexToIntOne(string h)
		{
			h = h.ToUpper();
			int result;
			if (h[0] > 0x40)
				result = h[0] - 0x37;
			else
				result = h[0] - 0x30;
			return result;
		}

		/// <summary>
		/// Two digits, high digit first: "3F" gives (3 &lt;&lt; 4) | 15 = 63.
		/// </summary>
		private static int HexToIntTow(string h)
		{
			h = h.ToUpper();
			int result;
			if (h[0] > 0x40)
				result = h[0] - 0x37;
			else
				result = h[0] - 0x30;
			result = result << 4;
			if (h[1] > 0x40)
				result |= h[1] - 0x37;
			else
				result |= h[1] - 0x30;

			return result;
		}

		/// <summary>
		/// Shifts left by four after every digit except the last, so "81" gives (8 &lt;&lt; 4) | 1
		/// = 129; an empty string gives 0.
		/// </summary>
		private static int HexToInt(string h)
		{
			int result = 0;

			h = h.ToUpper();
			for (int n = 0; n < h.Length; n++)
			{
				if (h[n] > 0x40)
					result |= h[n] - 0x37;
				else
					result |= h[n] - 0x30;
				if (n < h.Length - 1)
					result = result << 4;
			}

			return result;
		}

		//******************************　１６進数演算
		/// <summary>
		/// 文字列の置き換え　 デバッグ用
		/// </summary>
		/// <param name="dstr">置き換え先文字列</param>
		/// <param name="pos">開始位置</param>
		/// <param name="sstr">置き換え文字列</param>
		/// <returns>置き換え後文字列</returns>
		public static string PutMidString(string dstr, int pos, string sstr)
		{
			// Overwrites dstr from pos with sstr and keeps the length of dstr, dropping any part
			// of sstr past the end: "ABCDEF", 2, "xy" gives "ABxyEF".
			string result = "";

			for (int n = 0; n < dstr.Length; n++)
			{
				if (n < pos || n > pos + sstr.Length - 1)
					result += dstr[n];
				else
					result += sstr[n - pos];
			}

			return result;
		}

		/// <summary>
		/// "18" becomes "81", and an empty string stays empty.
		/// </summary>
		public static string StrReverse(string str)
		{
			string strPt = "";
			int len = str.Length - 1;

			for (int Cnt = 0; Cnt <= len; Cnt++)
			{
				strPt += str[len - Cnt];
			}

			return strPt;
		}
		#endregion
	}
}
