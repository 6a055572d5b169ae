/*
 * Event data for a button gesture: holds the GestureType given at construction and exposes it
 * read-only.
 */
using System;
using GALVONIA.WelraNor.Hermes.Forms;

namespace GALVONIA.WelraNor.Hermes {
   namespace Forms {

      public class ButtonGestureEventArgs : EventArgs {
         private GestureType _gestureType;

         public ButtonGestureEventArgs(GestureType gestureType) {
            _gestureType = gestureType;
         }

         public GestureType GestureType {
            get { return _gestureType; }
         }
      }
   }
}
