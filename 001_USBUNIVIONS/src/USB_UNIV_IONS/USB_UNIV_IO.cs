/*
 * Drives a USB universal IO board through a WinUSB device using static calls that send short ASCII
 * command strings and parse the ASCII replies. FindMyDevice or USB_Open must succeed first and set
 * OpenFlag. Each command then goes through UsbSndGetRep, which writes the text with a trailing
 * carriage return and polls ReadDataViaBulkTransfer until a reply lands in gRcv or a tick deadline
 * passes; on failure it reconnects and resends once. The point, byte, word and double-word helpers
 * turn bits in the shared nBuffer into hex characters, and turn the hex digits after offset 3 of a
 * reply back into nBuffer and integers. All state is static and shared, so each call overwrites
 * what the previous one left in gRcv, nBuffer, flg and erf. Timeouts and transfer failures show a
 * message box and call Application.Exit.
 */
using System;
using System.Text;
using System.Windows.Forms;
using WinUsbDriver;
using System.Runtime.InteropServices;

namespace USB_UNIV_IONS
{
    /// <summary>
    /// USBユニバーサルIOボード制御モジュール
    /// </summary>
    class USB_UNIV_IO
    {
     
        // 定義--
        private static WinUsbDriver.DeviceManagement myDeviceManagement = new DeviceManagement();
        /// <summary>
        /// Holds the device handle that every send and read uses. GetDeviceHandle opens it and
        /// CloseDeviceHandle releases it.
        /// </summary>
        private static WinUsbDriver.WinUsbDevice myWinUsbDevice = new WinUsbDevice();
        /// <summary>
        /// Path of the device whose handle FindMyDevice last opened.
        /// </summary>
        private static string myDevicePathName;

        /// <summary>
        /// Interface GUID that FindMyDevice passes to FindDeviceFromGuid to locate the board's
        /// device path.
        /// </summary>
        private const string WINUSB_DEMO_GUID_STRING = "{955618AC-859E-4F91-9FB1-87D8498C6907}";
        private const Int16 INVALID_HANDLE_VALUE = -1;
        private const Int16 ERROR_INVALID_HANDLE = 6;

        /// <summary>
        /// Raw reply text to the "V" command, filled in by GetStatus.
        /// </summary>
        static public string VerStr = "";
        [DllImport("kernel32.dll", SetLastError = true)]
        public static extern int GetLastError();

        /// <summary>
        /// 入力点ブロック指定値です
        /// </summary>
        public const int IN1_8 = 0;    // 入力点  1- 8
        public const int IN9_16 = 1;    // 入力点  9-16
        public const int IN17_24 = 2;    // 入力点 17-24
        public const int IN25_32 = 3;    // 入力点 25-32
        public const int IN33_40 = 4;    // 入力点 33-40
        public const int IN41_48 = 5;    // 入力点 41-48
        public const int IN49_56 = 6;    // 入力点 49-56
        public const int IN57_64 = 7;    // 入力点 57-64
        /// <summary>
        /// Wider ranges reuse the index of their first 8-point block, so IN17_32 equals IN17_24 (2)
        /// and IN33_64 equals IN33_40 (4).
        /// </summary>
        public const int IN1_16 = 0;    // 入力点  1-16
        public const int IN17_32 = 2;    // 入力点 17-32
        public const int IN33_48 = 4;    // 入力点 33-48
        public const int IN49_64 = 6;    // 入力点 49-64
        public const int IN1_32 = 0;    // 入力点  1-32
        public const int IN33_64 = 4;    // 入力点 33-64

        /// <summary>
        /// 出力点ブロック指定値です
        /// </summary>
        public const int OUT1_8 = 0;    // 出力点 1- 8
        public const int OUT9_16 = 1;    // 出力点 9-16
        public const int OUT17_24 = 2;    // 出力点17-24
        public const int OUT25_32 = 3;    // 出力点25-32
        public const int OUT33_40 = 4;    // 出力点33-40
        public const int OUT41_48 = 5;    // 出力点41-48
        public const int OUT49_56 = 6;    // 出力点49-56
        public const int OUT57_64 = 7;    // 出力点57-64
        /// <summary>
        /// The same block-index scheme as the inputs: OUT17_32 is 2 and OUT33_64 is 4, the indexes
        /// of their first 8-point blocks.
        /// </summary>
        public const int OUT1_16 = 0;    // 出力点 1-16
        public const int OUT17_32 = 2;    // 出力点17-32
        public const int OUT33_48 = 4;    // 出力点33-48
        public const int OUT49_64 = 6;    // 出力点49-64
        public const int OUT1_32 = 0;    // 出力点 1-32
        public const int OUT33_64 = 4;    // 出力点33-64

        /// <summary>
        /// Only element 0 is written in this class; AllInit and AllOutClear reset it to 0.
        /// </summary>
        static public int[] OutTbl = new int[32];    // 出力バッファ
        static public int[] BlkInTbl = new int[8];    // ブロック入力バッファ
        /// <summary>
        /// One int per bit, each 0 or 1. Index 0 is the first pin of the current request, not
        /// absolute pin 1. Output helpers fill it before OutputPoint encodes it, and XstrToBuf
        /// refills it from each input reply.
        /// </summary>
        static public int[] nBuffer = new int[64];    // ビットデータのバッファとして共用

