using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
 namespace NorleNix
{

	public class SharedFun
	{
		/// <summary>
		/// The marker values are tested before the signed conversion. Point 1 or 2 divides by 10 or
		/// 100; raw 65516 becomes -20, shown as "-2.0" with Point 1.
		/// </summary>
		public static string GetMonitorValue(ushort monitorValue, int Point = -1)
		{
			string result;
			if (monitorValue == 32767)
			{
				result = "++++";
			}
			else if (monitorValue == 32766)
			{
				result = "####";
			}
			else if (Point == 1)
			{
				result = Strings.Format(SharedFun.Cint16(monitorValue) / 10.0, "0.0");
			}
			else if (Point == 2)
			{
				result = Strings.Format(SharedFun.Cint16(monitorValue) / 100.0, "0.00");
			}
			else
			{
				result = Conversions.ToString(SharedFun.Cint16(monitorValue));
			}
			return result;
		}
	

		/// <summary>
		/// Fahrenheit is 32 + 1.8 × the unscaled Celsius value: raw 25 gives "25°C , 77°F".
		/// </summary>
		public static string GetTempValue(ushort TempValue, byte Flag = 0)
		{
			string result;
			if (Flag == 1)
			{
				result = SharedFun.GetMonitorValue(TempValue, -1) + " °C";
			}
			else if ((SharedFun.GetMonitorValue(TempValue, -1) == "++++") | (SharedFun.GetMonitorValue(TempValue, -1) == "####"))
			{
				result = SharedFun.GetMonitorValue(TempValue, -1) + "°C" + " , " + SharedFun.GetMonitorValue(TempValue, -1) + "°F";
			}
			else
			{
				result = SharedFun.GetMonitorValue(TempValue, -1) + "°C" + " , " + Strings.Format(32.0 + SharedFun.Cint16(TempValue) * 1.8, "###") + "°F";
			}
			return result;
		}

		/// <summary>
		/// Bar is kPa/100 and psi is kPa × 0.145: raw 250 gives "250kPa , 2.50 Bar , 36.25 Psi".
		/// </summary>
		public static string GetPressValue(ushort PressValue, byte Flag = 0)
		{
			string[] parts;
			string result;
			if (Flag == 1)
			{
				result = SharedFun.GetMonitorValue(PressValue, -1) + " kPa";
			}
			else if ((SharedFun.GetMonitorValue(PressValue, -1) == "++++") | (SharedFun.GetMonitorValue(PressValue, -1) == "####"))
			{
				parts = new string[]
				{
					SharedFun.GetMonitorValue(PressValue, -1),
					"kPa , ",
					SharedFun.GetMonitorValue(PressValue, -1),
					" Bar , ",
					SharedFun.GetMonitorValue(PressValue, -1),
					" Psi"
				};
				result = string.Concat(parts);
			}
			else
			{
				parts = new string[]
				{
					SharedFun.GetMonitorValue(PressValue, -1),
					"kPa , ",
					Strings.Format(SharedFun.Cint16(PressValue) / 100.0, "0.00"),
					" Bar , ",
					Strings.Format(SharedFun.Cint16(PressValue) * 0.145, "0.00"),
					" Psi"
				};
				result = string.Concat(parts);
			}
			return result;
		}
	
		public static string GetLevelValue(ushort LevelValue)
		{
			return SharedFun.GetMonitorValue(LevelValue, -1) + " %";
		}

		/// <summary>
		/// Two's-complement reinterpretation: 65535 becomes -1 and 32768 becomes -32768.
		/// </summary>
		public static short Cint16(ushort Data)
		{
			short result;
			if (Data < 32768)
			{
				result = checked((short)Data);
			}
			else
			{
				result = checked((short)(Data - 65536));
			}
			return result;
		}
	
		
		/// <summary>
		/// Inverse of Cint16: -1 becomes 65535.
		/// </summary>
		public static ushort Cuint16(short Data)
		{
			ushort result;
			if (Data < 0)
			{
				result = checked((ushort)(65536 + Data));
			}
			else
			{
				result = checked((ushort)Data);
			}
			return result;
		}
	
		
		/// <summary>
		/// 4294967295 becomes -1.
		/// </summary>
		public static int Cint32(uint Data)
		{
			int result;
			if (Data < 2147483648U)
			{
				result = checked((int)Data);
			}
			else
			{
				result = checked((int)(Data - 4294967296L));
			}
			return result;
		}
	
		
		/// <summary>
		/// -1 becomes 4294967295 through the double sum.
		/// </summary>
		public static uint CUint32(int Data)
		{
			uint result;
			if (Data < 0)
			{
				result = checked((uint)Math.Round(4294967296.0 + Data));
			}
			else
			{
				result = checked((uint)Data);
			}
			return result;
		}
	
		/// <summary>
		/// When H16 is 0x8000 or above, the shift yields a negative int, so 0xFFFF,0xFFFF shows
		/// "-1". 0x7FFF,0xFFFF is 2147483647, shown as "++++" unless OnlyValue.
		/// </summary>
		public static string CU16toInt32(ushort H16, ushort L16, bool OnlyValue = false)
		{
			string result;
			if ((checked(((int)H16 << 16) + L16) == 2147483647) && !OnlyValue)
			{
				result = "++++";
			}
			else if ((checked(((int)H16 << 16) + L16) == 2147483646) && !OnlyValue)
			{
				result = "####";
			}
			else
			{
				result = Conversions.ToString(checked(((int)H16 << 16) + L16));
			}
			return result;
		}
	
		/// <summary>
		/// H16 1 and L16 2 give 65538.
		/// </summary>
		public static uint CU16toU32(ushort H16, ushort L16)
		{
			return checked(((uint)H16 << 16) + L16);
		}
	
		/// <summary>
		/// A null array or an out-of-range index falls into the catch and yields "******".
		/// </summary>
		public static string GetLanString(ushort Index, string[] Str_C, string[] Str_TW, string[] Str_E)
		{
			string result;
			try
			{
				if (Common.Language == Common._Language.简体中文)
				{
					result = Str_C[Index];
				}
				else if (Common.Language == Common._Language.繁体中文)
				{
					result = Str_TW[Index];
				}
				else
				{
					result = Str_E[Index];
				}
			}
			catch (Exception)
			{
				result = "******";
			}
			return result;
		}
	
		/// <summary>
		/// Bit 0 is the least significant, and d1 is masked to 0-7: D 0x05 with d1 2 is true.
		/// </summary>
		public static bool BitByteN(byte D, ushort d1)
		{
			return (D >> (d1 & 7) & 1) == 1;
		}
	
	
		/// <summary>
		/// d1 is masked to 0-15, so d1 17 tests bit 1.
		/// </summary>
		public static bool BitUshortN(ushort D, ushort d1)
		{
			return (D >> (d1 & 15) & 1) == 1;
		}
	
		
		/// <summary>
		/// Every byte becomes two uppercase digits preceded by a space: {0x0A, 0xFF} gives " 0A
		/// FF". Null or empty input gives "".
		/// </summary>
		public static string ByteArray2HexString(byte[] data)
		{
			string hex = "";
			string byteHex = "";
			if (data != null && data.Length > 0)
			{
				for (int i = 0; i < data.Length; i++)
				{
					byteHex = Conversion.Hex(data[i]);
					if (byteHex.Length == 1)
					{
						byteHex = "0" + byteHex;
					}
					hex = hex + " " + byteHex;
				}
			}
			return hex;
		}
	}
}
