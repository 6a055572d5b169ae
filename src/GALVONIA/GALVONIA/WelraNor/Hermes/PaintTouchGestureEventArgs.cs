/*
 * Immutable event data pairing the ID of a touched rectangle with the gesture type recognised on
 * it.
 */
using System;

namespace GALVONIA.WelraNor.Hermes {
   namespace Forms {

      internal sealed class PaintTouchGestureEventArgs : EventArgs {
         private int _rectID;
         private GestureType _gestureType;

         public PaintTouchGestureEventArgs(int rectID, GestureType gestureType) {
            _gestureType = gestureType;
            _rectID = rectID;
         }

         public int RectID {
            get {
               return _rectID;
            }
         }

         public GestureType GestureType {
            get { return _gestureType; }
         }
      }
   }
}