        /// <summary>
        /// Receives the result of UsbSndGetRep: 0 when a reply arrived, -1 when the device is not
        /// open, otherwise the erf value from UsbGetRep.
        /// </summary>
        public static int flg = -1;           // DLLFunc
        /// <summary>
        /// Set to 0 when USB_Open succeeds or UsbGetRep gets a reply, and to 1 otherwise.
        /// </summary>
        public static int erf = -1;           // USBリーダライタ関連のリターンコード評価変数
        /// <summary>
        /// Set by GetStatus from the two hex digits of the FC reply.
        /// </summary>
        public static int ExtIoF = 0;         // 上の出力  0-7、下の出力  8-14、入力 15-18
        /// <summary>
        /// True only while FindMyDevice holds an open handle. USB_Write and UsbSndGetRep do nothing
        /// or return -1 when it is false.
        /// </summary>
        public static bool OpenFlag = false;
        /// <summary>
        /// Cleared while UsbSndGetRep or the pulse functions wait for a reply, and set back to true
        /// afterwards. USB_Close also clears it.
        /// </summary>
        public static bool IomFlg = false;    // 外部プログラムか本ボードプログラムかの表示用(送受信時のタイムアウト発生時のチェックに使用)

        /// <summary>
        /// Passed by ref to every bulk read. Bytes past the current reply still hold earlier data,
        /// which is why the decoded text is cut to the received length.
        /// </summary>
        static private byte[] rcvbuffer = new byte[64];
        /// <summary>
        /// Counts the resends that UsbSndGetRep has performed since start.
        /// </summary>
        static private int UerrR = 0;


        /// <summary>
        ///   USB受信文字列
        /// </summary>
        public static string gRcv;



        //=========================================================================
        // TickCount取得
        [DllImport("kernel32.dll")]
        private static extern Int32 GetTickCount();
        //=========================================================================
        // ウェイト制御
        [DllImport("kernel32")]
        private static extern void Sleep(Int32 dwMilliseconds);
        [DllImport("winmm.dll", EntryPoint = "sndPlaySoundA")]
        private static extern int sndPlaySound(string lpszSoundName, int uFlags);
        [DllImport("user32.dll")]
        private static extern int ExitWindowsEx(int uFlags, int dwReserved);
        //=========================================================================

        /// <summary>
        /// 1ms単位で経過時刻を返す
        /// </summary>
        /// <returns>経過時刻(ms)</returns>
        [DllImport("winmm.dll")]
        public static extern int timeGetTime();

        /// <summary>
        /// USBリーダライタのIDを探す
        /// </summary>
        /// <returns>whether found or not</returns>
        static public bool FindMyDevice()
        {
            bool success;
            string devicePathName = "";

            System.Guid winUsbTestGuid = new Guid(WINUSB_DEMO_GUID_STRING);
            // When a handle is already open, the lookup is skipped and the current OpenFlag (true)
            // is returned.
            if (!OpenFlag)
            {
                // FindDeviceFromGuid fills devicePathName by ref. OpenFlag is changed below only
                // if it succeeds.
                success = myDeviceManagement.FindDeviceFromGuid(winUsbTestGuid, ref devicePathName);
                if (success)   // USB仕様機器を接続
                {
                    bool DeviceHnd;

                    // OpenFlag becomes true only when a handle is obtained for the found path.
                    DeviceHnd = myWinUsbDevice.GetDeviceHandle(devicePathName);
                    if (DeviceHnd)
                    {
                        OpenFlag = true;
                        myDevicePathName = devicePathName;
                    }
                    else
                    {
                        OpenFlag = false;
                    }
                }
                // InitializeDevice runs only on a newly opened handle, before any transfer uses
                // it.
                if (OpenFlag)
                {
                    myWinUsbDevice.InitializeDevice();
                }
                else
                {
                    // On failure the only signal is this box and the false return value.
                    MessageBox.Show("Device not found.");
                }

            }
            return OpenFlag;
        }

        /// <summary>
        /// USBバルク正方向転送関数(タイムアウトとかの設定なし。一回だけの送受信)
        /// </summary>
        /// <param name="sndStr">送信するデータのストリング型配列</param>
        /// <returns>転送成功か否か</returns>
        static public bool SendDataViaTransfer(string sndStr)
        {
            bool success = false;
            uint nBytesRead = 0;
            string tmpSend = "";
            byte[] sendbuffer = new byte[64];
            ASCIIEncoding encode = new ASCIIEncoding();       // UTF8:EFBDBF ASCII:3F

            // Every command is terminated with a carriage return. For example, "ET" goes out as
            // the three bytes 0x45 0x54 0x0D.
            tmpSend = sndStr + "\r";
            // GetBytes replaces the 64-byte array, so the length sent is the command's byte count,
            // not 64.
            sendbuffer = encode.GetBytes(tmpSend);
            nBytesRead = Convert.ToUInt32(sendbuffer.Length);
            // Unlike USB_Write, this method does not check OpenFlag before sending.
            success = myWinUsbDevice.SendViaBulkTransfer(ref sendbuffer, nBytesRead);
            return success;
        }

