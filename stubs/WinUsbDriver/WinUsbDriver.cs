// Stand-in for the WinUSB driver layer (Windows device setup and WinUSB bulk transfers) and for
// the USB universal I/O board behind it. The board is simulated in memory for the life of the
// process: boards 1 and 2 fitted, 64 outputs each, inputs wired back to the outputs. Each command
// queues one reply, which the next read returns. Set UVIO_UNPLUGGED to have no board found.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Linq;
using System.Text;

namespace WinUsbDriver
{
	public class DeviceManagement
	{
		public bool FindDeviceFromGuid(Guid myGuid, ref string devicePathName)
		{
			// No device is looked up here: the path is built from the GUID, and the call succeeds
			// unless UVIO_UNPLUGGED is set. The real driver layer instead searches the attached
			// devices for one with that interface GUID.
			if (Environment.GetEnvironmentVariable("UVIO_UNPLUGGED") != null)
				return false;
			devicePathName = @"\\?\usb#uvio#" + myGuid.ToString("B");
			return true;
		}
	}

	public struct DevInfo
	{
		public byte bulkInPipe;
	}

	public class WinUsbDevice
	{
		public DevInfo myDevInfo = new DevInfo { bulkInPipe = 0x81 };
		bool open;

		public bool IsWindowsXpOrLater() { return true; }

		public bool GetDeviceHandle(string devicePathName) { return open = devicePathName != null; }

		public void InitializeDevice() { }

		public void CloseDeviceHandle() { open = false; }

		public bool SendViaBulkTransfer(ref byte[] buffer, uint bytesToSend)
		{
			if (!open)
				return false;
			Board.Command(Encoding.ASCII.GetString(buffer, 0, (int)bytesToSend).TrimEnd('\r'));
			return true;
		}

		/// <summary>
		/// The pipe ID is ignored. When no reply is due yet, this returns at once with success
		/// false, whereas a real WinUSB bulk read blocks until data arrives or a set pipe timeout
		/// runs out.
		/// </summary>
		public void ReadViaBulkTransfer(byte pipeID, uint bytesToRead, ref byte[] buffer, ref uint bytesRead, ref bool success)
		{
			byte[] reply = open ? Board.Reply() : null;
			success = reply != null;
			bytesRead = 0;
			if (!success)
				return;
			bytesRead = (uint)Math.Min(reply.Length, Math.Min(bytesToRead, buffer.Length));
			Array.Copy(reply, buffer, bytesRead);
		}
	}

	// The simulated board rack.
	static class Board
	{
		class Pulse { public int Board, Pin, Pole; public long Start, Width; }

		const int Fitted = 0x03;
		static readonly bool[,] outputs = new bool[9, 65];
		static readonly Queue<KeyValuePair<long, string>> replies = new Queue<KeyValuePair<long, string>>();
		static readonly List<Pulse> pulses = new List<Pulse>();
		static readonly Stopwatch clock = Stopwatch.StartNew();
		static long boardClock;	// 0.1 ms

		static int Hex(string s, int start, int length) { return Convert.ToInt32(s.Substring(start, length), 16); }

		static string Points(int bd, int stpin, int num, string data)
		{
			var digits = new StringBuilder();
			for (int d = 0; d * 4 < num; d++)
			{
				int v = data.Length > d ? Hex(data, d, 1) : 0;
				int digit = 0;
				for (int b = 0; b < 4 && d * 4 + b < num; b++)
				{
					int pin = stpin + d * 4 + b;
					if (data.Length > d)
						outputs[bd, pin] = (v >> b & 1) != 0;
					if (outputs[bd, pin])
						digit |= 1 << b;
				}
				digits.Append(digit.ToString("X"));
			}
			return digits.ToString();
		}

		static string Measure(int status, long value)
		{
			return status == 0 ? "0" + value.ToString("X6") : status + "000000";
		}

		static Pulse Latest(string cmd, int at)
		{
			int bd = Hex(cmd, at, 1), pin = Hex(cmd, at + 1, 2), pole = Hex(cmd, at + 3, 1);
			return pulses.LastOrDefault(p => p.Board == bd && p.Pin == pin && p.Pole == pole);
		}

		public static void Command(string cmd)
		{
			long delay = 0;
			string reply;
			try
			{
				string op = cmd.Substring(0, Math.Min(2, cmd.Length));
				switch (op)
				{
					case "ET":
					case "EC":
						Array.Clear(outputs, 0, outputs.Length);
						reply = op;
						break;
					case "EO":
					case "EI":
						int bd = Hex(cmd, 2, 1), stpin = Hex(cmd, 3, 2), num = Hex(cmd, 5, 2);
						if (bd < 1 || bd > 8 || stpin < 1 || stpin + num - 1 > 64)
							throw new ArgumentException(cmd);
						reply = op + cmd.Substring(2, 1) + Points(bd, stpin, num, op == "EO" ? cmd.Substring(7) : "");
						break;
					case "FC":
						reply = "FC0" + Fitted.ToString("X2");
						break;
					case "FB":
						// Two digits a byte, low nibble first, are the points' digits in their order.
						reply = "FB" + cmd.Substring(2, 1) + "0" + Points(Hex(cmd, 2, 1), 1, 64, "");
						break;
					case "KW":
						var p = new Pulse { Pole = Hex(cmd, 2, 1), Board = Hex(cmd, 3, 1), Pin = Hex(cmd, 4, 2), Width = Hex(cmd, 6, 5), Start = boardClock };
						pulses.Add(p);
						boardClock += p.Width;
						outputs[p.Board, p.Pin] = p.Pole == 0;
						delay = p.Width / 10;
						reply = "KW0";
						break;
					case "KU":
						Pulse w = Latest(cmd, 3);
						reply = "KU0" + (w == null ? Measure(1, 0) : Measure(0, w.Width));
						break;
					case "KT":
						Pulse trg = Latest(cmd, 3), end = Latest(cmd, 7);
						reply = "KT0" + (trg == null || end == null || end.Start < trg.Start ? Measure(1, 0) : Measure(0, end.Start - trg.Start));
						break;
					default:
						reply = cmd.StartsWith("V") ? "V1.00 UVIO stand-in" : "?";
						break;
				}
			}
			catch (Exception)
			{
				reply = "?";
			}
			replies.Enqueue(new KeyValuePair<long, string>(clock.ElapsedMilliseconds + delay, reply + "\r"));
		}

		public static byte[] Reply()
		{
			if (replies.Count == 0 || replies.Peek().Key > clock.ElapsedMilliseconds)
				return null;
			return Encoding.ASCII.GetBytes(replies.Dequeue().Value);
		}
	}
}
