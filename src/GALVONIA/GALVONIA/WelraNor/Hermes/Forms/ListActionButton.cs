using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.Data.Transactions;

namespace GALVONIA.WelraNor.Hermes.Forms
{
	/// <summary>
	/// A mapping between a button and a <see cref="ListActionForButton"/>.
	/// </summary>
	public class ListActionButton
	{
		private Button _widget;
		private ListActionForButton _action;

		/// <summary>
		/// Create a new button-to-action mapping.
		/// </summary>
		/// <param name="widget">The button.</param>
		/// <param name="action">When the button is clicked, the list causes this action.</param>
		public ListActionButton(Button widget, ListActionForButton action)
		{
			_widget = widget;
			_action = action;
		}

		/// <summary>
		/// The button which triggers the action.
		/// </summary>
		public Button Widget
		{
			get { return _widget; }
		}
		
		/// <summary>
		/// The action, which the button triggers.
		/// </summary>
		public ListActionForButton Action
		{
			get { return _action; }
		}
	}
}
