using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// Managed the ID's for Hermes frontends
    /// </summary>
    internal class HermesFrontendIDProvider : IIDProvider
    {
        public const int INIT_ID = -1;
        public const int NO_ID = -2;
        public const int MAX_FRONTEND_ID = 36863;
        public const int MIN_FRONTEND_ID = 1;

        private string _curLang;
        private Dictionary<string, IDperLangData> _idsPerLanguage = new Dictionary<string, IDperLangData>(2);

        /// <summary>
        /// Constructor
        /// </summary>
        public HermesFrontendIDProvider()
        {
            Language = "(default)";
        }

        #region IIDProvider Members


        /// <summary>
        /// Ask IIDProvider for the next free frontend ID. IIDProvider will decide the next free frontend ID.
        /// </summary>
        /// <returns>Unique frontend ID</returns>
        /// <exception cref="OverflowException">Thrown if no more IDs are available</exception>
        public int AllocateID()
        {
            SortedLinkedList<int> idList = _idsPerLanguage[Language]._allocatedIDs;
            int? newID = ((idList.Max == null) ? 1 : (int?)(idList.Max + 1));

            if (newID > MAX_FRONTEND_ID)
            {
                throw new OverflowException("To much frontend ID's");
            }

            idList.AddID(newID.Value);

            return newID.Value;
        }

        /// <summary>
        /// Allocate a given ID.
        /// </summary>
        /// <param name="id">New ID.</param>
        /// <returns><c>true</c> if the ID was not allocated and could be reserved, <c>false</c> if not.</returns>
        public bool AllocateID(int id)
        {
            if ((id > MAX_FRONTEND_ID) || (id < MIN_FRONTEND_ID))
            {
                throw new ArgumentOutOfRangeException("id", "The widget id / adress must be between " + MIN_FRONTEND_ID + " and " + MAX_FRONTEND_ID + ".");
            }

            if (this.CheckIDAvailable(id))
            {
                return false;
            }

            _idsPerLanguage[Language]._allocatedIDs.AddID(id);

            return true;
        }

        /// <summary>
        /// Marks an allocated frontend ID so that it can be released via ReleaseMarkedIDs() later
        /// </summary>
        /// <param name="id">Unique frontend ID</param>
        public void MarkID(int id)
        {
            _idsPerLanguage[Language]._markedIDs.AddID(id);
        }

        /// <summary>
        /// Releases all marked IDs, so that they can be used again.
        /// </summary>
        public void ReleaseMarkedIDs()
        {
            SortedLinkedList<int> marked = _idsPerLanguage[Language]._markedIDs;
            SortedLinkedList<int> allocated = _idsPerLanguage[Language]._allocatedIDs;

            foreach (int id in marked)
            {
                allocated.RemoveID(id);
            }

            marked.Clear();
        }

        /// <summary>
        /// Checks if a frontend ID is already allocated.
        /// </summary>
        /// <param name="id">Any integer number.</param>
        /// <returns>True if the integer is an allocated frontend ID</returns>
        public bool CheckIDAvailable(int id)
        {
            return (_idsPerLanguage[Language]._allocatedIDs.Contains(id));
        }

        /// <summary>
        /// Gets or sets the currently used language
        /// </summary>
        public string Language
        {
            get
            {
                return _curLang;
            }
            set
            {
                _curLang = value;

                if (! _idsPerLanguage.ContainsKey(_curLang))
                {
                    _idsPerLanguage.Add(_curLang, new IDperLangData());
                }
            }
        }

        #endregion

        private class IDperLangData
        {
            public SortedLinkedList<int> _allocatedIDs = new SortedLinkedList<int>();
            public SortedLinkedList<int> _markedIDs = new SortedLinkedList<int>();
        }
    }
}
