namespace Bradaza.Html
{
	/// <summary>
	/// The kind of element that a chart reports.
	/// </summary>
	public enum HTMLElemntType
	{
		/// <summary>Hover text (a string).</summary>
		Text,
		/// <summary>A planet.</summary>
		ClickPianeta,
		/// <summary>A sign.</summary>
		ClickSegno,
		/// <summary>A house.</summary>
		ClickHouse,
		/// <summary>An aspect.</summary>
		ClickAspect,
		/// <summary>A List(Of HTMLElement).</summary>
		VariosType,
		/// <summary>Hover text, as Text.</summary>
		Testo = Text
	}

	public delegate void HTMLClickEventHandler(HTMLElement e);

	/// <summary>
	/// A control that reports the elements clicked or pointed at.
	/// </summary>
	public interface IHTMLClick
	{
		event HTMLClickEventHandler HTMLClick;
	}
}