        /// <summary>
        /// USBバルク逆方向転送関数(タイムアウトとかの設定なし。一回だけの送受信)
        /// </summary>
        /// <returns>転送成功か否か</returns>
        static public bool ReadDataViaBulkTransfer()
        {
            uint nBytesRead = 0;
            // Asks for at most 64 bytes, the size of rcvbuffer.
            uint nNumberOfBytesToRead = Convert.ToUInt32(64);
            bool success = false;
            int sz;
            ASCIIEncoding encode = new ASCIIEncoding();       // UTF8:EFBDBF ASCII:3F
            string rcvdat = "";

            try
            {
                // The pipe id comes from myDevInfo. success and nBytesRead come back by ref.
                myWinUsbDevice.ReadViaBulkTransfer(Convert.ToByte(myWinUsbDevice.myDevInfo.bulkInPipe), nNumberOfBytesToRead, ref rcvbuffer, ref nBytesRead, ref success);
                if (success == true)
                {
                    // Decodes the whole 64-byte buffer. The Substring below keeps only this
                    // reply's part, dropping its last byte; a 5-byte reply yields 4 characters.
                    rcvdat = encode.GetString(rcvbuffer);
                    // If zero bytes are reported, sz is -1 and Substring throws, which lands in
                    // the catch block below.
                    sz = (int)nBytesRead - 1;
                    rcvdat = rcvdat.Substring(0, sz);
                    gRcv = rcvdat;
                }
                else
                {
                    // gRcv is emptied on failure, so callers never read a reply from an earlier
                    // call as if it were new.
                    gRcv = "";
                }
            }
            catch (Exception)
            {
                // After the message box, exit is requested and the exception is rethrown, so the
                // caller also sees it.
                MessageBox.Show("異常が発生しました(ReadData)\r\nStop to RUN !");
                Application.Exit();
                throw;
            }

            return success;
        }

        /// <summary>
        /// Sends one command and makes exactly one read with no waiting or retry. It returns false
        /// without sending when the device is not open.
        /// </summary>
        static public bool SendAndReceiveViaBulkTransfers(string sndStr)
        {
            bool success = false;
            uint nBytesRead = 0;
            string tmpSend = "";
            byte[] sendbuffer;
            ASCIIEncoding encode = new ASCIIEncoding();       // UTF8:EFBDBF ASCII:3F

            try
            {
                tmpSend = sndStr + "\r";
                sendbuffer = encode.GetBytes(tmpSend);
                nBytesRead = Convert.ToUInt32(sendbuffer.Length);
                
                if (OpenFlag)
                {
                    success = myWinUsbDevice.SendViaBulkTransfer(ref sendbuffer, nBytesRead);
                    // The read runs even if the send failed. The result is true only when both
                    // succeeded.
                    success &= ReadDataViaBulkTransfer();
                }
                
            }
            catch (Exception)
            {
                throw;
            }
            return success;
        }

        /// <summary>
        /// USB接続 [_CJOOpen]
        /// USBリーダライタのはじめの処理を行います
		/// </summary>
		/// <returns>True:正常終了  False:USBリーダライタ接続エラー</returns>
		public static bool USB_Open()
        {
            // erf mirrors the result: 0 when open, 1 when no device was found.
            OpenFlag = FindMyDevice();
            if (OpenFlag == true)
            {
                erf = 0;
                IomFlg = true;
            }
            else
            {
                erf = 1;
            }
            return OpenFlag;
        }

        /// <summary>
        /// USB切断 [_CJOClose]
        /// USBリーダライタの終了処理を行います
        /// </summary>
        /// <returns></returns>
        public static void USB_Close()
        {
            // The handle is closed only if one is open. IomFlg is cleared in either case.
            if (OpenFlag == true)
            {
                myWinUsbDevice.CloseDeviceHandle();
                OpenFlag = false;
            }
            IomFlg = false;
        }

        /// <summary>
        /// ユニバーサル・シリアル・バス・インターフェースにデータを送信をする[_CJOWrt]
        /// </summary>
        /// <param name="WrtMes">送信するデータ</param>
        /// <returns>無し</returns>
        public static void USB_Write(string WrtMes)
        {
            // When the device is not open, the write is silently skipped.
            if (OpenFlag) // USBで送信
            {
                bool success;
                success = SendDataViaTransfer(WrtMes);
                if (!success)
                {
                    // Marks the device closed and requests exit. Application.Exit does not end
                    // this method, so control returns to the caller.
                    OpenFlag = false;
                    MessageBox.Show("異常が発生しました(USB_Write)\r\nStop to RUN !");
                    Application.Exit();
                }
            }
        }

        /// <summary>
        /// ユニバーサル・シリアル・バス・インターフェースのデータを受信する[_CJORed]
        /// </summary>
        /// <returns>受信データ</returns>
        public static string USB_Read()
        {
            // gRcv holds the reply text, or "" after a failed read.
            ReadDataViaBulkTransfer();
            return gRcv;
        }

        /// <summary>
        /// 出力初期化 ET
        /// </summary>
        public static void AllInit()
        {
            // Sends "ET" with no timeout argument. Any nonzero flg is treated as a timeout.
            flg = UsbSndGetRep("ET", 0);    // 出力初期化
            if (flg != 0) 
            { 
                TimeOutMessage();    
            }

            // OutTbl[0] is reset whether or not the board answered.
            OutTbl[0] = 0;
        }

        /// <summary>
        /// 出力クリア EC
        /// </summary>
        public static void AllOutClear()
        {
            // Same flow as AllInit but with the "EC" command.
            flg = UsbSndGetRep("EC", 0);    // 出力クリア
            if (flg != 0) 
            {
                TimeOutMessage();    
            }

            OutTbl[0] = 0;
        }

