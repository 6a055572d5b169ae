/*
 * A shape-drawing command that keeps its parameters in properties and converts them to and from a
 * fixed 16-byte frame through RawData. The getter writes three fixed bytes, a mode byte, five
 * 16-bit values (X, Y, radius, width, height) least significant byte first, then fill and frame
 * colour; the setter reads the same layout back and ignores the first three bytes. RawDataLength
 * reports that same size, and Sensitive is always false.
 */
using System;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.RalraRia.Classic.Drawing
{
    internal class DrawShapeCommandImpl : CommandImpl, IDrawShapeCommand
    {
        private bool _relativeCoordinates = false;
        private bool _ignoreRadiusAndDrawEliptic = false;
        private int _xPos = 0;
        private int _yPos = 0;
        private int _radius = 0;
        private int _width = 0;
        private int _height = 0;
        /// <summary>
        /// No initialiser, so the fill colour starts as the enum's zero value, while the frame
        /// colour starts as BLACK.
        /// </summary>
        private ShapeFillColor _fillColor;
        private ShapeFrameColor _frameColor = ShapeFrameColor.BLACK;

        public DrawShapeCommandImpl()
        {
        }

        #region IDrawShapeCommand Members

        public bool RelativeCoordinates
        {
            get { return _relativeCoordinates; }
            set { _relativeCoordinates = value; }
        }

        public bool IgnoreRadiusAndDrawEliptic
        {
            get { return _ignoreRadiusAndDrawEliptic; }
            set { _ignoreRadiusAndDrawEliptic = value; }
        }

        public int XPos
        {
            get { return _xPos; }
            set { _xPos = value; }
        }

        public int YPos
        {
            get { return _yPos; }
            set { _yPos = value; }
        }

        public int Radius
        {
            get { return _radius; }
            set { _radius = value; }
        }

        public int Width
        {
            get { return _width; }
            set { _width = value; }
        }

        public int Height
        {
            get { return _height; }
            set { _height = value; }
        }

        public ShapeFillColor FillColor
        {
            get { return _fillColor; }
            set { _fillColor = value; }
        }

        public ShapeFrameColor FrameColor
        {
            get { return _frameColor; }
            set { _frameColor = value; }
        }

        public override bool Sensitive
        {
            get { return (false); }
            // Assignments are accepted and discarded.
            set { }
        } // Sensitive

        public byte[] RawData 
        {
            get 
            {
                // Bit 0 marks relative coordinates and bit 1 the elliptic mode; both set give
                // 0x03.
                byte coordinateMode = 0;
                if(RelativeCoordinates)
                {
                    coordinateMode |= 0x01;
                }
                else
                {
                    coordinateMode &= 0xfe;
                }

                if(IgnoreRadiusAndDrawEliptic)
                {
                    coordinateMode |= 0x02;
                }
                else
                {
                    coordinateMode &= 0xfd;
                }

                // Each value is masked to 16 bits, so a negative int goes out in two's complement:
                // XPos = -1 gives FF FF, XPos = 300 gives 2C 01.
                return new byte[]{
                                        0x1B, 0x9C,
                                        0x01, 
                                        coordinateMode,
                                        (byte)(XPos & 0xFF), (byte)((XPos & 0xFF00)>>8),
                                        (byte)(YPos & 0xFF),(byte)((YPos & 0xFF00)>>8),
                                        (byte)(Radius & 0xFF),(byte)((Radius & 0xFF00)>>8),
                                        (byte)(Width & 0xFF),(byte)((Width & 0xFF00)>>8),
                                        (byte)(Height & 0xFF),(byte)((Height & 0xFF00)>>8),
                                        (byte)FillColor, (byte)FrameColor
                                 };
            }
            set 
            {
                // Any array not exactly 16 bytes long is rejected with ArgumentOutOfRangeException
                // before any property changes.
                if(value.Length != 16)
                {
                    throw new ArgumentOutOfRangeException("SetListType commands have exactly 7 bytes!");
                }
                RelativeCoordinates = ((0x01 & value[3]) > 0);
                IgnoreRadiusAndDrawEliptic =((0x02 & value[3]) > 0);
                // Values are rebuilt as unsigned: bytes FF FF become 65535, so a negative value
                // does not survive a round trip.
                XPos = value[4] + (value[5] << 8);                  
                YPos = value[6] + (value[7] << 8);
                Radius = value[8] + (value[9] << 8);
                Width = value[10] + (value[11] << 8); 
                Height = value[12] + (value[13] << 8);
                FillColor = (ShapeFillColor)value[14];
                FrameColor = (ShapeFrameColor)value[15];                                        
            }
        }

        /// <summary>
        /// Matches the length the getter produces and the setter requires.
        /// </summary>
        public int RawDataLength 
        {
            get 
            {
                return 16;
            }
        }

        #endregion
    }
}
