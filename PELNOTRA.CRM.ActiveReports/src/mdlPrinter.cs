/*
 * Gathers printer details and shows a printer's driver properties dialog through WMI, winspool and
 * kernel32 calls. Get_PrinterInfo enumerates Win32_Printer and returns name, port and an online
 * state. ShowPrinterProperties takes the DEVMODE of either the supplied report document or a
 * shared static PrintDocument. It opens the printer, lets the user edit the settings in the driver
 * dialog and, on OK, writes them back into that same source. Because _PD is static, settings
 * chosen without a document carry over to later calls that also pass none.
 */
using DataDynamics.ActiveReports.Document;
using System;
using System.Management;
using System.Runtime.InteropServices;
using Drawing = System.Drawing;
using System.Drawing.Printing;
using Microsoft.VisualBasic;
namespace PELNOTRA.CRM.ActiveReports
{
	//'印刷機能　モジュール
	internal sealed class mdlPrinter
	{

		//プリンター情報一時格納用構造体
		internal struct TYP_PRINT
		{
			public string str状態;
			public string str場所;
			public string str種類;
		}

		//プリンター情報を取得する
		internal static TYP_PRINT Get_PrinterInfo(string strPrinter = "")
		{
			// With no printers installed every field stays null.
			TYP_PRINT udt情報 = new TYP_PRINT();
			//初期化
			ManagementObjectSearcher mos;
			mos = new ManagementObjectSearcher("Select * from Win32_Printer");

			// Each printer overwrites all three fields, so when none matches strPrinter, including
			// the default empty name, the last printer enumerated is returned.
			foreach (ManagementObject mo in mos.Get())
			{
				udt情報.str種類 = mo["Name"].ToString();
				udt情報.str場所 = mo["PortName"].ToString();
				if (Convert.ToBoolean(mo["WorkOffline"]))
				{
					udt情報.str状態 = "オフライン";
				}
				else
				{
					udt情報.str状態 = "準備完了";
				}
				// Exact ordinal comparison, so names differing only in case do not match.
				if (string.CompareOrdinal(udt情報.str種類, strPrinter) == 0)
				{
					break;
				}
			}
			return udt情報;
		}


		//プリンター情報
		[DllImport("winspool.drv", EntryPoint = "OpenPrinter", SetLastError = true, CharSet = CharSet.Auto, ExactSpelling = false, CallingConvention = CallingConvention.StdCall)]
		internal static extern bool OpenPrinter(string pPrinterName, ref System.IntPtr hPrinter, System.IntPtr pDefault);
		[DllImport("winspool.drv", EntryPoint = "ClosePrinter", SetLastError = true, CharSet = CharSet.Auto, ExactSpelling = false, CallingConvention = CallingConvention.StdCall)]
		internal static extern bool ClosePrinter(System.IntPtr hPrinter);
		[DllImport("winspool.drv", EntryPoint = "GetPrinter", SetLastError = true, CharSet = CharSet.Auto, ExactSpelling = false, CallingConvention = CallingConvention.StdCall)]
		internal static extern bool GetPrinter(System.IntPtr hPrinter, int dwLevel, System.IntPtr pPrinter, int cbBuf, ref int pcbNeeded);
		[DllImport("winspool.drv", EntryPoint = "DocumentProperties", SetLastError = true, CharSet = CharSet.Auto, ExactSpelling = false, CallingConvention = CallingConvention.StdCall)]
		private static extern int DocumentProperties(System.IntPtr hwnd, System.IntPtr hPrinter, [MarshalAs(UnmanagedType.LPTStr)] string pDeviceNameg, System.IntPtr pDevModeOutput, System.IntPtr pDevModeInput, int fMode);
		[DllImport("kernel32", EntryPoint = "GlobalLock", SetLastError = true, CharSet = CharSet.Auto)]
		private static extern System.IntPtr GlobalLock(System.IntPtr hmem);
		[DllImport("kernel32", EntryPoint = "GlobalFree", SetLastError = true, CharSet = CharSet.Auto)]
		private static extern int GlobalFree(System.IntPtr hmem);
		[DllImport("kernel32", EntryPoint = "GlobalUnlock", SetLastError = true, CharSet = CharSet.Auto)]
		private static extern int GlobalUnlock(System.IntPtr hMem);