        /// <summary>
        /// 出力ポイント EO
        /// </summary>
        /// <param name="BD">出力ブロック(0:上段    1:下段)</param>
        /// <param name="stpin">出力開始ピン</param>
        /// <param name="num">出力長　1~64</param>
        /// <returns></returns>
        public static string OutputPoint(int BD, int stpin, int num)
        {
            // 出力ビット列を16進文字列に変換                 
            string outS = XbufToStr(stpin, num);    // 続いて送信するデータを16進文字列に変換

            // Command layout is "EO", then BD in hex, then stpin and num as two hex digits each,
            // then the data digits. For example, BD=0, stpin=9, num=8 and nBuffer 1,0,1,0,0,0,0,0
            // give outS "50" and the command "EO0090850".
            flg = UsbSndGetRep("EO" + BD.ToString("X") + RightStr("0" + stpin.ToString("X"), 2) + RightStr("0" + num.ToString("X"), 2) + outS, 0);                  // 出力
            
            if (flg != 0)
            {
                TimeOutMessage();
            }

            // Returns the digits reversed, highest nibble first, so "50" becomes "05".
            return StrReverse(outS);
        }

        /// <summary>
        /// 常設入力POINTリングの入力点に値をセット  
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="nNo">入力ブロック番号 0 ~ 7</param>
        /// <param name="Dat">入力する値 0 ~ 255</param>
        /// <returns></returns>
        public static string OutputByte(int BD, int nNo, int Dat)
        {
            // Only values above the limits are rejected. Negative BD or nNo are not caught here.
            if ((nNo > 7) || (BD > 8))
            {
                return "";
            }
            int i;
            int datm;
            int outS;

            datm = Dat & 255;

            // Converts the block number to its first pin: nNo=2 gives pin 17.
            outS = nNo * 8 + 1;
            // Bit i of the value goes to nBuffer[i], low bit first. For Dat=0x35 the buffer is
            // 1,0,1,0,1,1,0,0, XbufToStr sends "53", and "35" is returned.
            for (i = 0; i < 8; i++)
            {
                if ((datm & (1 << i)) != 0)
                {
                    nBuffer[i] = 1;
                }
                else
                {
                    nBuffer[i] = 0;
                }
            }

            return OutputPoint(BD, outS, 8);
        }

        /// <summary>
        /// ワード設定
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="nNo">入力ブロック番号 0 ~ 6</param>
        /// <param name="wDat">入力する値 0 ~ 65535</param>
        /// <returns></returns>
        public static string OutputWord(int BD, int nNo, int wDat)
        {
            if ((nNo > 6) || (BD > 8))
            {
                return "";
            }

            int i;
            int datm;
            int outS;

            datm = wDat & 65535;

            // Uses the same 8-pin block numbering as OutputByte, so nNo=6 starts at pin 49 and
            // covers pins 49-64.
            outS = nNo * 8 + 1;
            for (i = 0; i < 16; i++)
            {
                if ((datm & (1 << i)) != 0)
                {
                    nBuffer[i] = 1;
                }
                else
                {
                    nBuffer[i] = 0;
                }
            }

            return OutputPoint(BD, outS, 16);
        }
        
        /// <summary>
        /// ダブルワード設定
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="nNo">入力ブロック番号 0 ~ 4</param>
        /// <param name="wDat">入力する値 0 ~ 4294967296</param>
        /// <returns></returns>
        public static string OutputDWord(int BD, int nNo, long dwDat)
        {
            if ((nNo > 4) || (BD > 8))
            {
                return "";
            }

            int i;
            long datm;
            int outS;

            // The value is masked to the low 32 bits.
            datm = dwDat & 4294967295;
            // nNo=4 starts at pin 33, so the 32 bits cover pins 33-64.
            outS = nNo * 8 + 1;
            for (i = 0; i < 32; i++)
            {
                // 1L keeps the mask a long, so bit 31 is tested like the others.
                if ((datm & (1L << i)) != 0)
                {
                    nBuffer[i] = 1;
                }
                else
                {
                    nBuffer[i] = 0;
                }
            }
            return OutputPoint(BD, outS, 32);
        }

        /// <summary>
        /// 指定したbit以外は0、指定非常設出力POINTリングに値をセット 
        /// </summary>
        public static void BitOn(int BD, int pin)
        {
            if ((pin > 64) || (BD > 8))
            {
                return;
            }
            // Only nBuffer[0] matters for a one-pin write, so the single data digit sent is "1".
            nBuffer[0] = 1;
            OutputPoint(BD, pin, 1);
        }

        /// <summary>
        /// 指定したbit以外は0、指定非常設出力POINTリングに値をセット  
        /// </summary>
        /// <param name="pin"></param>
        public static void BitOff(int BD, int pin)
        {
            if ((pin > 64) || (BD > 8))
            {
                return;
            }

            // Sends a single "0" data digit for the one pin.
            nBuffer[0] = 0;
            OutputPoint(BD, pin, 1);
        }

        /// <summary>
        /// 入力ポイント EI
        /// </summary>
        /// <param name="BD">出力ブロック(0:上段    1:下段)</param>
        /// <param name="stpin">出力開始ピン</param>
        /// <param name="num">出力長　1~64</param>
        /// <returns></returns>
        public static string InputPoint(int BD, int stpin, int num)
        {
            // Sends the same header as OutputPoint but with "EI" and no data digits. The reply is
            // then decoded from gRcv.
            flg = UsbSndGetRep("EI" + BD.ToString("X") + RightStr("0" + stpin.ToString("X"), 2) + RightStr("0" + num.ToString("X"), 2), 0);    // 入力 
            if (flg != 0) 
            { 
                TimeOutMessage();
            }
            // Fills nBuffer with the returned bits and returns the reply digits after offset 3,
            // reversed.
            string inpStr = XstrToBuf(stpin, num);
            return inpStr;
        }

