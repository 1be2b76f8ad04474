/*
 * Builds 12-byte Modbus TCP request frames and exchanges them with one device over a single
 * socket, either synchronously (WriteSyncData then ReadSyncData) or asynchronously
 * (WriteAsyncData, whose reply is completed in OnReceive). Connect starts a background connect,
 * and its outcome is reported to OnReturnInfo subscribers as an InfoNum code, as are later send
 * and read failures. The request held in write_data sets the expected reply length, data offset
 * and data length, which both read paths use to size the buffer and copy out the payload.
 * Asynchronous callers poll ReadSuccess, then DataSuccess and ReadData. The DEBUG define keeps the
 * Debug.Print traces compiled in.
 */
#define DEBUG
using System;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
 namespace NorleNix
{

	/// <summary>
	/// Modbus TCP client over one socket. Connect is asynchronous and reports results through
	/// OnReturnInfo; the read and write paths share write_data and the reply layout fields, so only
	/// one request may be outstanding at a time.
	/// </summary>
	public class ModbusTCP
	{
		/// <summary>
		/// Status codes passed to OnReturnInfo as the byte ErrorNum argument.
		/// </summary>
		public enum InfoNum
		{
			Ok_Connect,
			Err_IP,
			Err_ConTimeout,
			Err_ConErr,
			Err_SendFail,
			Err_ReadFail
		}
	
		/// <summary>
		/// id and funNum identify the request where known; 255 is passed when the callback has no
		/// request to name.
		/// </summary>
		public delegate void ReturnInfo(ushort id, byte funNum, byte ErrorNum);

		public event ReturnInfo OnReturnInfo;
	
		/// <summary>
		/// The layout defaults describe a one-register read reply until a request sets them.
		/// </summary>
		public ModbusTCP(string ip, ushort port)
		{
			this._connected = false;
			this.tcpSyncClBuffer = new byte[257];
			this.ReadByteLen = 2;
			this.StartByte = 9;
			this.DataByteLen = 2;
			this.AsynConnecting = false;
			this.ReadSuccess = (this.DataSuccess = false);
			this.RecTimes = 0;
			this._ip = ip;
			this._port = port;
		}
	
		/// <summary>
		/// Returns false on every path, including a connect that is started; success arrives later
		/// as Ok_Connect through OnReturnInfo.
		/// </summary>
		public bool Connect()
		{
			bool result = false;
			try
			{
				System.Net.IPAddress ipaddress;
				if (!System.Net.IPAddress.TryParse(this._ip, out ipaddress))
				{
					// Only dotted IP text is accepted and host names are rejected.
					this.CallReturnInfo(255, 255, (byte)InfoNum.Err_IP);
					return false;
				}

				// Any earlier socket is closed so a reconnect never leaves two live sockets.
				if (this.tcpAsyCl != null)
				{
					this.tcpAsyCl.Close();
				}
				this.tcpAsyCl = new System.Net.Sockets.Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp);

				// Both timeouts use the shared static value in milliseconds and apply to the
				// synchronous Send and Receive calls only.
				this.tcpAsyCl.SetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.SendTimeout, ModbusTCP._timeout);

				this.tcpAsyCl.SetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.ReceiveTimeout, ModbusTCP._timeout);

