/*
 * Event data for a gesture on one list cell: the base carries the record and cell index, and this
 * class adds the gesture. The ListItem constructor casts the item to IRecord and forwards to the
 * other constructor.
 */
using GALVONIA.WelraNor.Hermes.Data;
using GALVONIA.WelraNor.Hermes.Forms;

namespace GALVONIA.WelraNor.Hermes {
   namespace Forms {

      public class ListCellGestureEventArgs : ListCellEventArgs {
         private readonly Gesture _gesture;

         public Gesture Gesture {
            get { return _gesture; }
         }

         public ListCellGestureEventArgs(ListItem item, int cellIndex, Gesture gesture): this((IRecord) item, cellIndex, gesture) { }

         public ListCellGestureEventArgs(IRecord item, int cellIndex, Gesture gesture): base(item, cellIndex) {
            _gesture = gesture;
         }
      }
   }
}
