/*
 * Wraps the PC/SC card API behind ISmartCardReader and picks the native library once per process.
 * Open establishes the context and fills the reader list, Connect gets a card handle and its
 * active protocol, and TransmitAPDU sends commands on that handle. The context, card handle and
 * protocol are held in fields shared by these calls, so Open must come before Connect, and Connect
 * before TransmitAPDU. Every native return code goes through pCheck, which keeps it as the last
 * error.
 */
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using System.Text;

namespace Ixtavex.SmartCardAdapter.Models
{
	/// <summary>
	/// PC/SC card reader. On Windows it calls winscard.dll; elsewhere pcsc-lite (libpcsclite.so.1), whose
	/// DWORD and LONG are the size of a pointer on 64-bit Linux. Creating one opens nothing: the context
	/// is held only between Open and Close.
	/// </summary>
	public class WinSmartCardReader : ISmartCardReader
	{
		private const int SCARD_S_SUCCESS = 0;
		private const int SCARD_E_INSUFFICIENT_BUFFER = unchecked((int) 0x80100008);
		private const int SCARD_E_NO_READERS_AVAILABLE = unchecked((int) 0x8010002E);
		private const int SCARD_E_NO_SERVICE = unchecked((int) 0x8010001D);
		private const int SCARD_SHARE_SHARED = 2;
		private const int SCARD_PROTOCOL_T0_T1 = 3;
		private const int SCARD_LEAVE_CARD = 0;
		/// <summary>
		/// Sized for a short response: up to 256 data bytes plus SW1 SW2.
		/// </summary>
		private const int MAX_RECEIVE = 258;

		/// <summary>
		/// Only Win32NT selects winscard.dll; every other platform goes to pcsc-lite.
		/// </summary>
		private static readonly bool s_Windows = Environment.OSVersion.Platform == PlatformID.Win32NT;

		private IntPtr m_Context = IntPtr.Zero;
		private IntPtr m_Card = IntPtr.Zero;
		/// <summary>
		/// Active protocol from Connect, passed back in the send PCI of each transmit.
		/// </summary>
		private int m_Protocol;
		private readonly List<string> m_CardReaders = new List<string>();
		private int m_LastErrorCode;

		public IList<string> CardReaders
		{
			get { return this.m_CardReaders; }
		}

		public bool CardConnected
		{
			get { return this.m_Card != IntPtr.Zero; }
		}

		public int LastErrorCode
		{
			get { return this.m_LastErrorCode; }
		}

		public string LastErrorMessage
		{
			get { return this.m_LastErrorCode.ToString(); }
		}

		public bool Open(CardScopes _Scope)
		{
			// Releases any earlier context and clears the old list, so a second Open neither leaks
			// a handle nor appends duplicate names.
			this.Close();
			try
			{
				if (! this.pCheck(s_Windows ? WinScard.SCardEstablishContext((int) _Scope, IntPtr.Zero, IntPtr.Zero, out this.m_Context)
				                            : pLong(PcscLite.SCardEstablishContext((IntPtr) (int) _Scope, IntPtr.Zero, IntPtr.Zero, out this.m_Context))))
				{
					this.m_Context = IntPtr.Zero;
					return false;
				}
			}
			catch (DllNotFoundException)
			{
				this.m_LastErrorCode = SCARD_E_NO_SERVICE;
				return false;
			}

			// Ask the size, then the double-NUL-terminated list of names.
			int nSize = 0;
			int nRet = this.pListReaders(null, ref nSize);
			// At least one byte, so the array is never empty even when the size query fails or
			// returns 0.
			byte[] vNames = new byte[Math.Max(nSize, 1)];
			// When the size query fails, the fill call is skipped and its error code is judged
			// below.
			if (nRet == SCARD_S_SUCCESS)
			{
				nRet = this.pListReaders(vNames, ref nSize);
			}
			if (nRet == SCARD_E_NO_READERS_AVAILABLE)
			{
				// A context with no reader is still open; the caller sees an empty list.
				this.m_LastErrorCode = nRet;
				return true;
			}
			if (! this.pCheck(nRet))
			{
				this.Close();
				this.m_LastErrorCode = nRet;
				return false;
			}
			// The list is NUL-separated; for example "A\0B\0\0" splits into A, B and two empty
			// strings, and only A and B are kept.
			foreach (string sName in Encoding.UTF8.GetString(vNames, 0, nSize).Split('\0'))
			{
				if (sName.Length > 0)
				{
					this.m_CardReaders.Add(sName);
				}
			}
			return true;
		}

