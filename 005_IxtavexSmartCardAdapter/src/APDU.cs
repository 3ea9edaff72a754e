/*
 * Sends commands to a smart card through an ISmartCardReader and records each outcome in
 * LastErrorCode and LastErrorMessage. SendData clears the error state, then sends a write
 * command's data in one APDU through pWriteBytes, or reads the requested length in chunks no
 * larger than the buffer size through pReceiveBytes. Both build a TransmitComAPDU and pass it to
 * pTransmitBytes, which frames the bytes, calls the reader and checks the status words with
 * pCheckApduError. OnReceiveBytes is raised for every response that carries data.
 */
using System;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;

namespace Ixtavex.SmartCardAdapter
{
	public class APDU
	{
		
		public enum ErrorCodes
		{
			SUCCESS,
			NotConnected,
			ReaderCardError,
			ReceptionIncorrectLength,
			ErrorAPDU
		}
		
		/// <summary>
		/// bSendData selects the direction; LenDataIO is the byte count to send or to read, and
		/// vDataIO carries the data in or receives it out.
		/// </summary>
		public struct APDUCommand
		{
			public byte CLA;
			public byte INS;
			public byte P1;
			public byte P2;
			public bool bSendData;
			public int LenDataIO;
			public byte[] vDataIO;
		}
		
		public delegate void OnReceiveBytesEventHandler(int _Bytes);
		public event OnReceiveBytesEventHandler OnReceiveBytes;
		
		private const int fSw1_SuccessOk= 0x90;
		private const int fSw2_SuccessOk= 0x00;
		private const int DEFAULT_BUFFERSIZE= 128;
		
		private ISmartCardReader m_ReaderCard;
		private int m_BufferSize;
		private ErrorCodes m_LastErrorCode;
		private string m_LastErrorMessage;
		
		public APDU(ISmartCardReader _CardReader)
		{
			this.m_ReaderCard= null;
			this.m_BufferSize= 0;
			this.m_LastErrorCode= ErrorCodes.SUCCESS;
			this.m_LastErrorMessage= string.Empty;
			
			this.pNew(_CardReader, DEFAULT_BUFFERSIZE);
		}
		
		public APDU(ISmartCardReader _CardReader, int _BufferSize)
		{
			this.m_ReaderCard= null;
			this.m_BufferSize= 0;
			this.m_LastErrorCode= ErrorCodes.SUCCESS;
			this.m_LastErrorMessage= string.Empty;
			
			this.pNew(_CardReader, _BufferSize);
		}
		
		private void pNew(ISmartCardReader _CardReader, int _BufferSize)
		{
			if (_CardReader== null)
			{
				throw new System.NullReferenceException("CardReader no definido.");
			}
			
			// Buffer sizes below 32 are raised to 32; the checked byte casts in pReceiveBytes
			// throw OverflowException if a chunk exceeds 255.
			if (_BufferSize< 32)
			{
				_BufferSize= 32;
			}
			
			this.m_ReaderCard= _CardReader;
			this.m_BufferSize= _BufferSize;
		}

		public ErrorCodes LastErrorCode
		{
			get
			{
				return this.m_LastErrorCode;
			}
		}
		
		public string LastErrorMessage
		{
			get
			{
				return this.m_LastErrorMessage;
			}
		}
		
		public ISmartCardReader ReaderCard
		{
			get
			{
				return this.m_ReaderCard;
			}
		}

		public bool SendData(ref APDUCommand _APDUCommand)
		{
			if (! this.m_ReaderCard.CardConnected)
			{
				this.pSetError(ErrorCodes.NotConnected, "CardReader not connected");
				
			} else
			{
				// Cleared here so the return value reflects only this call; a failure in the
				// helpers sets it again through pSetError.
				this.m_LastErrorCode= ErrorCodes.SUCCESS;
				this.m_LastErrorMessage= string.Empty;
				
				if (_APDUCommand.bSendData)
				{
					this.pWriteBytes(ref _APDUCommand);
					
				} else
				{
					this.pReceiveBytes(ref _APDUCommand);
				}
			}
			
			return this.m_LastErrorCode== ErrorCodes.SUCCESS;
		}
		
