/*
 * Pairs display text with a long value; ToString returns the text, so a list control showing the
 * object displays Text while callers read Value.
 */
namespace PELNOTRA.CRM.ActiveReports
{
	public class ListItem
	{
	private string m_Text = string.Empty;
		public string Text {
			get { return m_Text; }
			set { m_Text = value; }
		}

		private long m_Value = 0L;
		public long Value {
			get { return m_Value; }
			set { m_Value = value; }
		}
		public override string ToString()
		{
			return m_Text;
		}
		public ListItem() : base()
		{
			m_Text = string.Empty;
			m_Value = 0L;
		}
		public ListItem(string text, long value) : base()
		{
			m_Text = text;
			m_Value = value;
		}
	}
}
