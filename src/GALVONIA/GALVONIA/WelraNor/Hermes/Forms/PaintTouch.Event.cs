/*
 * Records drawing and touch-area commands for a paint-and-touch widget, decodes them from an
 * incoming byte stream, and raises click and gesture events from frontend event data. Each public
 * draw method builds the command bytes twice: one copy is queued through AddAddCommand, and the
 * other is kept in drawCommands through AddDraw. ParseCommand lets the base class try first, then
 * dispatches on the command byte and calls those same public methods, so parsed commands are
 * recorded exactly like direct calls. DrawCommands reads drawCommands back as DrawCommand views
 * whose getters decode each payload in the same field order the Create methods write.
 */
using System;
using GALVONIA.WelraNor.Serialization;
using System.Xml;
using System.Drawing;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Commands.Event;
using GALVONIA.WelraNor.Hermes.Design;
using System.Collections.Generic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes.Resources;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    partial class PaintTouch : Widget
    {
        #region Methods
        #region Event Source

        #region Clicked Event
        #region Constants
        /// <summary>
        /// Created in both constructors with the reset and add-block command ids for the clicked
        /// event; GetCommandsInternal appends its commands, and OnClickedActions exposes it.
        /// </summary>
        private EventActions _clickedActions;

        /// <summary>
        /// The clicked command as a byte array.
        /// </summary>
        internal class TouchRectClickedCommand : ICommand, ISerialization
        {
            /// <summary>
            /// Each instance has this one-byte payload, and RawDataLength is derived from it, so it
            /// is always 1.
            /// </summary>
            private byte[] _rawData = { 1 };

            /// <summary>
            /// The clicked command.
            /// </summary>
            private const byte _clickedCmd = 1;
            #endregion


            /* Public properties */
            public bool Sensitive {
                // Always reports false; the setter discards any value given.
                get {
                    return false;
                }
                set {
                }
            }

            public byte[] RawData {
                get {
                    return _rawData;
                }
                set {
                    // The payload is fixed, so any attempt to replace it throws.
                    throw new NotSupportedException();
                }
            }



            public int RawDataLength {
                get {
                    return _rawData.Length;
                }
            }

            #region ISerialization member
            public bool InitFromXmlNode(XmlElement node) {
                throw new Exception("The method or operation is not implemented.");
            }

            public XmlElement ToXmlNode(bool bEncodeBinToBase64) {
                throw new Exception("The method or operation is not implemented.");
            }
            #endregion
        }

        /// <summary>
        /// Occurs when the PaintTouch is clicked.
        /// </summary>
        public event EventHandler<PaintTouchClickEventArgs> Click;

        #endregion
        #region PaintAndTouch Gesture

        #region Eventactions
        /// <summary>
        /// Occurs when a gesture is performed on this widget.
        /// </summary>
        public event EventHandler<PaintTouchGestureEventArgs> Gesture;

        #endregion
        #region Dll Events
        #endregion

        #endregion
        #endregion
        #endregion



        #region Methods

        #region Scripting interface
        /// <summary>
        /// Only these two event types are handled; ExecuteEvent's switch ignores any other type.
        /// </summary>
        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                return new HermesFrontendEvent[]
                {
                    HermesFrontendEvent.CLICKED,
                    HermesFrontendEvent.GESTURE
                };
            }
        }

        /// <summary>
        /// Executes the event corresponding to the given <paramref name="eventType"/>.
        /// </summary>
        /// <param name="data"> The data passed to the widget with the event. (without header)</param>
        /// <param name="eventType"> The type of the event to be raised.</param>
        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
        {
            // Each event payload is read by fixed offsets within the command data, which excludes
            // the header.
            DataPackageView _data = data.CommandData;
            switch (eventType)
            {
                case HermesFrontendEvent.CLICKED:
                    // With no subscribers nothing is read, so a short payload causes no error in
                    // that case.
                    if (this.Click != null)
                    {
                        // The touch id is an unsigned 16-bit value read from offset 1 of the event
                        // data.
                        int id = CommandBlock.GetUShort(_data, 1);
                        this.Click.Invoke(this, new PaintTouchClickEventArgs(id));
                    }
                    break;
                case HermesFrontendEvent.GESTURE:
                    if (this.Gesture != null)
                    {
                        int id = CommandBlock.GetUShort(_data, 1);
                        // For a gesture, the byte at offset 3, just after the id, is cast directly
                        // to GestureType.
                        this.Gesture.Invoke(this, new PaintTouchGestureEventArgs(id, (GestureType)_data[3]));
                    }
                    break;
            }
        }
        #endregion
        #region ICommandParsingWidget members

        internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
        {
            // The base class gets the first chance at the command; if it succeeds, its endPos is
            // returned unchanged.
            bool retVal = base.ParseCommand(data, startPos, out endPos, res);
            if (!retVal)
            {
                // Parsing restarts at startPos because the first byte here is the PaintTouch
                // command id.
                endPos = startPos;
                try
                {
                    // Reading the id advances endPos, so every case below reads its operands from
                    // the byte after it.
                    HermesFrontendCommand cmdId = (HermesFrontendCommand)data[endPos++];

                    switch (cmdId)
                    {
                        case HermesFrontendCommand.PAINT_TOUCH_SET_COLOR:
                            { 
                                // GetColor advances endPos past however many bytes the color
                                // takes.
                                Color color = CommandBlock.GetColor(data, ref endPos);
                                SetColor(color);
                                retVal = true; break; 
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_SET_LINE_WIDTH:
                            { 
                                // Line width and font size are each one raw byte.
                                byte lineWidth = data[endPos++];
                                SetLineWidth(lineWidth);
                                retVal = true; break; 
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_SET_FONT_SIZE:
                            { 
                                byte fontSize = data[endPos++];
                                SetFontSize(fontSize);
                                retVal = true; break; 
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_DRAW_LINE:
                           { 
                                short xFrom = CommandBlock.GetShort(data, ref endPos);
                                short yFrom = CommandBlock.GetShort(data, ref endPos);
                                short xTo = CommandBlock.GetShort(data, ref endPos);
                                short yto = CommandBlock.GetShort(data, ref endPos);
                               DrawLine(xFrom, yFrom, xTo, yto);
                               retVal = true;
                               break;
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_DRAW_CLOSED_PATH:
                        case HermesFrontendCommand.PAINT_TOUCH_FILL_CLOSED_PATH:
                            { 
                                // The point count is a single byte, so at most 255 points are
                                // read; a count of 0 yields an empty array that is still passed
                                // on.
                                byte numberofCoords = data[endPos++];
                                Point[] coords = new Point[numberofCoords];
                                for (int i = 0; i < numberofCoords; i++)
                                {
                                    // Each point is an X short followed by a Y short, the same
                                    // order CreateDrawFillClosedPathCommand writes.
                                    coords[i].X = CommandBlock.GetShort(data, ref endPos);
                                    coords[i].Y = CommandBlock.GetShort(data, ref endPos);
                                }
                                if (cmdId == HermesFrontendCommand.PAINT_TOUCH_DRAW_CLOSED_PATH)
                                {
                                    DrawClosedPath(coords);
                                }
                                else
                                {
                                    FillClosedPath(coords);
                                }
                                retVal = true; break;
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_DRAW_ARC:
                            {
                                short xCenter = CommandBlock.GetShort(data, ref endPos);
                                short yCenter = CommandBlock.GetShort(data, ref endPos);
                                // The radius is unsigned, while the center and both angles are
                                // signed, matching the field order CreateDrawFillArcCommand
                                // writes.
                                ushort  radius = CommandBlock.GetUShort(data, ref endPos);
                                short startAngle = CommandBlock.GetShort(data, ref endPos);
                                short end = CommandBlock.GetShort(data, ref endPos);
                                if (cmdId == HermesFrontendCommand.PAINT_TOUCH_DRAW_ARC)
                                {
                                    DrawArc(xCenter, yCenter, radius, startAngle, end);
                                }
                                retVal = true;
                                break;  
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_DRAW_CIRCLE:
                        case HermesFrontendCommand.PAINT_TOUCH_FILL_CIRCLE:
                            {
                                short xCenter = CommandBlock.GetShort(data, ref endPos);
                                short yCenter = CommandBlock.GetShort(data, ref endPos);
                                // Circle layout: center x, center y, then unsigned radius; the
                                // draw and fill variants share it and differ only by the command
                                // id.
                                ushort radius = CommandBlock.GetUShort(data, ref endPos);
                                if (cmdId == HermesFrontendCommand.PAINT_TOUCH_DRAW_CIRCLE)
                                {
                                    DrawCircle(xCenter, yCenter, radius);
                                }
                                else
                                {
                                    FillCircle(xCenter, yCenter, radius);
                                }
                                retVal = true;
                                break;  
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_DRAW_RECTANGLE:
                        case HermesFrontendCommand.PAINT_TOUCH_FILL_RECTANGLE:
                            {
                                // Rectangle layout: signed left and top, then unsigned width and
                                // height, shared by the draw and fill variants.
                                short xLeft = CommandBlock.GetShort(data, ref endPos);
                                short yTop = CommandBlock.GetShort(data, ref endPos);
                                ushort width = CommandBlock.GetUShort(data, ref endPos);
                                ushort height = CommandBlock.GetUShort(data, ref endPos);
                                if (cmdId == HermesFrontendCommand.PAINT_TOUCH_DRAW_RECTANGLE)
                                {
                                    DrawRectangle(xLeft, yTop, width, height);
                                }
                                else
                                {
                                    FillRectangle(xLeft, yTop, width, height);
                                }
                                retVal = true;
                                break;  
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_DRAW_TEXT:
                            {
                                // The text comes first, and its length is variable, so GetText
                                // returns the position after it through endPos before x and y are
                                // read.
                                string text = CommandBlock.GetText(data, endPos, out endPos);
                                short x = CommandBlock.GetShort(data, ref endPos);
                                short y = CommandBlock.GetShort(data, ref endPos);
                                DrawText(text, x, y);
                                retVal = true;
                                break;  
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_DRAW_TEXT_BY_ID:
                            {
                                ushort textId = CommandBlock.GetUShort(data, ref endPos);
                                short x = CommandBlock.GetShort(data, ref endPos);
                                short y = CommandBlock.GetShort(data, ref endPos);
                                DrawTextById(textId, x, y);
                                retVal = true;
                                break;  
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_DRAW_IMAGE:
                            {
                                ushort idImage = CommandBlock.GetUShort(data, ref endPos);
                                short x = CommandBlock.GetShort(data, ref endPos);
                                short y = CommandBlock.GetShort(data, ref endPos);
                                ushort width = CommandBlock.GetUShort(data, ref endPos);
                                ushort height = CommandBlock.GetUShort(data, ref endPos);
                                // Only the image id travels in the command, so an Image is rebuilt
                                // from that id for DrawImage.
                                DrawImage(new WelraNor.Hermes.Resources.Image(idImage), x, y, width, height);
                                retVal = true;
                                break;  
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_CLEAR:
                            {
                                Clear();
                                retVal = true;
                                break;  
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_TOUCH_RECT:
                            {
                                short xLeft = CommandBlock.GetShort(data, ref endPos);
                                short yTop = CommandBlock.GetShort(data, ref endPos);
                                ushort width = CommandBlock.GetUShort(data, ref endPos);
                                ushort height = CommandBlock.GetUShort(data, ref endPos);
                                // The touch-area id comes after the rectangle, matching
                                // CreateTouchRectCommand.
                                ushort id = CommandBlock.GetUShort(data, ref endPos);
                                this.TouchRect(xLeft, yTop, width, height, id);
                                retVal = true;
                                break;  
                            }
                        case HermesFrontendCommand.PAINT_TOUCH_CLEAR_TOUCH_AREA:
                            {
                                ClearTouchArea();
                                retVal = true;
                                break;  
                            }
                         case HermesFrontendCommand.SET_EVENT_TYPE:
                        {
                            // The value is assigned through the EventType property, so parsing
                            // also queues a set-event-type command, just like a direct assignment.
                            EventType = (PaintTouchEventType)data[endPos++];
                            retVal = true;
                            break;
                        }
                        default:
                            {
                                // An unknown id is stepped back over so no byte counts as
                                // consumed; endPos equals startPos and false is returned.
                                endPos = endPos - 1;
                                break;
                            }
                        
                    }
                }
                catch (Exception e)
                {
                    // Any failure while decoding is rethrown as a ParseWidgetException that names
                    // this widget and keeps the cause, for example an index past the end of data.
                    throw new ParseWidgetException(this, "The command cannot be parsed --> PaintTouch", e);
                }
            }
            return retVal;
        }



    


        /// <summary>
        /// The base command list comes first, and the clicked-event actions are appended after it;
        /// clear is passed to both sources.
        /// </summary>
        internal override ICommandList GetCommandsInternal(bool clear)
        {
            ICommandList cur = base.GetCommandsInternal(clear);

            ICommandList clicked = _clickedActions.GetCommands(clear);
            // A null result from the clicked actions means nothing is appended.
            if (clicked != null)
            {
                cur.Add(clicked);
            }
                    
            return cur;
        }

        #endregion Methods
        #region DrawCommands

        /// <summary>
        /// Returns true for ids from PAINT_TOUCH_SET_COLOR through PAINT_TOUCH_DRAW_TEXT_BY_ID
        /// inclusive, for PAINT_TOUCH_DRAW_IMAGE, and for ids from PAINT_TOUCH_DRAW_CLOSED_PATH
        /// through PAINT_TOUCH_CLEAR_TOUCH_AREA inclusive. Both ranges and the single id are
        /// compared as byte values; this test decides which commands DrawCommands exposes and which
        /// ClearDrawCommands removes.
        /// </summary>
        internal bool IsPaintTouchDrawCommand(HermesFrontendCommand cmdId) {
            return ((byte)cmdId >= (byte)(HermesFrontendCommand.PAINT_TOUCH_SET_COLOR) && 
                ((byte)cmdId <= (byte)(HermesFrontendCommand.PAINT_TOUCH_DRAW_TEXT_BY_ID) || 
                (byte)cmdId == (byte)(HermesFrontendCommand.PAINT_TOUCH_DRAW_IMAGE))) ||
                   (HermesFrontendCommand.PAINT_TOUCH_DRAW_CLOSED_PATH <= cmdId && cmdId <= HermesFrontendCommand.PAINT_TOUCH_CLEAR_TOUCH_AREA);
        }

        /// <summary>
        /// Builds a new list on each read; changes to the returned DrawCommand objects do not alter
        /// drawCommands directly.
        /// </summary>
        internal List<DrawCommand> DrawCommands {
            get {
                List<DrawCommand> res = new List<DrawCommand>();
                foreach (ICommand command in drawCommands) {
                    // The first raw byte of every stored command is its command id.
                    var cmdId = (HermesFrontendCommand) (command.RawData[0]);
                    if (IsPaintTouchDrawCommand(cmdId)) {
                        // The index is the position in the filtered result, not in drawCommands.
                        // The payload passed on excludes the id byte, so a DrawCommand decodes
                        // from offset 0.
                        res.Add(new DrawCommand(this, res.Count, (byte)cmdId, command.RawData, 1, command.RawData.Length - 1));
                    }
                }
                return res;
            }
        }

        /// <summary>
        /// Empties drawCommands completely, but removes only draw-type commands from _addCommands
        /// and leaves every other queued command in place.
        /// </summary>
        internal void ClearDrawCommands() {
            drawCommands.Clear();
            // Iterating from the end means RemoveAt never shifts an entry that has not yet been
            // checked.
            for (int i = _addCommands.Count - 1; i > -1 ; i--) {
                var cmdId = (HermesFrontendCommand)(_addCommands[i].RawData[0]);
                if (IsPaintTouchDrawCommand(cmdId)) {
                    _addCommands.RemoveAt(i);
                }
            }
        }

        /// <summary>
        /// DrawText appends a new text command to the end of _addCommands. That command is then
        /// taken off the end and put at index in place of the old entry. The order of the two
        /// removals matters: the last entry is removed first, so index still points at the old
        /// command.
        /// </summary>
        internal void ChangeTextInDrawCommand(int index, string text, short x, short y) {
            DrawText(text, x, y);
            ICommand lastCommand = _addCommands[_addCommands.Count - 1];
            _addCommands.RemoveAt(_addCommands.Count - 1);
            _addCommands.RemoveAt(index);
            _addCommands.Insert(index, lastCommand);
        }

        /// <summary>
        /// A read-only view of one recorded draw command's payload, without its id byte. Every
        /// getter resets dataPos to 0 before decoding, so the getters can be called in any order
        /// and any number of times. Each getter assumes the payload matches the command id; calling
        /// the wrong getter reinterprets the bytes.
        /// </summary>
        internal class DrawCommand {

            PaintTouch widget;
            int index = -1;
            int cmdId;
            byte[] cmd;
            int dataPos;

            public DrawCommand(PaintTouch widget, int index, int cmdId, byte[] cmd, 
                    int startPos, int length) {
                this.widget = widget;
                this.index = index;
                this.cmdId = cmdId;
                // The payload is copied into a private array, so the widget's stored command bytes
                // are not shared with this view.
                this.cmd = new Byte[length];
                for (int i = 0; i < length; i++) {
                    this.cmd[i] = cmd[startPos + i];
                }
                this.dataPos = 0;
            }

            /// <summary>
            /// Also resets the read position, like the typed getters.
            /// </summary>
            public int CommandId {
                get {
                    dataPos = 0;
                    return (int) cmdId;
                }
            }

            public Color GetColor() {
                dataPos = 0;
                return CommandBlock.GetColor(cmd, ref dataPos);
            }

            public byte GetLineWidth() {
                dataPos = 0;
                return cmd[dataPos++];
            }

            public byte GetFontSize() {
                dataPos = 0;
                return cmd[dataPos++];
            }

            public void GetLine(out short xFrom, out short yFrom, out short xTo, out short yTo) {
                dataPos = 0;
                xFrom = CommandBlock.GetShort(cmd, ref dataPos);
                yFrom = CommandBlock.GetShort(cmd, ref dataPos);
                xTo = CommandBlock.GetShort(cmd, ref dataPos);
                yTo = CommandBlock.GetShort(cmd, ref dataPos);
            }

            /// <summary>
            /// The first byte is the point count, followed by x and y pairs. For example, a count
            /// of 3 yields two 3-element arrays filled in point order.
            /// </summary>
            public void GetPath(out short[] xCoords, out short[] yCoords) {
                dataPos = 0;
                ushort numberOfCoords = (ushort)cmd[dataPos++];
                xCoords = new short[numberOfCoords];
                yCoords = new short[numberOfCoords];
                for (ushort i = 0; i < numberOfCoords; i++) {
                    xCoords[i] = CommandBlock.GetShort(cmd, ref dataPos);
                    yCoords[i] = CommandBlock.GetShort(cmd, ref dataPos);
                }
            }

            public void GetArc(out short xCenter, out short yCenter, out ushort radius, out short startAngle, out short endAngle) {
                dataPos = 0;
                xCenter = CommandBlock.GetShort(cmd, ref dataPos);
                yCenter = CommandBlock.GetShort(cmd, ref dataPos);
                radius = CommandBlock.GetUShort(cmd, ref dataPos);
                startAngle = CommandBlock.GetShort(cmd, ref dataPos);
                endAngle = CommandBlock.GetShort(cmd, ref dataPos);
            }

            public void GetCircle(out short xCenter, out short yCenter, out ushort radius) {
                dataPos = 0;
                xCenter = CommandBlock.GetShort(cmd, ref dataPos);
                yCenter = CommandBlock.GetShort(cmd, ref dataPos);
                radius = CommandBlock.GetUShort(cmd, ref dataPos);
            }

            public void GetRectangle(out short xLeft, out short yTop, out ushort width, out ushort height) {
                dataPos = 0;
                xLeft = CommandBlock.GetShort(cmd, ref dataPos);
                yTop = CommandBlock.GetShort(cmd, ref dataPos);
                width = CommandBlock.GetUShort(cmd, ref dataPos);
                height = CommandBlock.GetUShort(cmd, ref dataPos);
            }

            public void GetText(out string text, out short x, out short y) {
                dataPos = 0;
                // The text is read first, and its end position becomes the start of x and y.
                text = CommandBlock.GetText(cmd, dataPos, out dataPos);
                x = CommandBlock.GetShort(cmd, ref dataPos);
                y = CommandBlock.GetShort(cmd, ref dataPos);
            }

            /// <summary>
            /// The current x and y are decoded from the old payload so the new payload keeps the
            /// position. The payload is then rebuilt with the new text, and the widget is asked to
            /// replace its queued command at this view's index.
            /// </summary>
            internal void ChangeText(string text) {
                string oldText;
                short x, y;
                GetText(out oldText, out x, out y);
                List<byte> data = new List<byte>();
                CommandBlock.AddText(data, text);
                CommandBlock.AddInt16(x, data);
                CommandBlock.AddInt16(y, data);
                cmd = data.ToArray();
                widget.ChangeTextInDrawCommand(index, text, x, y);
             }


            public void GetTextId(out ushort id, out short x, out short y) {
                dataPos = 0;
                id = CommandBlock.GetUShort(cmd, ref dataPos);
                x = CommandBlock.GetShort(cmd, ref dataPos);
                y = CommandBlock.GetShort(cmd, ref dataPos);
            }

            public void GetImage(out ushort id, out short x, out short y, out ushort width, out ushort height) {
                dataPos = 0;
                id = CommandBlock.GetUShort(cmd, ref dataPos);
                x = CommandBlock.GetShort(cmd, ref dataPos);
                y = CommandBlock.GetShort(cmd, ref dataPos);
                width = CommandBlock.GetUShort(cmd, ref dataPos);
                height = CommandBlock.GetUShort(cmd, ref dataPos);
            }

            public void GetTouchRectangle(out short xLeft, out short yTop, out ushort width, out ushort height,  out ushort id) {
                dataPos = 0;
                xLeft = CommandBlock.GetShort(cmd, ref dataPos);
                yTop = CommandBlock.GetShort(cmd, ref dataPos);
                width = CommandBlock.GetUShort(cmd, ref dataPos);
                height = CommandBlock.GetUShort(cmd, ref dataPos);
                id = CommandBlock.GetUShort(cmd, ref dataPos);
            }
        }
        #endregion
        #region Commandcreation

        /// <summary>
        /// Two bytes: the SET_EVENT_TYPE id followed by the event type value.
        /// </summary>
        internal static IList<byte> CreateSetEventTypeCommand(PaintTouchEventType eventType)
        {
           return new  List<byte>(){(byte) HermesFrontendCommand.SET_EVENT_TYPE,  (byte)eventType}; 
        }
        /// <summary>
        /// This pattern holds for every draw method below: the command bytes are built twice, so
        /// the queued command and the draw-list entry each get their own list.
        /// </summary>
        public void SetColor(Color color) {
            AddAddCommand(CreateSetColorCommand(color));
            AddDraw(CreateSetColorCommand(color));
        }

        public void SetLineWidth(byte lineWidth) {
            AddAddCommand(CreateSetLineWidthCommand(lineWidth));
            AddDraw(CreateSetLineWidthCommand(lineWidth));
        }

        public void SetFontSize(byte fontSize) {
            AddAddCommand(CreateSetFontSizeCommand(fontSize));
            AddDraw(CreateSetFontSizeCommand(fontSize));
        }

        /// <summary>
        /// The Int32 arguments are narrowed to Int16. In the default unchecked context, a value
        /// outside that range wraps, so 40000 becomes -25536.
        /// </summary>
        public void DrawLine(Int32 xFrom, Int32 yFrom, Int32 xTo, Int32 yTo) {
            AddAddCommand(CreateDrawLineCommand((Int16)xFrom, (Int16)yFrom, (Int16)xTo, (Int16)yTo));
            AddDraw(CreateDrawLineCommand((Int16)xFrom, (Int16)yFrom, (Int16)xTo, (Int16)yTo));
        }

        public void DrawClosedPath(Point[] coords) {
            AddAddCommand(CreateDrawFillClosedPathCommand(coords, false));
            AddDraw(CreateDrawFillClosedPathCommand(coords, false));
        }

        public void FillClosedPath(Point[] coords) {
            AddAddCommand(CreateDrawFillClosedPathCommand(coords, true));
            AddDraw(CreateDrawFillClosedPathCommand(coords, true));
        }

        public void DrawArc(Int32 xCenter, Int32 yCenter, Int32 radius, Int32 startAngle, Int32 endAngle) {
            AddAddCommand(CreateDrawFillArcCommand((Int16)xCenter, (Int16)yCenter,
                                                  (UInt16)radius, (Int16)startAngle, (Int16)endAngle, false, false));
            AddDraw(CreateDrawFillArcCommand((Int16)xCenter, (Int16)yCenter,
                                                  (UInt16)radius, (Int16)startAngle, (Int16)endAngle, false, false));
        }


        public void FillArc(Int32 xCenter, Int32 yCenter, Int32 radius, Int32 startAngle, Int32 endAngle) {
            AddAddCommand(CreateDrawFillArcCommand((Int16)xCenter, (Int16)yCenter,
                                                  (UInt16)radius, (Int16)startAngle, (Int16)endAngle, true, false));
            AddDraw(CreateDrawFillArcCommand((Int16)xCenter, (Int16)yCenter,
                                                  (UInt16)radius, (Int16)startAngle, (Int16)endAngle, true, false));
        }

        public void DrawCircle(Int32 xCenter, Int32 yCenter, Int32 radius) {
            AddAddCommand(CreateDrawFillCircleCommand((Int16)xCenter, (Int16)yCenter, (UInt16)radius, false));
            AddDraw(CreateDrawFillCircleCommand((Int16)xCenter, (Int16)yCenter, (UInt16)radius, false));
        }

        public void FillCircle(Int32 xCenter, Int32 yCenter, Int32 radius) {
            AddAddCommand(CreateDrawFillCircleCommand((Int16)xCenter, (Int16)yCenter, (UInt16)radius, true));
            AddDraw(CreateDrawFillCircleCommand((Int16)xCenter, (Int16)yCenter, (UInt16)radius, true));
        }

        public void DrawRectangle(Int32 xLeft, Int32 yTop, Int32 width, Int32 height) {
            AddAddCommand(CreateDrawFillRectangleCommand((Int16)xLeft, (Int16)yTop, (UInt16)width, (UInt16)height, false));
            AddDraw(CreateDrawFillRectangleCommand((Int16)xLeft, (Int16)yTop, (UInt16)width, (UInt16)height, false));
        }

        public void FillRectangle(Int32 xLeft, Int32 yTop, Int32 width, Int32 height) {
            AddAddCommand(CreateDrawFillRectangleCommand((Int16)xLeft, (Int16)yTop, (UInt16)width, (UInt16)height, true));
            AddDraw(CreateDrawFillRectangleCommand((Int16)xLeft, (Int16)yTop, (UInt16)width, (UInt16)height, true));
        }

        public void DrawText(string text, Int32 x, Int32 y) {
            AddAddCommand(CreateDrawTextCommand(text, (Int16)x, (Int16)y));
            AddDraw(CreateDrawTextCommand(text, (Int16)x, (Int16)y));
        }

        public void DrawTextById(Int32 idText, Int32 x, Int32 y) {
            // Ids from 0 through 65536 inclusive are accepted; anything else throws before either
            // list is changed.
            if (0 <= idText && idText <= 65536) {
                AddAddCommand(CreateDrawTextByIdCommand((UInt16)idText, (Int16)x, (Int16)y));
                AddDraw(CreateDrawTextByIdCommand((UInt16)idText, (Int16)x, (Int16)y));
            }
            else {
                throw new ArgumentOutOfRangeException("TextIt must be between 0 and 65536");
            }
        }

        public void DrawImage(WelraNor.Hermes.Resources.Image image, Int32 x, Int32 y, Int32 width, Int32 height) {
            // The image is reduced to its ID, narrowed to 16 bits; the Image object itself is not
            // kept.
            AddAddCommand(CreateDrawImageCommand((UInt16)image.ID, (Int16)x, (Int16)y, (UInt16)width, (UInt16)height));
            AddDraw(CreateDrawImageCommand((UInt16)image.ID, (Int16)x, (Int16)y, (UInt16)width, (UInt16)height));
        }

        public void Clear() {
            AddAddCommand(CreateClearCommand());
            AddDraw(CreateClearCommand());
        }

        /// <summary>
        /// Registers a touch rectangle with an id, using the same dual recording as the draw
        /// commands; the id is narrowed to UInt16.
        /// </summary>
        public void TouchRect(Int32 xLeft, Int32 yTop, Int32 width, Int32 height, Int32 id) {
            AddAddCommand(CreateTouchRectCommand((Int16)xLeft, (Int16)yTop,
                                                (UInt16)width, (UInt16)height, (UInt16)id));
            AddDraw(CreateTouchRectCommand((Int16)xLeft, (Int16)yTop,
                                    (UInt16)width, (UInt16)height, (UInt16)id));
        }

        public void ClearTouchArea() {
            AddAddCommand(CreateClearTouchAreaCommand());
            AddDraw(CreateClearTouchAreaCommand());
        }

        internal static IList<byte> CreateSetColorCommand(Color color)
        {
            List<byte> res = new List<byte>();
            res.Add((byte) HermesFrontendCommand.PAINT_TOUCH_SET_COLOR);
            CommandBlock.AddColor(color, res);
            return res;
        }

        internal static IList<byte> CreateSetLineWidthCommand(byte lineWidth) {
            return new List<byte>() { (byte)HermesFrontendCommand.PAINT_TOUCH_SET_LINE_WIDTH, lineWidth };
        }

        internal static IList<byte> CreateSetFontSizeCommand(byte fontSize) {
            return new List<byte>() { (byte)HermesFrontendCommand.PAINT_TOUCH_SET_FONT_SIZE, fontSize };
        }

        internal static IList<byte> CreateDrawLineCommand(Int16 xFrom, Int16 yFrom, Int16 xTo, Int16 yTo) {
            List<byte> res = new List<byte>();
            res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_DRAW_LINE);
            // Casting a signed short to UInt16 keeps the same 16-bit pattern, so -1 is written as
            // 65535.
            CommandBlock.AddShort((UInt16)xFrom, res);
            CommandBlock.AddShort((UInt16)yFrom, res);
            CommandBlock.AddShort((UInt16)xTo, res);
            CommandBlock.AddShort((UInt16)yTo, res);
            return res;
        }

        internal static IList<byte> CreateDrawFillClosedPathCommand(Point[] coords, bool fill) {
            // The point count must fit in the single count byte, so more than 255 points throw
            // before any bytes are built.
            if (coords.Length > Byte.MaxValue) {
                throw new ArgumentException("DrawClosedPath can have less than " + Byte.MaxValue + " points and must have as many y-coordinates as x-coordinates!");
            }
            List<byte> res = new List<byte>();
            if (fill) {
                res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_FILL_CLOSED_PATH);
            }
            else {
                res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_DRAW_CLOSED_PATH);
            }
            // The count byte precedes the coordinates. For example, 3 points give the id, the
            // value 3, then X1 Y1 X2 Y2 X3 Y3.
            res.Add((byte)(coords.Length));
            for (int i = 0; i < coords.Length; i++) {
                CommandBlock.AddShort((UInt16)(coords[i].X), res);
                CommandBlock.AddShort((UInt16)(coords[i].Y), res);
            }

            return res;
        }

        internal static IList<byte> CreateDrawFillArcCommand(Int16 xCenter, Int16 yCenter,
                                          UInt16 radius, Int16 startAngle, Int16 endAngle, bool fill, bool negative) {

            List<byte> res = new List<byte>();
            // Field order is center x, center y, radius, start angle, end angle, the order
            // ParseCommand and DrawCommand.GetArc read.
            res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_DRAW_ARC);
            CommandBlock.AddShort((UInt16)xCenter, res);
            CommandBlock.AddShort((UInt16)yCenter, res);
            CommandBlock.AddShort((UInt16)radius, res);
            CommandBlock.AddShort((UInt16)startAngle, res);
            CommandBlock.AddShort((UInt16)endAngle, res);
            return res;
        }

        internal static IList<byte> CreateDrawFillCircleCommand(Int16 xCenter, Int16 yCenter, UInt16 radius, bool fill) {
            List<byte> res = new List<byte>();
            if (fill) {
                res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_FILL_CIRCLE);
            }
            else {
                res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_DRAW_CIRCLE);
            }
            CommandBlock.AddShort((UInt16)xCenter, res);
            CommandBlock.AddShort((UInt16)yCenter, res);
            CommandBlock.AddShort((UInt16)radius, res);
            return res;
        }

        internal static IList<byte> CreateDrawFillRectangleCommand(Int16 xLeft, Int16 yTop,
                                                                  UInt16 width, UInt16 height, bool fill) {
            List<byte> res = new List<byte>();
            if (fill) {
                res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_FILL_RECTANGLE);
            }
            else {
                res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_DRAW_RECTANGLE);
            }
            CommandBlock.AddShort((UInt16)xLeft, res);
            CommandBlock.AddShort((UInt16)yTop, res);
            CommandBlock.AddShort((UInt16)width, res);
            CommandBlock.AddShort((UInt16)height, res);
            return res;
        }

        /// <summary>
        /// The text is written before the coordinates, matching the read order in ParseCommand and
        /// DrawCommand.GetText.
        /// </summary>
        internal static IList<byte> CreateDrawTextCommand(string text, Int16 x, Int16 y) {
            List<byte> res = new List<byte>();
            res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_DRAW_TEXT);
            CommandBlock.AddText(res, text);
            CommandBlock.AddShort((UInt16)x, res);
            CommandBlock.AddShort((UInt16)y, res);
            return res;
        }

        internal static IList<byte> CreateDrawTextByIdCommand(UInt16 idText, Int16 x, Int16 y) {
            List<byte> res = new List<byte>();
            res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_DRAW_TEXT_BY_ID);
            CommandBlock.AddShort(idText, res);
            CommandBlock.AddShort((UInt16)x, res);
            CommandBlock.AddShort((UInt16)y, res);
            return res;
        }

        internal static IList<byte> CreateDrawImageCommand(UInt16 idImage, Int16 x, Int16 y, 
                                                                  UInt16 width, UInt16 height) {
            List<byte> res = new List<byte>();
            res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_DRAW_IMAGE);
            CommandBlock.AddShort(idImage, res);
            CommandBlock.AddShort((UInt16)x, res);
            CommandBlock.AddShort((UInt16)y, res);
            CommandBlock.AddShort((UInt16)width, res);
            CommandBlock.AddShort((UInt16)height, res);
            return res;
        }

        internal static IList<byte> CreateClearCommand() {
            return new List<byte>() { (byte)HermesFrontendCommand.PAINT_TOUCH_CLEAR };
        }

        /// <summary>
        /// Layout: left, top, width, height, and then the touch id last.
        /// </summary>
        internal static IList<byte> CreateTouchRectCommand(Int16 x, Int16 y,
                                                  UInt16 width, UInt16 height, UInt16 id) {
            List<byte> res = new List<byte>();
            res.Add((byte)HermesFrontendCommand.PAINT_TOUCH_TOUCH_RECT);
            CommandBlock.AddShort((UInt16)x, res);
            CommandBlock.AddShort((UInt16)y, res);
            CommandBlock.AddShort((UInt16)width, res);
            CommandBlock.AddShort((UInt16)height, res);
            CommandBlock.AddShort((UInt16)id, res);
            return res;
        }

        internal static IList<byte> CreateClearTouchAreaCommand() {
            return new List<byte>() { (byte)HermesFrontendCommand.PAINT_TOUCH_CLEAR_TOUCH_AREA };
        }
        #endregion

        /// <summary>
        /// Gives access to the same clicked-event actions whose commands GetCommandsInternal
        /// appends.
        /// </summary>
        internal EventActions OnClickedActions
        {
            get
            {
                return _clickedActions;
            }
        }
        #endregion
    }
}