        /// <summary>
        /// 常設入力POINTリング指定ブロック入力 
        /// </summary>
        /// <param name="BD">ブロック No. 0:上段ブロック 1:下段ブロック</param>
        /// <param name="nNo">
        ///     上段ブロック出力指定位置 64bitを8bit毎に0~7の番号を付与する
        ///     下段ブロック出力指定位置 64bitを8bit毎に0~7の番号を付与する
        /// </param>
        /// <returns>
        /// 入力 64bitを8bitに纏めて返す    0 ~ 255              
        /// </returns>
        public static int InputByte(int BD, int nNo)
        {
            if ((nNo > 7) || (BD > 8))
            {
                return 0;
            }
            int a;
            string inpStr;

            // Converts the block number to its first pin, then reads 8 pins from there.
            a = nNo * 8 + 1;
            inpStr = InputPoint(BD, a, 8);

            // The reversed string puts the highest nibble first for HexToInt. Reply digits "53"
            // become "35", which is 0x35 = 53. The mask keeps only the low byte.
            return (HexToInt(inpStr) & 255);
        }

        /// <summary>
        /// 
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="nNo">入力ブロック番号 0 ~ 6</param>
        /// <returns></returns>
        public static int InputWord(int BD, int nNo)
        {
            if ((nNo > 6) || (BD > 8))
            {
                return 0;
            }
            int a;
            string inpStr;

            a = nNo * 8 + 1;
            inpStr = InputPoint(BD, a, 16);

            // Same as InputByte but 16 bits wide. The mask keeps the low 16 bits.
            return (HexToInt(inpStr) & 65535);
        }

        /// <summary>
        /// 
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="nNo">入力ブロック番号 0 ~ 4</param>
        /// <returns></returns>
        public static long InputDword(int BD, int nNo)
        {
            if ((nNo > 4) || (BD > 8))
            {
                return 0;
            }
            int a;
            string inpStr;

            a = nNo * 8 + 1;
            inpStr = InputPoint(BD, a, 32);

            // HexToInt builds the value in an int, so it is masked back to the unsigned 32 bits.
            return (HexToInt(inpStr) & 4294967295);
        }
      
        /// <summary>
        /// 入力点毎のbitを返す関数(常設INPUTから)   入力点は1~64
        /// </summary>
        /// <param name="pin">
        ///     上段 1~32  32入力点の値を受信
        ///     下段 1~32  32入力点の値を受信
        /// </param>
        /// <returns>
        /// 入力 64bitのうち1instの値 0 ~ 1
        /// </returns>
        public static int BitIinp(int BD, int pin)
        {
            if ((pin > 64) || (BD > 8))
            {
                return 0;
            }
            string temps;

            // The result is HexToInt of the reversed reply digits; a one-digit reply gives 0 or 1.
            temps = InputPoint(BD, pin, 1);
            return (HexToInt(temps));
        }

        /// <summary>
        /// EOコマンドでデータ無しに送信し、返事を読み出す
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="stpin">開始ピン</param>
        /// <param name="num">長さ　1~64</param>
        /// <returns></returns>
        public static string QinputPoint(int BD, int stpin, int num)
        {
            // Sends an "EO" header with no data digits and parses the reply the same way
            // InputPoint does.
            flg = UsbSndGetRep("EO" + BD.ToString("X") + RightStr("0" + stpin.ToString("X"), 2) + RightStr("0" + num.ToString("X"), 2), 0);
            if (flg != 0)
            {
                TimeOutMessage();
            }
            string qinpStr = XstrToBuf(stpin, num);
            return qinpStr;
        }

        /// <summary>
        /// QinputPointの8bit読み出し
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="nNo">ブロック番号 0 ~ 7</param>
        /// <returns></returns>
        public static int QinputByte(int BD, int nNo)
        {
            if ((nNo > 7) || (BD > 8))
            {
                return 0;
            }
            int a;
            string qinpStr;

            a = nNo * 8 + 1;
            qinpStr = QinputPoint(BD, a, 8);

            // Reversed digits are read highest nibble first, then masked to 8 bits.
            return (HexToInt(qinpStr) & 255);
        }

        /// <summary>
        /// QinputPointの16bit読み出し
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="nNo">ブロック番号 0 ~ 6</param>
        /// <returns></returns>
        public static int QinputWord(int BD, int nNo)
        {
            if ((nNo > 6) || (BD > 8))
            {
                return 0;
            }
            int a;
            string qinpStr;

            a = nNo * 8 + 1;
            qinpStr = QinputPoint(BD, a, 16);

            return (HexToInt(qinpStr) & 65535);
        }

        /// <summary>
        /// QinputPointの32bit読み出し
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="nNo">ブロック番号 0 ~ 4</param>
        /// <returns></returns>
        public static int QinputDword(int BD, int nNo)
        {
            if ((nNo > 4) || (BD > 8))
            {
                return 0;
            }
            int a;
            string qinpStr;

            a = nNo * 8 + 1;
            qinpStr = QinputPoint(BD, a, 32);

            // The result is not masked. Eight digits fill the whole int, so a value with the top
            // bit set comes back negative.
            return (HexToInt(qinpStr));
        }

