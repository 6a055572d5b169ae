/*
 * Carries the record and cell index of a followed link to event handlers; both are set once in the
 * constructor and exposed read-only.
 */
using System;
using GALVONIA.WelraNor.Hermes.Data;

namespace GALVONIA.WelraNor.Hermes {
   namespace Forms {

      public class LinkFollowedEventArgs : EventArgs {
         private IRecord _record;
         private int _cellIndex;

         public LinkFollowedEventArgs(IRecord record, int cellIndex) {
            _record = record;
            _cellIndex = cellIndex;
         }

         public IRecord Record {
            get { return _record; }
         }

         public int CellIndex {
            get { return _cellIndex; }
         }
      }

   }
}
