/*
 * Registers PaintTouch under the paint-and-touch widget type and holds its shared state: the
 * event-type setting and the drawCommands list that AddDraw fills. Both constructors create the
 * clicked-event actions, and the widget starts at 100 by 100.
 */
using System;
using System.Collections.Generic;
using GALVONIA.Utils;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.ProtocolLayer;
using System.Drawing;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.ProtocolLayer.HermesCommands;
using GALVONIA.WelraNor.Hermes.Commands.Event;
using GALVONIA.WelraNor.Hermes.Resources;



namespace GALVONIA.WelraNor.Hermes.Forms
{
    [WidgetType(WidgetType.PAINT_AND_TOUCH)]
    partial class PaintTouch : Widget
    {

        #region DataMember

        internal const int DefaultWidth = 100;
        internal const int DefaultHeight = 100;

        /// - RDR3
        /// - Used for the decission which event shall be sent: press, release or both
        private ObjectChangeMonitor<PaintTouchEventType> _eventType = new ObjectChangeMonitor<PaintTouchEventType>();


        /// <summary>
        /// Holds one built command for each recorded draw call; the DrawCommands property reads it
        /// back, and ClearDrawCommands empties it.
        /// </summary>
        List<ICommand> drawCommands = new List<ICommand> () ;



        #endregion DataMember


         #region Constructors
        public PaintTouch(IWidgetContainer parent)
            : base(parent)
        {
            // The reset and add-block ids tell EventActions how to emit commands for the clicked
            // event.
            _clickedActions = new EventActions(HermesFrontendCommand.RESET_CLICKED_EVENT, HermesFrontendCommand.ADD_CLICKED_EVENT_BLOCK);
        }

        internal PaintTouch(IWidgetContainer parent, int id, String name)
            : base(parent, id, name)
        {
            _clickedActions = new EventActions(HermesFrontendCommand.RESET_CLICKED_EVENT, HermesFrontendCommand.ADD_CLICKED_EVENT_BLOCK);
        }
        #endregion

        #region Properties

        /// - RDR3
        /// - Gets the EventType used for the decission which event shall be sent: press, release or both
        public PaintTouchEventType EventType
        {
            get
            {
                return _eventType.Value;
            }
            set
            {
                // The value is stored first and then a set command is queued, so every assignment,
                // including one made while parsing, produces a command.
                _eventType.Value = value;
                this.AddSetCommand(CreateSetEventTypeCommand(value));
            }
        }
 
        #endregion Properties


        #region Methods
        internal override Size InitialSize 
        {
            get
            {
                return new Size(DefaultWidth, DefaultHeight);
            }
        }


        /// <summary>
        /// Turns raw command bytes into a command object through ProtocolFactory and keeps it in
        /// drawCommands.
        /// </summary>
        private void AddDraw(IList<byte> data)
        {
            drawCommands.Add (ProtocolFactory.CreateCommand (data));
        }
        #endregion


    }
}