		private void pReceiveBytes(ref APDUCommand _APDUCommand)
		{
			int lCnt= this.m_BufferSize;
			int lPage;
			int lPos;
			int lInitPos;
			TransmitComAPDU tAPDU= new TransmitComAPDU();
			tAPDU.CLA= _APDUCommand.CLA;
			tAPDU.INS= _APDUCommand.INS;
			
			bool bFirst;
			
			_APDUCommand.vDataIO= new byte[_APDUCommand.LenDataIO];
			
			//// Comando solo ACK
			bFirst= true;
			lPos= 0;
			lInitPos=_APDUCommand.LenDataIO;
			// bFirst forces one transmission even when LenDataIO is 0, so a command that expects
			// only the status words is still sent.
			while (lInitPos> 0 || bFirst)
			{
				bFirst= false;
				
				if (lInitPos> lCnt)
				{
					tAPDU.Len= checked((byte) lCnt);
					
				} else
				{
					tAPDU.Len= checked((byte) lInitPos);
				}
				
				// The first chunk uses the caller's P1/P2; later chunks put the read offset in P1
				// (high byte) and P2 (low byte). With LenDataIO 300 and buffer 128, chunks are 128
				// bytes at the caller's P1/P2, 128 at P1=0 P2=128, and 44 at P1=1 P2=0.
				if (lPos== 0)
				{
					tAPDU.P1= _APDUCommand.P1;
					tAPDU.P2= _APDUCommand.P2;
					
				} else
				{
					////P1-P2 = begin position
	                ////Conversion.Int(n) --> Remueve la parte fraccionaria del número y retorna el valor Int restante
	                ////--1/256 --> 0
	                ////--300/256 --> 1
	                ////--512/256 --> 2 
					lPage= Conversion.Int( lPos / 256);
	
					tAPDU.P1= checked((byte) lPage);
					tAPDU.P2= checked((byte) (lPos- ( lPage* 256)));
				}
				
				// On failure vDataIO keeps whatever chunks were already copied and the error state
				// holds the reason.
				if (this.pTransmitBytes(ref tAPDU, false)== false)
				{
					return;
				}
				
		        System.Array.Copy(tAPDU.vData, 0, _APDUCommand.vDataIO, lPos, tAPDU.Len);
		        lInitPos-= tAPDU.Len;
		        lPos+= tAPDU.Len;
			}
		}
		
		private void pWriteBytes(ref APDUCommand _APDUCommand)
		{
			TransmitComAPDU tAPDU= new TransmitComAPDU();
			tAPDU.CLA= _APDUCommand.CLA;
			tAPDU.INS= _APDUCommand.INS;
			tAPDU.P1= _APDUCommand.P1;
			tAPDU.P2= _APDUCommand.P2;
			// The whole payload goes in one APDU, so LenDataIO must fit in a byte or the checked
			// cast throws.
			tAPDU.Len= checked((byte) _APDUCommand.LenDataIO);
			tAPDU.vData= _APDUCommand.vDataIO;
			
			if (this.pTransmitBytes(ref tAPDU, true)== false)
			{
				return;
			}
			
			// After a successful write the command is reset so it carries no stale payload.
			_APDUCommand.LenDataIO= 0;
			_APDUCommand.vDataIO= new byte[1];
		}
		
