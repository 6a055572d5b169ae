using System;
using System.Collections.Generic;

using GALVONIA.Utils;
using GALVONIA.WelraNor.Hermes.Resources;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// The TabPageCollection is a collection class containing TabPage objects. 
    /// </summary>
    /// <remarks>
    ///	The TabWidget class contains an instance of the TabPageCollection, 
    /// which will help the user to access and manage the tab pages on a high-level basis.
    /// </remarks>
    internal class TabPageCollection : IEnumerable<TabPage>
    {
        /// <summary>
        /// The maximum number of tab pages per TabWidget.
        /// </summary>
        internal const int MaxNumberOfPages = 100;

        /// <summary>
        /// Constructs a new TabPageCollection where the TabWidget
        /// is the parent for all the TabPages.
        /// </summary>
        /// <param name="parent">The TabWidget for where the TabPage belongs</param>
        internal TabPageCollection(TabWidget parent)
        {
            this._parent = parent;
        }

        /// <summary>
        /// An indexer for the TabPageCollection.
        /// Gets a specific TabPage (the tab page associated with the specified index)
        /// </summary>
        public TabPage this[int index]
        {
            get { return _pages[index]; }
        }

        /// <summary>
        /// Returns the parent TabWidget of the TabPageCollection
        /// </summary>
        internal TabWidget Parent
        {
            get { return this._parent; }
        }

        /// <summary>
        /// The number of pages
        /// </summary>
        public int Count
        {
            get { return this._pages.Count; }
        }

        /// <summary>
        /// Adds a tab page to the TabWidget and creates the necessary commands to do that in Hermes.
        /// </summary>
        /// <param name="tabText">The text of the tab page</param>
        /// <returns>TabPage</returns>
        /// <exception cref="ArgumentException">If the number of pages exceeds 100</exception>
        internal TabPage Add(int tabIndex, string tabText, Image tabIcon, int tabWidth)
        {
            if (this._pages.Count >= MaxNumberOfPages)
                throw new ArgumentException("A TabWidget cannot have more than " + MaxNumberOfPages +
                    " TabPages!");

            TabPage page = new TabPage(this.Parent, tabIndex,tabText, tabIcon, tabWidth);
            _pages.Add(page);

            // adds a command for clearing away a tab page of hermes when this tab page will be recreated while reset of hermes. 
            Parent.AddCreateTabPageCommand(tabText);

            return page;
        }

        /// <summary>
        /// Adds a tab page to the TabWidget and creates the necessary commands to do that in Hermes.
        /// </summary>
        /// <returns>TabPage</returns>
        /// <exception cref="ArgumentException">If the number of pages exceeds 100</exception>
        /// <example>TabWidget.TabPages.Add()</example>
        public TabPage Add(string tabText)
        {
            if (this._pages.Count >= MaxNumberOfPages)
                throw new ArgumentException("A TabWidget cannot have more than " + MaxNumberOfPages +
                    " TabPages!");

            TabPage page = new TabPage(Parent, _pages.Count, tabText);
            this._pages.Add(page);

            // adds a command for clearing away a tab page of hermes when this tab page will be recreated while reset of hermes. 
            Parent.AddCreateTabPageCommand(page.Text);

            return page;
        }

        /// <summary>
        /// Adds a tab page to the TabWidget and creates the necessary commands to do that in Hermes.
        /// </summary>
        /// <returns>TabPage</returns>
        /// <exception cref="ArgumentException">If the number of pages exceeds 100</exception>
        /// <example>TabWidget.TabPages.Add()</example>
        public TabPage Add(string tabText, int tabWidth)
        {
            TabPage page = Add(tabText);
            page.TabWidth = tabWidth;
            return page;
        }

        /// <summary>
        /// Remove all the TAB_PAGE_...  commands for specified tab page from internal
        /// add-command-list
        /// </summary>
        /// <param name="page">The tab page that should be removed of the TabPageCollection</param>
        internal void Remove(TabPage page)
        {
            // remove all add-commands belongs to specified tab page.
            Parent.RemoveAllTabPageCommands((byte)page.Index);

            _pages.Remove(page);

            for ( int i = 0; i < Count; i++ )
                _pages[i].Index = i;
        }

        /// <summary>
        /// Compares tab pages by their index.
        /// </summary>
        private class PageComparer : IComparer<TabPage>
        {
            #region IComparer<TabPage> Members

            public int Compare(TabPage tp1, TabPage tp2)
            {
                return tp1.Index.CompareTo(tp2.Index);
            }

            #endregion
        }

        /// <summary>
        /// Sort the current arrangement of TabPages.
        /// </summary>
        internal void Sort()
        {
            this._pages.Sort( new PageComparer() );

            this._parent.ResortTabPages();
            return;
        }

        /// <summary>
        /// Returns an enumerator that can iterate through all of the TabPages.
        /// </summary>
        public IEnumerator<TabPage> GetEnumerator()
        {
            return this._pages.GetEnumerator();
        }

        #region IEnumerable Members

        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
        {
            return this._pages.GetEnumerator();
        }

        #endregion

        TabWidget _parent;
        List<TabPage> _pages = new List<TabPage>();
    }

    /// <summary>
    /// An internal class providing an attribute with the use of
    /// forms and widgets.
    /// </summary>
    internal class WidgetTypeAttribute : Attribute
    {
        /// <summary>
        /// Gets a WidgetTypeAttribute for a specific type
        /// </summary>
        /// <param name="typeToSearchIn">The type to get a widget type attribute from</param>
        public static WidgetTypeAttribute GetAttribute(Type typeToSearchIn)
        {
            object[] att = typeToSearchIn.GetCustomAttributes(typeof(WidgetTypeAttribute), false);
            if (att.Length > 0)
            {
                foreach (object attrib in att)
                {
                    if (attrib is WidgetTypeAttribute)
                        return attrib as WidgetTypeAttribute;
                }
            }
            return null;
        }

        /// <summary>
        /// Constructor using the WidgetType
        /// </summary>
        /// <param name="type"></param>
        public WidgetTypeAttribute(WidgetType type)
        {
            this._type = type;
        }

        /// <summary>
        /// Gets the type of the widget
        /// </summary>
        public WidgetType WidgetType
        {
            get { return this._type; }
        }

        private WidgetType _type;
    }
}