        /// <summary>
        /// QinputPointの1bit読み出し   ピンは1~64
        /// </summary>
        /// <param name="BD">ブロック番号 0:上段 1:下段</param>
        /// <param name="pin">ピン番号</param>
        /// <returns></returns>
        public static int BitQinp(int BD, int pin)
        {
            if ((pin > 64) || (BD > 8))
            {
                return 0;
            }
            string temps;

            temps = QinputPoint(BD, pin, 1);
            // A one-pin reply gives a single digit, 0 or 1.
            return (HexToInt(temps));
        }

        /// <summary>
        /// 信号受付パルススキャンコマンド
        /// </summary>
        /// <param name="pulwid"></param>
        /// <param name="tout">TimeOut時間</param>
        /// <returns></returns>
        public static int GetPulseWidth(ref double pulwid, int tout)
        {
            int i = 0;
            string temps;
            IomFlg = false;
            // Converts tout to a wait in milliseconds: tout=5 gives 150 ms.
            tout = (tout * 10) + 100;
            
            // No command is sent here; the method only polls for a reply.
            flg = UsbGetRep(tout);    // データをバルク受信
            if (flg == 0)
            {
                // The reply needs at least 10 characters: a status hex digit at offset 3 and six
                // hex value digits at offsets 4-9.
                temps = gRcv.Substring(3, 1);
                i = HexToIntOne(temps);
                temps = gRcv.Substring(4, 6);
                pulwid = HexToInt(temps);
            }
            else
            {
                // 9 is returned as the status when no reply came within the wait.
                i = 9;
                pulwid = 0;
                TimeOutMessage();
            }
            IomFlg = true;
            return (i);
        }

        /// <summary>
        /// 信号受付パルススキャンコマンド [_CJOCRg :信号受付パルススキャンコマンド]
        /// </summary>
        /// <param name="intpul"></param>
        /// <returns></returns>
        public static int GetIntervalPulse(ref double intpul, int tout)
        {
            int i = 0;
            string temps;
            IomFlg = false;
            tout = (tout * 10) + 100;

            // Same wait formula and reply layout as GetPulseWidth, but no command is sent here
            // either.
            flg = UsbGetRep(tout);
            if (flg == 0)
            {
                temps = gRcv.Substring(3, 1);
                i = HexToIntOne(temps);
                temps = gRcv.Substring(4, 6);
                intpul = HexToInt(temps);
            }
            else
            {
                i = 9;
                intpul = 0;
                TimeOutMessage();
            }
            IomFlg = true;
            return (i);
        }

        // USB受信待ちの OverRun Error が消えないときがあったため、USBを再接続する処理
        public static void USB_Close_ReOpen()
        {
            // OpenFlag is cleared first because FindMyDevice only performs the lookup when it is
            // false.
            OpenFlag = false;
            myWinUsbDevice.CloseDeviceHandle();
            // The 1000 ms pause keeps processing UI messages. If the board is not found
            // afterwards, FindMyDevice shows its "Device not found." box.
            WaitH(1000);
            OpenFlag = FindMyDevice();
            WaitH(10);
        }

        /// <summary>
        ///  外部設定SW&バージョン確認(4.0V~)
        /// </summary>
        public static void GetStatus()
        {
            flg = UsbSndGetRep("FC", 0);
            // The switch flags are the two hex digits at offset 3, read once the reply came back.
            if (flg != 0)
            {
                TimeOutMessage();
                return;
            }
            ExtIoF = HexToInt(gRcv.Substring(3, 2));
            // 10 ms pause, with message processing, before the next command is sent.
            WaitH(10);
            flg = UsbSndGetRep("V", 0);    // バージョン確認...タイムアウトとかが効かないためUsbSndGetRep()を推奨
            if (flg != 0)
            {
                TimeOutMessage();
            }
            // VerStr takes gRcv even when flg is nonzero. In that case it holds whatever the last
            // read left, which is "" after a failed read.
            VerStr=(gRcv);
        }

        /// <summary>
        /// IOブロックステート要求(v3.57~)
        /// </summary>
        /// <param name="pn"></param>
        /// <returns></returns>
        public static string GetIOblockData(int pn)
        {
            // The mask keeps bits 4 and 5 only, so the value sent is "00", "10", "20" or "30".
            pn = pn & 48;    // 0b110000
            flg = UsbSndGetRep("FB" + RightStr("0" + pn.ToString("X"), 2), 0);    // V3.57～の場合にのみ受付
            if (flg != 0)
            {
                TimeOutMessage();
            }
            // Returns the reply from offset 5 onward.
            return (gRcv.Substring(5));    // V3.57～の場合のみ返事
        }



        /// <summary>
        /// 8ビットデータを1文字の16進データに変換 LEFTシフトのデータ 
        /// </summary>
        /// <param name="stpin"></param>
        /// <param name="num"></param>
        /// <returns></returns>
        static string XbufToStr(int stpin, int num)
        {
            int n = 0;
            int byteN, i, j, b;
            string outS;
            int s = stpin - 1;
            // Returns "" unless the range stpin..stpin+num-1 lies within pins 1 to 64.
            if ((s < 0) || (s + num) > 64)
            {
                return "";
            }
            // One hex digit per 4 bits, rounded up: num=6 gives 2 digits.
            byteN = num / 4;
            if ((num % 4) != 0)
            {
                byteN = byteN + 1;
            }
            outS = "";
            b = 0;
            for (i = 0; i < byteN; i++)
            {
                for (j = 0; j < 4; j++)
                {
                    // (i*4+j)%4 equals j, so each digit packs four nBuffer entries low bit first,
                    // always counting from nBuffer[0] whatever stpin is.
                    n = n + (nBuffer[i * 4 + j] * (1 << ((i * 4 + j) % 4)));
                    b = b + 1;
                    // Stops the last digit once num bits are used. With num=6, the second digit
                    // holds only nBuffer[4] and nBuffer[5].
                    if (b == num)
                    {
                        break;
                    }
                }
                // n is at most 15 here, so IntToHexOne yields exactly one character.
                outS = outS + IntToHexOne(n);
                n = 0;
            }
            return (outS);
        }

