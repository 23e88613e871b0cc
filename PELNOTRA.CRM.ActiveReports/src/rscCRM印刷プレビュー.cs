using System.Drawing;

namespace PELNOTRA.CRM.ActiveReports.My.Resources
{
	/// <summary>
	/// Icons of the preview dialog's added toolbar buttons: blank 16x16 placeholders.
	/// </summary>
	internal static class rscCRM印刷プレビュー
	{
		internal static Icon icon_printer { get { return Blank(); } }

		internal static Icon icon_close { get { return Blank(); } }

		private static Icon Blank()
		{
			using (var bmp = new Bitmap(16, 16))
			{
				return Icon.FromHandle(bmp.GetHicon());
			}
		}
	}
}
