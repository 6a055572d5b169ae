/*
 * Event data carrying the last modified record and the list of all modified records. Both are
 * stored as the references given, so later changes to the passed list show through
 * ModifiedRecords.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Data;

namespace GALVONIA.WelraNor.Hermes {
   namespace Forms {

      public class ListReceivedOfflineDataEventArgs : EventArgs {
         private IRecord _lastModifiedRecord;
         private IList<IRecord> _modifiedRecords;

         public ListReceivedOfflineDataEventArgs(IRecord lastModifiedRecord, IList<IRecord> modifiedRecords) {
            _lastModifiedRecord = lastModifiedRecord;
            _modifiedRecords = modifiedRecords;
         }

         public IRecord LastModifiedRecord {
            get { return _lastModifiedRecord; }
         }

         public IList<IRecord> ModifiedRecords {
            get { return _modifiedRecords; }
         }
      }
   }
}