		public void Close()
		{
			this.Disconnect();
			if (this.m_Context != IntPtr.Zero)
			{
				if (s_Windows) WinScard.SCardReleaseContext(this.m_Context);
				else PcscLite.SCardReleaseContext(this.m_Context);
				this.m_Context = IntPtr.Zero;
			}
			this.m_CardReaders.Clear();
		}

		public bool Connect(string _ReaderName)
		{
			// Drops any earlier card so that only one card handle is held at a time.
			this.Disconnect();
			// The byte-based API takes a NUL-terminated name.
			byte[] vName = Encoding.UTF8.GetBytes(_ReaderName + "\0");
			int nRet;
			if (s_Windows)
			{
				nRet = WinScard.SCardConnectA(this.m_Context, vName, SCARD_SHARE_SHARED, SCARD_PROTOCOL_T0_T1, out this.m_Card, out this.m_Protocol);
			}
			else
			{
				IntPtr nProtocol;
				nRet = pLong(PcscLite.SCardConnect(this.m_Context, vName, (IntPtr) SCARD_SHARE_SHARED, (IntPtr) SCARD_PROTOCOL_T0_T1, out this.m_Card, out nProtocol));
				this.m_Protocol = (int) nProtocol;
			}
			if (! this.pCheck(nRet))
			{
				// Keeps CardConnected false after a failed connect.
				this.m_Card = IntPtr.Zero;
				return false;
			}
			return true;
		}

		public void Disconnect()
		{
			if (this.m_Card != IntPtr.Zero)
			{
				if (s_Windows) WinScard.SCardDisconnect(this.m_Card, SCARD_LEAVE_CARD);
				else PcscLite.SCardDisconnect(this.m_Card, (IntPtr) SCARD_LEAVE_CARD);
				this.m_Card = IntPtr.Zero;
			}
		}

		public bool TransmitAPDU(byte[] _Send, int _ExpectedLength, ref byte[] _Received)
		{
			byte[] vRecv;
			if (! this.pTransmit(_Send, out vRecv))
			{
				return false;
			}
			int nLen = vRecv.Length;
			// The Le retry happens only for a 5-byte command, whose last byte is Le; for example
			// 00 B0 00 00 00 answered with 6C 10 is resent as 00 B0 00 00 10.
			if (nLen == 2 && vRecv[0] == 0x6C && _Send.Length == 5)
			{
				// T=0: wrong Le, the card gives the right one; the command is sent again with it.
				byte[] vAgain = (byte[]) _Send.Clone();
				vAgain[4] = vRecv[1];
				if (! this.pTransmit(vAgain, out vRecv)) return false;
			}
			else if (nLen == 2 && vRecv[0] == 0x61)
			{
				// T=0: response bytes are waiting; GET RESPONSE fetches them.
				if (! this.pTransmit(new byte[] { _Send[0], 0xC0, 0, 0, vRecv[1] }, out vRecv)) return false;
			}
			// On any failure above, _Received is left unchanged.
			_Received = vRecv;
			return true;
		}

		private bool pTransmit(byte[] _Send, out byte[] _Received)
		{
			byte[] vRecv = new byte[MAX_RECEIVE];
			int nRet;
			int nLen;
			_Received = null;
			if (s_Windows)
			{
				// PciLength 8 is the size of this two-int struct.
				WinScard.IoRequest tPci = new WinScard.IoRequest { Protocol = this.m_Protocol, PciLength = 8 };
				nLen = vRecv.Length;
				nRet = WinScard.SCardTransmit(this.m_Card, ref tPci, _Send, _Send.Length, IntPtr.Zero, vRecv, ref nLen);
			}
			else
			{
				// On pcsc-lite both fields are pointer-sized, so the length is 16 on 64-bit.
				PcscLite.IoRequest tPci = new PcscLite.IoRequest { Protocol = (IntPtr) this.m_Protocol, PciLength = (IntPtr) (2 * IntPtr.Size) };
				IntPtr nLenLite = (IntPtr) vRecv.Length;
				nRet = pLong(PcscLite.SCardTransmit(this.m_Card, ref tPci, _Send, (IntPtr) _Send.Length, IntPtr.Zero, vRecv, ref nLenLite));
				nLen = (int) nLenLite;
			}
			if (! this.pCheck(nRet))
			{
				return false;
			}
			// Trims the buffer to the byte count the card returned, including SW1 SW2.
			Array.Resize(ref vRecv, nLen);
			_Received = vRecv;
			return true;
		}