        /// <summary>
        /// 16進データをLEFTシフトのデータに変換し返す
        /// </summary>
        /// <param name="soto"></param>
        static string XstrToBuf(int stpin, int num)
        {
            int n, byteN, i, j, b;
            int s = stpin - 1;
            if ((s < 0) || ((s + num) > 64))
            {
                return "";
            }
            byteN = num / 4;
            if ((num % 4) != 0)
            {
                byteN = byteN + 1;
            }
            string gets;
            // The hex data digits start at offset 3 of the reply.
            gets = gRcv.Substring(3);
            b = 0;
            for (i = 0; i < byteN; i++)
            {
                // Each digit supplies four bits, low bit first, to nBuffer[i*4] through
                // nBuffer[i*4+3].
                n = HexToIntOne(gets.Substring(i, 1));
                for (j = 0; j < 4; j++)
                {
                    if ((n & (1 << j)) != 0)
                    {
                        nBuffer[i * 4 + j] = 1;
                    }
                    else
                    {
                        nBuffer[i * 4 + j] = 0;
                    }
                    b = b + 1;
                    if (b == num)
                    {
                        break;
                    }
                }
            }
            // Returns every character after offset 3 reversed, not just the byteN digits that were
            // decoded.
            return (StrReverse(gets));
        }


        /// <summary>
        /// Shows the timeout box and requests exit. Callers continue after it returns and still
        /// read gRcv.
        /// </summary>
        private static void TimeOutMessage()
        {
            DspErrMs("Time Out! Review TimeOut value and Rerun.");
            Application.Exit();
        }

        /// <summary>
        /// USB送信＆返事受取
        /// </summary>
        /// <param name="Cm">送信データ</param>
        /// <param name="tout">タイムアウト設定時間(0~255秒) なし:0</param>
        /// <returns></returns>
        public static int UsbSndGetRep(string Cm, int tout)
        {
            // Returns 0 when a reply arrives. Otherwise it returns -1 or the last UsbGetRep
            // result.
            int i, n;
            n = 0;
            if (OpenFlag == false) // USB未接続
            {
                return -1;
            }
            IomFlg = false;
            if (tout != 0)
            {
                // A nonzero tout is appended as two hex digits: "ET" with tout=30 becomes "ET1E".
                Cm = Cm + RightStr("0" + tout.ToString("X"), 2);
            }
            // tout=30 gives a 1500 ms wait; tout=0 gives 1200 ms.
            tout = (tout * 10) + 1200;    // 待ち時間 = CPU仕様による最大待ち時間(1200ms) + その他プログラムによる最大待ち時間
            // At most two attempts are made: the first, then one resend after a reconnect (n goes
            // from 0 to 1).
            while (true)
            {
                USB_Write(Cm);    // USB送信
                i = UsbGetRep(tout);
                IomFlg = true;
                if (i == 0)    // 正常に信号受信
                {
                    return (i);
                }
                if (n >= 1)    // 正常終了ではなく、規定回数の再送信を実行
                {
                    break;
                }
                n = n + 1;
                UerrR = UerrR + 1;
                // After reopening, one read takes any leftover data or empties gRcv before the
                // command is resent. Its result is discarded.
                USB_Close_ReOpen();
                ReadDataViaBulkTransfer();
                string dummy;
                dummy = gRcv;
            }
            // Reached only after both attempts failed. i is then the erf value 1.
            TimeOutMessage();
            return (i);
        }

        /// <summary>
        /// 受取
        /// </summary>
        /// <param name="wt_tim"></param>
        /// <returns></returns>
        public static int UsbGetRep(int wt_tim)
        {
            int i;
            // The deadline comes from GetTickCount, which is a 32-bit millisecond counter. Comparing
            // the difference holds across a counter wrap.
            i = GetTickCount() + wt_tim;
            while (true)
            {
                // Each pass is one bulk read. A success ends the loop with erf=0.
                if (ReadDataViaBulkTransfer())    // データをバルク受信
                {
                    erf = 0;
                    break;
                }
                // Pauses 10 ms between polls, processing UI messages meanwhile.
                WaitH(10);
                erf = 1;
                if (GetTickCount() - i >= 0)
                {
                    break;
                }
            }
            // Returns 0 when a reply arrived, 1 when the deadline passed.
            return (erf);
        }

        /// <summary>
        /// Sends "ET" and waits up to 1000 ms for the answer. The result is not checked.
        /// </summary>
        private static void MyConCommInit()
        {
            //出力POINTリングを送信
            Application.DoEvents();
            USB_Write("ET");
            UsbGetRep(1000);    // ANS Receive
        }