		private const short DM_OUT_BUFFER = 2;
		const short DM_PROMPT = 4;
		const short DM_IN_PROMPT = 4;
		const short DM_IN_BUFFER = 8;

		/// <summary>
		/// Lives for the whole process and is used whenever no document is passed, so its settings
		/// persist between calls.
		/// </summary>
		private static PrintDocument _PD = new PrintDocument();
		private static Document _PDAR;

		internal static int ShowPrinterProperties(System.IntPtr hwnd, [Optional()] [DefaultParameterValue(null)] ref Document arDoc)
		{
			//プリンターのプロパティを表示する

			System.IntPtr hPrinter = IntPtr.Zero;
			System.IntPtr hDevModeInOut;
			//出力済みDevMode構造体
			System.IntPtr hDevModeInEdit;
			int ret;
			// 複写あり is true when a document is passed; its printer name and DEVMODE are then used
			// instead of _PD's.
			bool 複写あり = !(arDoc == null);
			string strPrinter = "";

			if (複写あり)
			{
				_PDAR = arDoc;
				strPrinter = _PDAR.Printer.PrinterName;
				// Two separate DEVMODE copies are taken: one is the dialog's input, the other
				// receives its result.
				hDevModeInEdit = _PDAR.Printer.PrinterSettings.GetHdevmode(_PDAR.Printer.DefaultPageSettings);
				hDevModeInOut = _PDAR.Printer.PrinterSettings.GetHdevmode(_PDAR.Printer.DefaultPageSettings);
			}
			else
			{
				strPrinter = _PD.PrinterSettings.PrinterName;
				hDevModeInEdit = _PD.PrinterSettings.GetHdevmode(_PD.PrinterSettings.DefaultPageSettings);
				hDevModeInOut = _PD.PrinterSettings.GetHdevmode(_PD.PrinterSettings.DefaultPageSettings);
			}
			var DevModeInEdit = GlobalLock(hDevModeInEdit);
			var DevModeInOut = GlobalLock(hDevModeInOut);

			try
			{
				// ret becomes -1 when OpenPrinter succeeds and 0 when it fails, so only a failed
				// open or a zero handle returns 0 here.
				ret = 0 - (OpenPrinter(strPrinter, ref hPrinter, default(IntPtr)) == true ? 1 : 0);
				if (ret == 0 | hPrinter.Equals(IntPtr.Zero))
				{
					return 0;
				}
				// fMode is 8 + 2 + 4 = 14: read DevModeInEdit, write DevModeInOut and prompt with
				// the driver dialog; the call returns 1 (IDOK) when the user accepts.
				ret = DocumentProperties(hwnd, hPrinter, strPrinter, DevModeInOut, DevModeInEdit, DM_IN_BUFFER + DM_OUT_BUFFER + DM_IN_PROMPT);

				//出力済みDevMode構造体が空の場合出力しない
				if (hDevModeInOut.Equals(IntPtr.Zero))
				{
					return 0;
				}

				//プリンタ情報を印刷ドキュメントに設定
				if (ret == 1)
				{
					if (複写あり)
					{
						_PDAR.Printer.PrinterSettings.SetHdevmode(hDevModeInOut);
						// _PDAR refers to the same document as arDoc, so the edited DEVMODE
						// reaches the document's default page settings through this assignment.
						arDoc.Printer.DefaultPageSettings = _PDAR.Printer.PrinterSettings.DefaultPageSettings; //余白関連の設定のコピー（余白以外の設定もコピー）
					}
					else
					{
						_PD.PrinterSettings.SetHdevmode(hDevModeInOut);
					}
				}
				return ret;
			}
			catch(Exception ex)
			{
				return 0;
			}
			finally
			{
				// Both DEVMODE blocks come from GetHdevmode, which leaves freeing them to the
				// caller, so each is unlocked and freed on every exit path.
				GlobalUnlock(hDevModeInEdit);
				GlobalFree(hDevModeInEdit);
				GlobalUnlock(hDevModeInOut);
				GlobalFree(hDevModeInOut);
				// The printer handle is closed only when OpenPrinter produced one.
				if (!hPrinter.Equals(IntPtr.Zero))
				{
					ClosePrinter(hPrinter);
				}
			}
		}
	}
}
