using System.Collections.Generic;

namespace Ixtavex.SmartCardAdapter
{
	/// <summary>
	/// Context scope of a reader session; the values are those of SCARD_SCOPE_USER, _TERMINAL and _SYSTEM.
	/// </summary>
	public enum CardScopes
	{
		User = 0,
		Terminal = 1,
		System = 2
	}

	/// <summary>
	/// A smart-card reader: opens a context, lists its readers, connects to the card in one of them
	/// and exchanges APDUs with it. Errors are kept in LastError* instead of being thrown.
	/// </summary>
	public interface ISmartCardReader
	{
		/// <summary>Opens the context and lists the readers. False when the context cannot be opened.</summary>
		bool Open(CardScopes _Scope);

		/// <summary>Reader names found by the last Open.</summary>
		IList<string> CardReaders { get; }

		/// <summary>Disconnects the card, if any, and releases the context.</summary>
		void Close();

		/// <summary>Connects to the card in the named reader. False when there is no card or no context.</summary>
		bool Connect(string _ReaderName);

		/// <summary>Leaves the card connection; the context stays open.</summary>
		void Disconnect();

		bool CardConnected { get; }

		/// <summary>
		/// Sends the command and resizes _Received to the bytes that came back (data and SW1 SW2).
		/// _ExpectedLength is the count the caller expects. False only on a transport error.
		/// </summary>
		bool TransmitAPDU(byte[] _Send, int _ExpectedLength, ref byte[] _Received);

		/// <summary>The last reader error code as decimal text, so that it can be shown in hex.</summary>
		string LastErrorMessage { get; }

		/// <summary>The last reader error code (a PC/SC return code), 0 when none.</summary>
		int LastErrorCode { get; }
	}
}
