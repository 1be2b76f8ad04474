using System.Windows.Forms;

namespace NorleNix
{
	/// <summary>
	/// Base of every controller (HGM4020T, HFC6100LT) and the state the main window shares with
	/// them: language, pending commands, alarm state, the open page and the main window's parts.
	/// </summary>
	public class Common
	{
		/// <summary>0 simplified Chinese, 1 English, 2 traditional Chinese.</summary>
		public enum _Language { 简体中文, English, 繁体中文 }

		public enum _AlarmType { 正常, 警告, 报警, 紧急停机, 市电异常, 断开 }

		/// <summary>Commands the pages and the main window set; the controller's cycle carries them out and clears them.</summary>
		public static class ComCmd
		{
			public static bool RConfig, WConfig, RLCDDisPlay, RModeConfig, ReadMonitorData, ReadJZData, ReadEventLog, ClrEventLog, WritePicture;
			public static int RData, RemoteControl;
			/// <summary>Start address of the calibration/accumulation words to write from JZDataBuf; 0 = none.</summary>
			public static ulong WriteJZData;
		}

		public static _Language Language;
		public static _AlarmType AlarmType = _AlarmType.断开;
		public static string ContrConfigName;
		/// <summary>Coil value the next RemoteControl write sends (&amp;HFF00 on, 0 off).</summary>
		public static ushort RemoteControlValue = 0xFF00;
		public static byte ModAddr = 1;
		public static bool Com_Err, ComData_Err, Com_Hold, Com_Refresh;

		public static Form Frm_MDI;
		/// <summary>The page open in the main window.</summary>
		public static Form fr;
		public static Label TopLabel;
		public static ToolStripProgressBar ProgressBar;

		public virtual void LoadTree(ref TreeView TV) { TV.Nodes.Clear(); }
		public virtual void TreeViewEvents(TreeViewEventArgs e) { }
		public virtual bool SaveFile(string FileName) { return false; }
		public virtual bool LoadFile(string FileName) { return false; }
		public virtual void Main_Cycle() { }
		/// <summary>Restores the default values of every register block (BigConfig.InitValue).</summary>
		public virtual void InitValue() { }
	}
}