		private int pListReaders(byte[] _Names, ref int _Size)
		{
			if (s_Windows)
			{
				// With a null buffer the call reports only the needed size in _Size.
				return WinScard.SCardListReadersA(this.m_Context, null, _Names, ref _Size);
			}
			IntPtr nSize = (IntPtr) _Size;
			int nRet = pLong(PcscLite.SCardListReaders(this.m_Context, null, _Names, ref nSize));
			_Size = (int) nSize;
			return nRet;
		}

		// pcsc-lite's LONG: its error codes are positive 64-bit values; the low 32 bits are the PC/SC code.
		private static int pLong(IntPtr _Ret)
		{
			// For example, 0x000000008010002E becomes the int 0x8010002E and matches
			// SCARD_E_NO_READERS_AVAILABLE.
			return unchecked((int) _Ret.ToInt64());
		}

		private bool pCheck(int _Ret)
		{
			// Successes are stored as well, so LastErrorCode is 0 after a call that succeeds.
			this.m_LastErrorCode = _Ret;
			return _Ret == SCARD_S_SUCCESS;
		}

		private static class WinScard
		{
			[StructLayout(LayoutKind.Sequential)]
			public struct IoRequest
			{
				public int Protocol;
				public int PciLength;
			}

			[DllImport("winscard.dll")]
			public static extern int SCardEstablishContext(int dwScope, IntPtr pvReserved1, IntPtr pvReserved2, out IntPtr phContext);
			[DllImport("winscard.dll")]
			public static extern int SCardReleaseContext(IntPtr hContext);
			[DllImport("winscard.dll")]
			public static extern int SCardListReadersA(IntPtr hContext, byte[] mszGroups, byte[] mszReaders, ref int pcchReaders);
			[DllImport("winscard.dll")]
			public static extern int SCardConnectA(IntPtr hContext, byte[] szReader, int dwShareMode, int dwPreferredProtocols, out IntPtr phCard, out int pdwActiveProtocol);
			[DllImport("winscard.dll")]
			public static extern int SCardDisconnect(IntPtr hCard, int dwDisposition);
			[DllImport("winscard.dll")]
			public static extern int SCardTransmit(IntPtr hCard, ref IoRequest pioSendPci, byte[] pbSendBuffer, int cbSendLength, IntPtr pioRecvPci, byte[] pbRecvBuffer, ref int pcbRecvLength);
		}

		private static class PcscLite
		{
			private const string LIB = "libpcsclite.so.1";

			[StructLayout(LayoutKind.Sequential)]
			public struct IoRequest
			{
				public IntPtr Protocol;
				public IntPtr PciLength;
			}

			[DllImport(LIB)]
			public static extern IntPtr SCardEstablishContext(IntPtr dwScope, IntPtr pvReserved1, IntPtr pvReserved2, out IntPtr phContext);
			[DllImport(LIB)]
			public static extern IntPtr SCardReleaseContext(IntPtr hContext);
			[DllImport(LIB)]
			public static extern IntPtr SCardListReaders(IntPtr hContext, byte[] mszGroups, byte[] mszReaders, ref IntPtr pcchReaders);
			[DllImport(LIB)]
			public static extern IntPtr SCardConnect(IntPtr hContext, byte[] szReader, IntPtr dwShareMode, IntPtr dwPreferredProtocols, out IntPtr phCard, out IntPtr pdwActiveProtocol);
			[DllImport(LIB)]
			public static extern IntPtr SCardDisconnect(IntPtr hCard, IntPtr dwDisposition);
			[DllImport(LIB)]
			public static extern IntPtr SCardTransmit(IntPtr hCard, ref IoRequest pioSendPci, byte[] pbSendBuffer, IntPtr cbSendLength, IntPtr pioRecvPci, byte[] pbRecvBuffer, ref IntPtr pcbRecvLength);
		}
	}
}
