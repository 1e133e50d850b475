namespace Bradaza.Common
{
	/// <summary>
	/// Handler of OnVisibleChanged.
	/// </summary>
	public delegate void VisibleChangedEventHandler();

	/// <summary>
	/// Base of the static information that can be shown or hidden.
	/// </summary>
	public class CBaseInfo
	{
		/// <summary>
		/// The visibility as stored; written at load without raising the event.
		/// </summary>
		public bool intVisible;

		/// <summary>
		/// Raised on every set of Visible, also when the value is unchanged, so that
		/// assigning X.Visible = X.Visible forces a redraw.
		/// </summary>
		public event VisibleChangedEventHandler OnVisibleChanged;

		public bool Visible
		{
			get { return intVisible; }
			set
			{
				intVisible = value;
				if(OnVisibleChanged != null)
				{
					OnVisibleChanged();
				}
			}
		}
	}

	/// <summary>
	/// Base of the data computed for a chart.
	/// </summary>
	public class CBaseData
	{
	}
}
