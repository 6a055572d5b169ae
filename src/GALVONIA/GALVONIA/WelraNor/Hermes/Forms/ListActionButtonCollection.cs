/*
 * Keeps the buttons bound to one list, each bound to one list action, and sets or clears each
 * button's reference to that list as it is bound or unbound. The public Add first checks that the
 * button is not already in this collection. Unless the parent list allows the screen designer fix,
 * it also checks that no other list uses the button. It then stores the binding and registers it
 * with the parent list. Remove works by rebuilding: it drops the button, copies the bindings that
 * remain, clears everything on both the form and the list, and adds the copies again.
 */
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Hermes.Data.Transactions;

namespace GALVONIA.WelraNor.Hermes.Forms
{
	/// <summary>
	/// A collection of <see cref="ListActionButton"/>s.
	/// </summary>
	public class ListActionButtonCollection
	{
		private List _parent;
		private System.Collections.Generic.List<ListActionButton> _buttonActions = new System.Collections.Generic.List<ListActionButton>();

		internal ListActionButtonCollection(List parent)
		{
			_parent = parent;
		}

        /// <summary>
        /// Gets the <see cref="ListActionButton"/> at the specified index.
        /// </summary>
        public ListActionButton this[int index]
        {
            get { return _buttonActions[index]; }
        }
        #region Internal Members

        internal List Parent
		{
			get { return _parent; }
		}

		/// <summary>
		/// The number of ListActionButton objects in the collection.
		/// </summary>
		public int Count
		{
			get { return _buttonActions.Count; }
		}

		internal void Add(ListActionButton listActionButton)
		{
			_buttonActions.Add(listActionButton);
			// The button's list reference is what the error in CheckButtonUsedByAntoherList
			// reports as the other list's ID.
			listActionButton.Widget.ListWhereListActionButton = _parent;
		}

		internal void RemoveAt(int index)
		{
            // The stored button is unbound before its entry is removed; the other order would
            // index the entry after it, or run past the end.
            _buttonActions[index].Widget.ListWhereListActionButton = null;
			_buttonActions.RemoveAt(index);
		}

		internal void RemoveButton(Button btn)
		{
			for (int a = 0 ; a < _buttonActions.Count ; a++)
			{
				// Buttons are matched by ID, not by reference. The button passed in, rather than
				// the stored one, has its list reference cleared.
				if (_buttonActions[a].Widget.ID == btn.ID)
				{
                    _buttonActions.RemoveAt(a);
                    btn.ListWhereListActionButton = null;
				}
			}
		}

		#region ClearCommands

		internal void ClearCommands()
		{
            for (int a = 0 ; a < _buttonActions.Count ; a++)
			{
                _buttonActions[a].Widget.ListWhereListActionButton = null;
			}
			_buttonActions.Clear();

			// Besides clearing local state, the parent form is asked to drop this list's queued
			// ADD_LIST_ACTION_BUTTON commands, so that bindings cleared here are not sent later.
			_parent.ParentForm.RemoveWidgetCmdFromFixedCmdBlocksBeforeLastAdd(
											_parent.ID, 
											HermesFrontendCommand.ADD_LIST_ACTION_BUTTON);
		}

		#endregion


		#region IsButtonUsedAsActionButton

		internal bool IsButtonUsedAsActionButton(Button btn)
		{
			for (int a = 0 ; a < _buttonActions.Count ; a++)
			{
				if (_buttonActions[a].Widget.ID == btn.ID)
				{
					return true;
				}
			}
			
			return false;
		}

		#endregion
        #endregion


        /// <summary>
        /// Bind a button to a list action.
        /// Whenever the button is clicked, the list triggers the given action.
        /// </summary>
        /// <param name="button">The button.</param>
        /// <param name="action">The action the button triggers.</param>
        public void Add(Button button, ListActionForButton action)
		{
			CheckButtonUnique(button);

			// In screen designer fix mode the cross-list check is skipped, so a button can be
			// bound to several lists, and its list reference then names the last one.
			if (!_parent.AllowScreenDesignerFix)
			{
				CheckButtonUsedByAntoherList(button);
			}

			// The local entry is stored, and the button's list reference set, before the parent
			// list is told about the binding.
			Add(new ListActionButton(button, action));
			_parent.AddListActionButton(button, action);
		}

		private void CheckButtonUnique(Button button)
		{
			foreach (ListActionButton b in _buttonActions)
			{
				if (b.Widget.ID == button.ID)
				{
					throw new System.InvalidOperationException("A button can trigger only one list-action!");
				}
			}
		}

		private void CheckButtonUsedByAntoherList(Button button)
		{
			if (button.UsedAsListActionButton)
			{
				throw new System.InvalidOperationException(
					"Button with ID " + button.ID + " already used by another list (ID: " + 
					button.ListWhereListActionButton.ID + ")");
			}
		}

		/// <summary>
		/// Remove the binding of a button.
		/// </summary>
		/// <param name="btn"></param>
		public void Remove(Button btn)
		{
			if (IsButtonUsedAsActionButton(btn))
			{
				// After this the button is unbound. The copy is needed because Clear empties
				// _buttonActions, and re-adding through the public Add repeats the checks and the
				// parent registration for each remaining binding.
				RemoveButton(btn);

				System.Collections.Generic.List<ListActionButton> tempActions = new System.Collections.Generic.List<ListActionButton>();
				tempActions.AddRange(_buttonActions);

				Clear();
				
				foreach (ListActionButton a in tempActions)
				{
					Add(a.Widget, a.Action);
				}
			}
		}

		/// <summary>
		/// Remove all button bindings.
		/// </summary>
		public void Clear()
		{
			ClearCommands();

			// The parent list also clears its own action buttons, after this collection and the
			// form's queued commands have been cleared.
			_parent.ClearListActionButtonsWithCommand();
		}
    }
}