        /// <summary>
        /// 指定時間待つ
        /// </summary>
        /// <param name="tw"></param>
        private static void WaitH(int tw)
        {
            int t, wt;
            t = GetTickCount();
            while (true)
            {
                // The elapsed time is a difference of tick counts, so the wait measures correctly
                // from whatever value the counter starts at.
                wt = GetTickCount() - t;
                if (wt >= tw)
                {
                    break;
                }
                // UI events are processed on each pass, and the loop keeps the CPU busy for the
                // whole wait.
                Application.DoEvents();
            }
        }

        /// <summary>
        /// OutTblのポイント番号からインデックス番号を取得する
        /// </summary>
        /// <param name="pt"></param>
        /// <returns></returns>
        private static int GetOutTblNo(int pt)
        {
            int i = 0;
            // Only points whose low nibble is 0-7 and whose value is below 56 map to an index. All
            // others return 0.
            if (((pt & 15) < 8) && (pt < 56))
            {
                // For example, pt=0x23 (35) gives (35/16)*8 + 3 = 19.
                i = (pt / 16) * 8 + (pt & 15);
            }
            return i;
        }

        /// <summary>
        /// エラーメッセ－ジ画面表示(OKで継続)
        /// </summary>
        /// <param name="mess"></param>
        private static void DspErrMs(string mess)
        {
            // After the user closes the box, exit is requested, so the run does not continue
            // normally.
            MessageBox.Show(mess + "\r\nStop to RUN !");
            Application.Exit();
        }

        /// <summary>
        /// 右端から指定文字数の文字列を取得
        /// </summary>
        /// <param name="str"></param>
        /// <param name="n"></param>
        /// <returns></returns>
        private static string RightStr(string str, int n)
        {
            int a = str.Length;
            if (a >= 0)
            {
                // Callers pass "0" plus a hex value, so the last two characters are kept: "0A"
                // stays "0A", "010" becomes "10", and "0100" becomes "00".
                str = str.Substring(a - n, n);
            }
            else
            {
                str = "";
            }
            return str;
        }

        /// <summary>
        /// 16進数1文字に変換
        /// </summary>
        /// <param name="v"></param>
        /// <returns></returns>
        private static string IntToHexOne(int v)
        {
            // Yields a single character only for values 0 to 15.
            return (v.ToString("X"));
        }

        /// <summary>
        /// 16進数1文字をintに変換
        /// </summary>
        /// <param name="h"></param>
        /// <returns></returns>
        private static int HexToIntOne(string h)
        {
            int i;
            char c;
            h = h.ToUpper();
            c = h[0];
            // Characters above '@' (0x40) map by subtracting 0x37, so 'A'=10 and 'F'=15. Digits
            // map by subtracting 0x30. Other characters are not checked and give values outside
            // 0-15.
            if (c > 0x40)
            {
                i = c - 0x37;
            }
            else
            {
                i = c - 0x30;
            }
            return i;
        }

        /// <summary>
        /// 16進数2文字をintに変換
        /// </summary>
        /// <param name="h"></param>
        /// <returns></returns>
        private static int HexToIntTow(string h)
        {
            int i;
            char c;
            h = h.ToUpper();
            c = h[0];
            if (c > 0x40)
            {
                i = c - 0x37;
            }
            else
            {
                i = c - 0x30;
            }
            // The first character becomes the high nibble: "3F" gives 3<<4 | 15 = 63.
            i = i << 4;
            c = h[1];
            if (c > 0x40)
            {
                i = i | (c - 0x37);
            }
            else
            {
                i = i | (c - 0x30);
            }
            return i;
        }

        /// <summary>
        /// 16進数文字をintに変換
        /// </summary>
        /// <param name="h"></param>
        /// <returns></returns>
        private static int HexToInt(string h)
        {
            int i, ret;
            char c;
            ret = 0;
            h = h.ToUpper();
            // Reads big-endian, shifting left after every digit except the last: "35" gives 3<<4 |
            // 5 = 53. An empty string returns 0, and digits beyond eight push the oldest ones out
            // of the int.
            for (i = 0; i < h.Length; i++)
            {
                c = h[i];
                if (c > 0x40)
                {
                    ret = ret | (c - 0x37);
                }
                else
                {
                    ret = ret | (c - 0x30);
                }
                if (i < h.Length - 1)
                {
                    ret = ret << 4;
                }
            }
            return ret;
        }

        /// <summary>
        /// 文字列のpos位置にsstr文字列を上書きして返す
        /// </summary>
        /// <param name="dstr"></param>
        /// <param name="pos"></param>
        /// <param name="sstr"></param>
        /// <returns></returns>
        public static string PutMidString(string dstr, int pos, string sstr)
        {
            int i;
            string ret = "";

            for (i = 0; i < dstr.Length; i++)
            {
                // Overlays sstr starting at pos within dstr's length; characters that would fall
                // past dstr's end are dropped. For example, ("ABCDE", 1, "xy") gives "AxyDE".
                if (i < pos || i > pos + sstr.Length - 1)
                {
                    ret = ret + dstr[i];
                }
                else
                {
                    ret = ret + sstr[i - pos];
                }
            }
            return ret;
        }
        /// <summary>
        /// 文字列を反転させて返す
        /// </summary>
        /// <param name="str"></param>
        /// <returns></returns>
        public static string StrReverse(string str)
        {
            string sret = "";
            int sln, i;
            sln = str.Length;
            // Builds the result one character at a time from the end, so "50" becomes "05".
            for (i = sln - 1; i >= 0; i--)
            {
                sret = sret + str[i];
            }
            return sret;
        }
    }
}
