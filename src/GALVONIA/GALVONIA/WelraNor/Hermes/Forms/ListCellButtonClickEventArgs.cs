using System.Drawing;

namespace GALVONIA.WelraNor.Hermes.Forms
{
	/// <summary>
	/// A special <see cref="GALVONIA.WelraNor.Hermes.Forms.ListCellEventArgs"/> for special buttons in lists.
	/// </summary>
	public class ListCellButtonClickEventArgs : ListCellEventArgs
	{
		private readonly Point _location;

		/// <summary>
		/// Get the relative coordiantes of the touch when the special button has been clicked.
		/// </summary>
		public Point Location
		{
			get
			{
				return _location;
			}
		}

		/// <summary>
		/// Creates a new special event args for list cell button clicks.
		/// </summary>
		/// <param name="item">The list item, to which the cell belongs.</param>
		/// <param name="cellIndex">The index of the cell, which trigered the event.</param>
		/// <param name="location">Relative coordinates where the click occured.</param>
		public ListCellButtonClickEventArgs(ListItem item, int cellIndex, Point location)
			: this((GALVONIA.WelraNor.Hermes.Data.IRecord)item, cellIndex, location)
		{
		}

		/// <summary>
		/// Creates a new special event args for list cell button clicks.
		/// </summary>
		/// <param name="item">The list item, to which the cell belongs.</param>
		/// <param name="cellIndex">The index of the cell, which trigered the event.</param>
		/// <param name="location">Relative coordinates where the click occured.</param>
		public ListCellButtonClickEventArgs(GALVONIA.WelraNor.Hermes.Data.IRecord item, int cellIndex, Point location)
			: base(item, cellIndex)
		{
			_location = location;
		}


	}

}