		/// <summary>
		/// Frames a short APDU and expects the status words SW1 SW2 at the end of the response. A
		/// write sends CLA INS P1 P2 Lc plus the data and expects 2 bytes; a read with Len 0 sends
		/// only the 4-byte header; a read with Len n adds Le and expects n+2 bytes.
		/// </summary>
		private bool pTransmitBytes(ref TransmitComAPDU tAPDU, bool _WriteData)
		{
			byte nSw1;
			byte nSw2;
			int lCnt;
			int lPos;
			
			////Transmits ComAPDU
			if (_WriteData== true)
			{
				////Mueve datos a escribir en celda 5
				lPos= 5+ tAPDU.Len;
				lCnt= 2;
				
			} else
			{	////Mueve la longitud Le en celda 4
				if (tAPDU.Len== 0)
				{
					lPos= 4;
					lCnt= 2;
					
				} else
				{
					lPos= 5;
					lCnt= tAPDU.Len+ 2;
				}			
			}
			
			byte[] byRecvAPDU;
			byte[] byXmitAPDU= new byte[lPos];
			
			////Copy send APDU 
			byXmitAPDU[0]= tAPDU.CLA;
			byXmitAPDU[1]= tAPDU.INS;
			byXmitAPDU[2]= tAPDU.P1;
			byXmitAPDU[3]= tAPDU.P2;
			if (lPos> 4)
			{
				byXmitAPDU[4]= tAPDU.Len;
			}
			
			if (_WriteData== true)
			{
				for (int i= 0; i< tAPDU.Len; i++)
				{
					byXmitAPDU[5+ i]= tAPDU.vData[i];
				}
			}
			
			//// Recv APDU buffer
			byRecvAPDU= new byte[lCnt];
			
			//// Send APDU and receive
			if (this.m_ReaderCard.TransmitAPDU(byXmitAPDU, lCnt, ref byRecvAPDU)== false)
			{
				this.pSetError(ErrorCodes.ReaderCardError, "SmartReaderCard Error: "+ this.m_ReaderCard.LastErrorMessage+ " ("+ this.m_ReaderCard.LastErrorCode+ ")");
				return false;
			}
			
			////Test if correct data reception
			lCnt= byRecvAPDU.Length;
			if (lCnt< 2)
			{
				this.pSetError(ErrorCodes.ReceptionIncorrectLength, "Incorrect reception bytes.");
				return false;
			}
			
			////Get reception parameters
			nSw1= byRecvAPDU[lCnt- 2];
			nSw2= byRecvAPDU[lCnt- 1];
			
			////Check response APDU
			if (this.pCheckApduError(nSw1, nSw2)== false)
			{
				return false;
			};
			
			////Return Info reception
			
			tAPDU.LenDataOUT= lCnt- 2;
			
			// A read must return exactly the requested number of bytes even when the status is
			// 9000.
			if (_WriteData== false && tAPDU.LenDataOUT!= tAPDU.Len)
			{
				this.pSetError(ErrorCodes.ReceptionIncorrectLength, "Incorrect reception bytes.");
				return false;
			}
				
			if (tAPDU.LenDataOUT> 0)
			{
				//// Almacena bytes recibidos en tAPDU.vData
				tAPDU.vData= new byte[tAPDU.LenDataOUT];
				System.Array.Copy(byRecvAPDU, 0, tAPDU.vData, 0, tAPDU.LenDataOUT);
				
				this.pEventReceive(tAPDU.LenDataOUT);
			} else
			{
				// A one-byte placeholder keeps vData non-null when the response carries no data.
				tAPDU.vData= new byte[1];
			}
			
			return true;
		}

		private bool pCheckApduError(byte nSw1, byte nSw2)
		{
			string sHex;
			string sRetCode;
			
			if (nSw1== fSw1_SuccessOk && nSw2== fSw2_SuccessOk)
			{
				return true;
			}
			
			// Conversion.Hex drops leading zeros, so status 67 00 becomes "67 0", which is why
			// that case label has a single zero.
			sHex= Conversion.Hex(nSw1)+ " "+ Conversion.Hex(nSw2);
			
			sRetCode= "ApduErr:&H"+ sHex+ " ";
			switch (sHex)
			{
				case "67 0":
					sRetCode+= "Length incorrect";
					break;
				   
				case "6A 82":
					sRetCode+= "File not found";
					break;
				   
				case "69 82":
					sRetCode+= "Secure state not correct";
					break;
				   
				default:
					sRetCode+= "Unkown";
					break;
			}

			this.pSetError(ErrorCodes.ErrorAPDU, sRetCode);

			return false;
		}

		
		private struct TransmitComAPDU
		{
			public byte CLA;
			public byte INS;
			public byte P1;
			public byte P2;
			/// <summary>
			/// Len holds Lc for a write or Le for a read; LenDataOUT is the response length without
			/// the two status bytes.
			/// </summary>
			public byte Len;
			public byte[] vData;
			public int LenDataOUT;
		}
		
		private void pSetError(ErrorCodes _ErrorCode, string _ErrorMessage)
		{
			this.m_LastErrorCode= _ErrorCode;
			this.m_LastErrorMessage= _ErrorMessage;
		}
		
		private void pEventReceive(int _Bytes)
		{
            if (OnReceiveBytes != null)
            {
				this.OnReceiveBytes(_Bytes);
			}
		}
	}
}