				System.Net.IPEndPoint ipendPoint = new System.Net.IPEndPoint(ipaddress, this._port);
				this.AsynConnecting = true;
				// The socket travels as the async state so the callback checks the exact socket
				// this call created.
				this.tcpAsyCl.BeginConnect(ipendPoint, new System.AsyncCallback(this.ConnectCallback), this.tcpAsyCl);

			}
			catch (System.Exception)
			{
				this._connected = false;
				result = false;

			}
			return result;
		}
	
		
		/// <summary>
		/// Runs on a thread-pool thread, so OnReturnInfo handlers may be invoked off the caller's
		/// thread.
		/// </summary>
		private void ConnectCallback(IAsyncResult ar)
		{
			this.AsynConnecting = false;
			System.Net.Sockets.Socket socket = (System.Net.Sockets.Socket)ar.AsyncState;
			// EndConnect would throw on failure, so Connected is checked first to pick the
			// reported code.
			if (socket.Connected)
			{
				this.CallReturnInfo(255, 255, (byte)InfoNum.Ok_Connect);
				socket.EndConnect(ar);
			}
			else
			{
				// The failed EndConnect still completes the async operation; its exception is
				// swallowed.
				this.CallReturnInfo(1, 255, (byte)InfoNum.Err_ConErr);
				try
				{
					if (socket != null)
					{
						socket.EndConnect(ar);
					}
				}
				catch (System.Exception)
				{
				}
			}
		}
	
		protected virtual void CallReturnInfo(ushort id, byte funNum, byte InfoNum)
		{
			// The delegate is copied to a local so an unsubscribe between the null test and the
			// call cannot cause a null invoke.
			ReturnInfo onReturnInfo = OnReturnInfo;
			if (onReturnInfo != null)
			{
				onReturnInfo(id, funNum, InfoNum);
			}
		}
	
		/// <summary>
		/// Frame layout: transaction id (0-1), protocol id 0 (2-3), length 6 for the six bytes that
		/// follow (4-5), unit 0, function, address, count or value. Example: id 3, address 0x0102,
		/// length 10 gives 00 03 00 00 00 06 00 03 01 02 00 0A.
		/// </summary>
		private byte[] CreateReadHeader(ushort id, ushort startAddress, ushort length, byte FunNum)
		{
			byte[] header = new byte[12];
			header[0] = (byte)(id >> 8);
			header[1] = (byte)(id & 255);
			header[2] = 0;
			header[3] = 0;
			header[4] = 0;
			header[5] = 6;
			header[6] = 0;
			header[7] = FunNum;
			header[8] = (byte)(startAddress >> 8);
			header[9] = (byte)(startAddress & 255);
			header[10] = (byte)(length >> 8);
			header[11] = (byte)(length & 255);
			return header;
		}
	
		/// <summary>
		/// Only sends; ReadSyncData must follow, since it reads this request from write_data to
		/// size the reply.
		/// </summary>
		public bool WriteSyncData(ushort startAddress, ushort length, byte FunNum)
		{
			bool result;
			if ((this.tcpAsyCl != null) && this.tcpAsyCl.Connected)
			{
				// The function code also serves as the transaction id, so replies are told apart
				// by function, not by sequence.
				this.write_data = this.CreateReadHeader(FunNum, startAddress, length, FunNum);
				try
				{
					this.tcpAsyCl.Send(this.write_data, this.write_data.Length, System.Net.Sockets.SocketFlags.None);
					result = true;
				}
				catch (System.Exception)
				{
					result = false;
					this.CallReturnInfo(FunNum, FunNum, (byte)InfoNum.Err_SendFail);
				}
			}
			else
			{
				this._connected = false;
				result = false;
				this.CallReturnInfo(2, FunNum, (byte)InfoNum.Err_ConErr);
			}
			return result;
		}
	
		/// <summary>
		/// write_data must already hold a request; before any write it is null and the index below
		/// throws outside the try.
		/// </summary>
		public bool ReadSyncData(ref byte[] inData)
		{
			// Cases by function code: 0 is function 3, 3 is function 6 and 2 is function 5;
			// functions 1 and 4 take the default register sizing.
			byte funCode = this.write_data[7];
			switch (funCode - 3)
			{
				case 0:
					// Read reply length is 9 header bytes plus 2 per register, e.g. 10 registers
					// gives 29 bytes. Only the low count byte is used.
					this.ReadByteLen = checked((ushort)(this.write_data[11] * 2 + 9));
					this.StartByte = 9;
					this.DataByteLen = checked((ushort)(this.write_data[11] * 2));
					break;
				// Functions 5 and 6 echo the 12-byte request, so the two data bytes sit at offsets
				// 10-11.
				case 3:
					this.ReadByteLen = 12;
					this.StartByte = 10;
					this.DataByteLen = 2;
					break;
				case 2:
					this.ReadByteLen = 12;
					this.StartByte = 10;
					this.DataByteLen = 2;
					break;
				default:
					this.ReadByteLen = checked((ushort)(this.write_data[11] * 2 + 9));
					this.StartByte = 9;
					this.DataByteLen = checked((ushort)(this.write_data[11] * 2));
					break;
			}
			bool result;
			if ((this.tcpAsyCl != null) && this.tcpAsyCl.Connected)
			{
				try
				{
					// A receive timeout raises an exception here and is reported as Err_ReadFail.
					this.tcpSyncClBuffer = new byte[this.ReadByteLen];
					// A single Receive can return fewer bytes than requested, so it is repeated until
					// the whole reply has arrived; a closed link ends in the catch below.
					int received = 0;
					while (received < this.tcpSyncClBuffer.Length)
					{
						int count = this.tcpAsyCl.Receive(this.tcpSyncClBuffer, received, this.tcpSyncClBuffer.Length - received, System.Net.Sockets.SocketFlags.None);
						if (count == 0)
						{
							throw new System.IO.EndOfStreamException();
						}
						received += count;
					}
					// inData is replaced with a new array holding only the payload, not the
					// header.
					inData = new byte[this.DataByteLen];
					System.Array.Copy(this.tcpSyncClBuffer, this.StartByte, inData, 0, inData.Length);
					result = true;
				}
				catch (System.Exception)
				{
					result = false;
					this.CallReturnInfo(this.write_data[7], this.write_data[7], (byte)InfoNum.Err_ReadFail);

				}
			}
			else
			{
				this._connected = false;
				result = false;
				this.CallReturnInfo(33, this.write_data[7], (byte)InfoNum.Err_ConErr);
			}
			return result;
		}
	
		/// <summary>
		/// Does nothing when not connected. Clears ReadSuccess first so a poller cannot see the
		/// previous reply's flag.
		/// </summary>
		public void WriteAsyncData(ushort startAddress, ushort length, byte FunNum)
		{
			this.ReadSuccess = false;
			uint startAddr;
			uint regCount;
			int available;
			byte[] discarded;
			int i;
			if ((this.tcpAsyCl != null) && this.tcpAsyCl.Connected)
			{
				this.write_data = this.CreateReadHeader(FunNum, startAddress, length, FunNum);
				try
				{
					// The address and count are reassembled only for the trace line.
					startAddr = this.write_data[8];
					startAddr <<= 8;
					startAddr = checked(startAddr + this.write_data[9]);
					regCount = this.write_data[10];
					regCount <<= 8;
					regCount = checked(regCount + this.write_data[11]);
					// Bytes left from earlier replies are drained so they are not taken as the
					// answer to this request.
					while (this.tcpAsyCl.Available > 0)
					{
						available = this.tcpAsyCl.Available;
						discarded = new byte[available];
						this.tcpAsyCl.Receive(discarded);
						Debug.Print(Strings.Format(DateAndTime.Now, "yyyy-MM-dd HH:mm:ss.fff") + "TCP清缓存 Availableint " + Conversions.ToString(available) + " 被清除数据为" + SharedFun.ByteArray2HexString(discarded));
					}
					Debug.Print(Strings.Format(DateAndTime.Now, "yyyy-MM-dd HH:mm:ss.fff") + "TCP发送数据 tcpAsyCl.Available " + Conversions.ToString(this.tcpAsyCl.Available) + " " + SharedFun.ByteArray2HexString(this.write_data) + " 起始地址" + Conversions.ToString(startAddr) + " 长度" + Conversions.ToString(regCount));
					this.tcpAsyCl.BeginSend(this.write_data, 0, this.write_data.Length, System.Net.Sockets.SocketFlags.None, new System.AsyncCallback(this.OnSend), null);
					byte funCode = this.write_data[7];
					switch (funCode - 3)
					{
					// Function 1 packs one coil per bit: 10 coils gives (10+7)/8 = 2 data bytes
					// and an 11-byte reply.
					case -2:
						// Function 1: one bit per coil, ceil(n/8) data bytes.
						this.ReadByteLen = checked((ushort)((this.write_data[11] + 7) / 8 + 9));
						this.StartByte = 9;
						this.DataByteLen = checked((ushort)((this.write_data[11] + 7) / 8));
						break;
					case 0:
						this.ReadByteLen = checked((ushort)(this.write_data[11] * 2 + 9));
						this.StartByte = 9;
						this.DataByteLen = checked((ushort)(this.write_data[11] * 2));
						break;
					case 3:
						this.ReadByteLen = 12;
						this.StartByte = 10;
						this.DataByteLen = 2;
						break;
					case 2:
						this.ReadByteLen = 12;
						this.StartByte = 10;
						this.DataByteLen = 2;
						break;
					default:
						this.ReadByteLen = checked((ushort)(this.write_data[11] * 2 + 9));
						this.StartByte = 9;
						this.DataByteLen = checked((ushort)(this.write_data[11] * 2));
						break;
					}
					
					// The zeroed header lets OnReceive detect a buffer that no reply filled.
					this.tcpSyncClBuffer = new byte[this.ReadByteLen];
					i = 0;
					while (i <= this.ReadByteLen - 1)
					{
						this.tcpSyncClBuffer[i] = 0;
						i = checked(i + 1);
					}
					// Reply state is reset before BeginReceive, because OnReceive accumulates
					// RecBytes across its chained calls.
					this.DataSuccess = false;
					this.RecTimes = 0;
					this.RecBytes = 0;
					this.tcpAsyCl.BeginReceive(this.tcpSyncClBuffer, 0, this.tcpSyncClBuffer.Length, System.Net.Sockets.SocketFlags.None, new System.AsyncCallback(this.OnReceive), this.tcpAsyCl);
				}
				catch (System.Exception)
				{
					// A dropped link triggers an asynchronous reconnect; this request is not
					// resent.
					if (!this.tcpAsyCl.Connected)
					{
						Debug.Print(Strings.Format(DateAndTime.Now, "yyyy-MM-dd HH:mm:ss.fff") + "重新链接TCP");
						this.Connect();
					}
					else
					{
						this.CallReturnInfo(255, FunNum, (byte)InfoNum.Err_SendFail);
					}
				}
			}
		}

		/// <summary>
		/// A failed EndSend leaves sent at 0, which is reported as Err_SendFail.
		/// </summary>
		private void OnSend(IAsyncResult result)
		{
			int sent = 0;
			try
			{
				sent = this.tcpAsyCl.EndSend(result);
			}
			catch (System.Exception)
			{
			}
			if (!result.IsCompleted | sent == 0)
			{
				this.CallReturnInfo(255, 255, (byte)InfoNum.Err_SendFail);
			}
		}
	
		/// <summary>
		/// Finishes an asynchronous read. ReadData and both flags are only meaningful once
		/// ReadSuccess is true.
		/// </summary>
		private void OnReceive(IAsyncResult result)
		{
			System.Net.Sockets.Socket socket = (System.Net.Sockets.Socket)result.AsyncState;
			int received = 0;
			try
			{
				received = socket.EndReceive(result);
				// RecBytes is the write offset into tcpSyncClBuffer for the next chained receive.
				this.RecBytes += received;
				// A reply that came in part is received on into the rest of the buffer, unless its
				// header already shows an exception reply (function code with bit 7 set).
				if (received > 0 && this.RecBytes < this.ReadByteLen && (this.RecBytes < 9 || this.tcpSyncClBuffer[7] < 128))
				{
					socket.BeginReceive(this.tcpSyncClBuffer, this.RecBytes, this.ReadByteLen - this.RecBytes, System.Net.Sockets.SocketFlags.None, new System.AsyncCallback(this.OnReceive), socket);
					return;
				}
			}
			catch (System.Exception)
			{
				received = 0;
			}
			// A closed connection (0 bytes) or a receive exception marks the read failed.
			if (!result.IsCompleted | received == 0)
			{
				this.ReadSuccess = false;
				this.CallReturnInfo(255, 255, (byte)InfoNum.Err_ReadFail);
			}
			else
			{
				this.ReadData = new byte[this.DataByteLen];
				System.Array.Copy(this.tcpSyncClBuffer, this.StartByte, this.ReadData, 0, this.ReadData.Length);
				try
				{
					// A header still all zero means no valid reply landed, since a real reply
					// always has a nonzero length field.
					if ((this.tcpSyncClBuffer[0] == 0) & (this.tcpSyncClBuffer[1] == 0) & (this.tcpSyncClBuffer[2] == 0) & (this.tcpSyncClBuffer[3] == 0) & (this.tcpSyncClBuffer[4] == 0) & (this.tcpSyncClBuffer[5] == 0))
					{
						this.DataSuccess = false;
					}
					else if (((this.write_data[7] == 4) | (this.write_data[7] == 3)) && unchecked((this.tcpSyncClBuffer[8] == checked(this.write_data[11] * 2)) & (this.tcpSyncClBuffer[5] == checked(this.write_data[11] * 2 + 3))))
					{
						// Functions 3 and 4 are accepted when the byte count is 2n and the length
						// field is 2n+3; for 10 registers that is 20 and 23.
						this.DataSuccess = true;
					}
					else if ((((((((((((this.write_data[7] == 5) & (this.tcpSyncClBuffer[0] == this.write_data[0])) & (this.tcpSyncClBuffer[1] == this.write_data[1])) & (this.tcpSyncClBuffer[2] == this.write_data[2])) & (this.tcpSyncClBuffer[3] == this.write_data[3])) & (this.tcpSyncClBuffer[4] == this.write_data[4])) & (this.tcpSyncClBuffer[5] == this.write_data[5])) & (this.tcpSyncClBuffer[6] == this.write_data[6])) & (this.tcpSyncClBuffer[7] == this.write_data[7])) & (this.tcpSyncClBuffer[8] == this.write_data[8])) & (this.tcpSyncClBuffer[9] == this.write_data[9])) & (this.tcpSyncClBuffer[10] == this.write_data[10]))
					{
						// A function 5 reply must match the request in bytes 0-10.
						this.DataSuccess = true;
					}
					else if (((((((((((((this.write_data[7] == 6) & (this.tcpSyncClBuffer[0] == this.write_data[0])) & (this.tcpSyncClBuffer[1] == this.write_data[1])) & (this.tcpSyncClBuffer[2] == this.write_data[2])) & (this.tcpSyncClBuffer[3] == this.write_data[3])) & (this.tcpSyncClBuffer[4] == this.write_data[4])) & (this.tcpSyncClBuffer[5] == this.write_data[5])) & (this.tcpSyncClBuffer[6] == this.write_data[6])) & (this.tcpSyncClBuffer[7] == this.write_data[7])) & (this.tcpSyncClBuffer[8] == this.write_data[8])) & (this.tcpSyncClBuffer[9] == this.write_data[9])) & (this.tcpSyncClBuffer[10] == this.write_data[10])) & (this.tcpSyncClBuffer[11] == this.write_data[11]))
					{
						// A function 6 reply must echo all 12 request bytes.
						this.DataSuccess = true;
					}
					else
					{
						this.DataSuccess = false;
					}
	
				}
				catch (System.Exception)
				{
				}
				
				if (this.DataSuccess)
				{
					Debug.Print("是合法数据############");
				}
				else
				{
					Debug.Print(Strings.Format(DateAndTime.Now, "yyyy-MM-dd HH:mm:ss.fff") + "OnReceive TCP收到数据:" + SharedFun.ByteArray2HexString(this.tcpSyncClBuffer));
					Debug.Print("是非法数据!!!!!!!!!!!!!!!################################################");
				}
				// Set even when validation failed, so callers must test DataSuccess as well.
				this.ReadSuccess = true;
			}
		}
	
		public void DisConnect()
		{
			this.Dispose();
		}
	
		/// <summary>
		/// Shuts down only a connected socket, then always closes it and clears the reference so
		/// Connected reads false.
		/// </summary>
		protected void Dispose()
		{
			if (this.tcpAsyCl != null)
			{
				if (this.tcpAsyCl.Connected)
				{
					try
					{
						this.tcpAsyCl.Shutdown(System.Net.Sockets.SocketShutdown.Both);
					}
					catch (System.Exception)
					{
					}
				}
				this.tcpAsyCl.Close();
				this.tcpAsyCl = null;
			}
		}
	
		/// <summary>
		/// The single socket shared by the synchronous and asynchronous paths.
		/// </summary>
		private Socket tcpAsyCl;
		private bool _connected;
		private string _ip;
		private ushort _port;
		/// <summary>
		/// The last request sent; both read paths derive the reply layout from it.
		/// </summary>
		private byte[] write_data;
		private byte[] tcpSyncClBuffer;
		/// <summary>
		/// Expected reply length in bytes, payload offset in the reply, and payload length.
		/// </summary>
		private ushort ReadByteLen;
		private byte StartByte;
		private ushort DataByteLen;
		public bool AsynConnecting;
		public byte[] ReadData;
		public bool ReadSuccess;
		public bool DataSuccess;
		public byte RecTimes;
		private int RecBytes;
	
		/// <summary>
		/// Static, so it is shared by every instance and only affects sockets created by later
		/// Connect calls.
		/// </summary>
		private static ushort _timeout;
		public bool Connected
		{
			get
			{
				return this.tcpAsyCl != null ? this.tcpAsyCl.Connected : false;
			}
		}

		/// <summary>
		/// Setting this on one instance changes the timeout for all instances.
		/// </summary>
		public ushort Timeout
		{
			set {
				NorleNix.ModbusTCP._timeout = value;
			}
			get {
				return NorleNix.ModbusTCP._timeout;
			}
		}

		/// <summary>
		/// Default timeout of 1000 milliseconds.
		/// </summary>
		static ModbusTCP()
		{
			NorleNix.ModbusTCP._timeout = 1000;
	
		}
	}
}
