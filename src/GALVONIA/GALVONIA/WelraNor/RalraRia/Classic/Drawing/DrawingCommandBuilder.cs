/*
 * Produces drawing commands for classic devices in two ways. The rectangle, circle and ellipse
 * methods fill in a DrawShapeCommandImpl, register it through the shared CommandBuilder's
 * CommandCreated and return that object; the pixel, line, polygon and icon methods assemble raw
 * byte frames and return what SendSequence gives back. Pixel and absolute polygon frames come in a
 * short form with one byte per coordinate and an extended form with two little-endian bytes,
 * chosen by whether any coordinate exceeds 255. Overloads without colours use a black frame and
 * white fill.
 */
using System.Drawing;
using System.Text;
using GALVONIA.Asserts;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Helpers;
using GALVONIA.Text;

namespace GALVONIA.WelraNor.RalraRia.Classic.Drawing
{
	/// <summary>
	/// Most methods are virtual; the two ShowIcon overloads are not.
	/// </summary>
	class DrawingCommandBuilder : IDrawingCommands20, IDrawingCommands
    {
        static NLog.Logger _logger
            = NLog.LogManager.GetLogger("GALVONIA.WelraNor.RalraRia.Drawing.DrawingCommandBuilder");

		private CommandBuilder _baseCmdBuilder;

		protected internal DrawingCommandBuilder(CommandBuilder baseCmdBuilder)
		{
			_baseCmdBuilder = baseCmdBuilder;
		}

		protected void CommandCreated(ICommand cmd)
		{
			_baseCmdBuilder.CommandCreated(cmd);
		}

		protected ICommand SendSequence(byte[] data)
		{
			return _baseCmdBuilder.SendSequence(data);
		}

        #region public methods

        public virtual ICommand DrawRectangle(int xPos, int yPos, int width, int height)
        {
            return DrawRectangle(xPos, yPos, width, height, ShapeFrameColor.BLACK, ShapeFillColor.WHITE);
        }
        /// <summary>
        /// Radius stays 0 and the elliptic flag off; DrawRoundedRectangle differs only in also
        /// setting Radius.
        /// </summary>
        public virtual ICommand DrawRectangle(int xPos, int yPos, int width, int height, ShapeFrameColor frameColor, ShapeFillColor fillColor)
        {
            var cmd = new DrawShapeCommandImpl();
            cmd.XPos = xPos;
            cmd.YPos = yPos;
            cmd.Width = width;
            cmd.Height = height;
            cmd.FillColor = fillColor;
            cmd.FrameColor = frameColor;

            CommandCreated(cmd);

            return cmd;
        }
        public virtual ICommand DrawRoundedRectangle(int xPos, int yPos, int width, int height, int radius)
        {
            return DrawRoundedRectangle(xPos, yPos, width, height, radius, ShapeFrameColor.BLACK, ShapeFillColor.WHITE);
        }
        public virtual ICommand DrawRoundedRectangle(int xPos, int yPos, int width, int height, int radius, ShapeFrameColor frameColor, ShapeFillColor fillColor)
        {
            var cmd = new DrawShapeCommandImpl();
            cmd.XPos = xPos;
            cmd.YPos = yPos;
            cmd.Width = width;
            cmd.Height = height;
            cmd.Radius = radius;
            cmd.FillColor = fillColor;
            cmd.FrameColor = frameColor;

            CommandCreated(cmd);

            return cmd;
        }
        public virtual ICommand DrawCircle(int xPos, int yPos, int radius)
        {
            return DrawCircle(xPos, yPos, radius, ShapeFrameColor.BLACK, ShapeFillColor.WHITE);
        }
        /// <summary>
        /// Converts a centre and radius into the bounding box the shape frame expects. Example:
        /// centre (50, 40), radius 10 gives XPos 40, YPos 30, width and height 20, radius 10.
        /// </summary>
        public virtual ICommand DrawCircle(int xPos, int yPos, int radius, ShapeFrameColor frameColor, ShapeFillColor fillColor)
        {
            var cmd = new DrawShapeCommandImpl();                
            cmd.XPos = xPos - radius; 
            cmd.YPos = yPos - radius;
            cmd.Width = 2 * radius;
            cmd.Height = 2 * radius;
            cmd.Radius = radius;
            cmd.FillColor = fillColor;
            cmd.FrameColor = frameColor;

            CommandCreated(cmd);

            return cmd;
        }
        public virtual ICommand DrawEllipse(int xPos, int yPos, int width, int height)
        {
            return DrawEllipse(xPos, yPos, width, height, ShapeFrameColor.BLACK, ShapeFillColor.WHITE);
        }
        /// <summary>
        /// Sets the elliptic flag so the radius, left at 0, is ignored; unlike DrawCircle, xPos and
        /// yPos pass through unchanged as the box corner.
        /// </summary>
        public virtual ICommand DrawEllipse(int xPos, int yPos, int width, int height, ShapeFrameColor frameColor, ShapeFillColor fillColor)
        {
            var cmd = new DrawShapeCommandImpl();  
            cmd.IgnoreRadiusAndDrawEliptic = true;
            cmd.XPos = xPos;
            cmd.YPos = yPos;
            cmd.Width = width;
            cmd.Height = height;
            cmd.FillColor = fillColor;
            cmd.FrameColor = frameColor;

            CommandCreated(cmd);
            
            return cmd;
        }

        /// <summary>
        /// A line is a two-point polygon, so it follows Polygon's range check and short or extended
        /// choice.
        /// </summary>
        public virtual ICommand DrawLine(bool setPixel, Point startAbsolut, Point endAbsolut) 
        {
            Point[] points = { startAbsolut, endAbsolut };
            return Polygon(setPixel, points);
        }
        public virtual ICommand PixelReset(int xCoordinate, int yCoordinate)
        {
            _logger.Debug("PixelReset start");
            if (_logger.IsInfoEnabled) 
            {
                _logger.Info("PixelReset: xCoordinate:{0} yCoordinate:{1}", xCoordinate, yCoordinate);
            }

            byte[] cmd;

            // Short 4-byte form when both coordinates fit in a byte, otherwise a 6-byte form with
            // two little-endian bytes per coordinate and a different command byte. Example: (300,
            // 10) gives 1B 6E 2C 01 0A 00; (10, 20) gives 1B 4D 0A 14.
            if ((xCoordinate > 255) || (yCoordinate > 255))
            {
                cmd = new byte[6];
                cmd[0] = 0x1b;
                cmd[1] = 0x6e;
                cmd[2] = (byte)xCoordinate;
                cmd[3] = (byte)((0xFF00 & xCoordinate) >> 8);
                cmd[4] = (byte)yCoordinate;
                cmd[5] = (byte)((0xFF00 & yCoordinate) >> 8);
            }
            else
            {
                cmd = new byte[4];
                cmd[0] = 0x1b;
                cmd[1] = 0x4d;
                cmd[2] = (byte)xCoordinate;
                cmd[3] = (byte)yCoordinate;
            }
            _logger.Debug("PixelReset calls SendSequence");
            return SendSequence(cmd);
        }

        public virtual ICommand PixelSet(int xCoordinate, int yCoordinate)
        {
            _logger.Debug("PixelSet start");
            if (_logger.IsInfoEnabled) 
            {
                _logger.Info("PixelSet: xCoordinate:{0} yCoordinate:{1}", xCoordinate, yCoordinate);
            }
            byte[] cmd;
            // Same layout and form choice as PixelReset, with its own pair of command bytes.
            if ((xCoordinate > 255) || (yCoordinate > 255))
            {
                cmd = new byte[6];
                cmd[0] = 0x1b;
                cmd[1] = 0x6d;
                cmd[2] = (byte)xCoordinate;
                cmd[3] = (byte)((0xFF00 & xCoordinate) >> 8);
                cmd[4] = (byte)yCoordinate;
                cmd[5] = (byte)((0xFF00 & yCoordinate) >> 8);
            }
            else
            {
                cmd = new byte[4];
                cmd[0] = 0x1b;
                cmd[1] = 0x4c;
                cmd[2] = (byte)xCoordinate;
                cmd[3] = (byte)yCoordinate;
            }
            _logger.Debug("PixelSet calls SendSequence");
            return SendSequence(cmd);
        }

        public virtual ICommand Polygon(bool setPixel, Point[] points) 
        {
            _logger.Debug("Polygon start");
            if (_logger.IsInfoEnabled) 
            {
                _logger.Info("Polygon: setPixel:{0} points:{1}", setPixel, points);
            }
            // Four slots per point: X low, X high, Y low, Y high. High bytes are written only
            // above 255 and otherwise stay zero from the fresh array.
            byte[] tmpPointsSequence= new byte[points.Length * 4];
            bool extendedMode = false;

            for (int i = 0; i < points.Length; i++) {
                // Any coordinate outside 0 to 65535 throws ArgumentOutOfRangeException, naming the
                // index of the offending point.
                if (points[i].X < 0 || points[i].X > 65535 
                    || points[i].Y < 0 || points[i].Y > 65535) {
                    throw new System.ArgumentOutOfRangeException("Polygon point value out of " 
                        + "range at index " + i + ". Valid values 0-255"); 
                }
                tmpPointsSequence[i * 4] = (byte) points[i].X;
                if (points[i].X > 255) {
                    extendedMode = true;
                    tmpPointsSequence[i * 4 + 1] = 
                        (byte) ((points[i].X & 0xFF00) >> 8);
                }
                tmpPointsSequence[i * 4 + 2] = (byte) points[i].Y;
                if (points[i].Y > 255) {
                    extendedMode = true;
                    tmpPointsSequence[i * 4 + 3] = 
                        (byte) ((points[i].Y & 0xFF00) >> 8);
                }
            }

            byte[] seq;

            // Extended frame: three header bytes, all four bytes per point, then a closing 0xFF,
            // so points * 4 + 4 bytes. Example: (300, 20) and (10, 5) with setPixel give 1B 78 01
            // 2C 01 14 00 0A 00 05 00 FF.
            if (extendedMode) {
                seq = new byte[tmpPointsSequence.Length + 4];
                seq[0] = (byte) 0x1b;
                seq[1] = (byte) 0x78;
                seq[2] = (byte) (setPixel ? 1 : 0);

                System.Buffer.BlockCopy(tmpPointsSequence, 0, seq, 3, 
                    tmpPointsSequence.Length);
                seq[seq.Length - 1] = (byte) 0xFF;
            } else {
                // Short frame keeps only the even slots, the low bytes, giving points * 2 + 4
                // bytes. Example: (10, 20) and (30, 40) with setPixel false give 1B 58 00 0A 14 1E
                // 28 FF; an empty array gives just 1B 58 00 FF.
                seq = new byte[tmpPointsSequence.Length / 2 + 4];
                seq[0] = (byte) 0x1b;
                seq[1] = (byte) 0x58;
                seq[2] = (byte) (setPixel == false ? 0 : 1);

                int max = tmpPointsSequence.Length / 2;
                for (int i = 0; i < max; i++) {
                    seq[i + 3] = tmpPointsSequence[i * 2];
                }
                seq[seq.Length - 1] = (byte) 0xFF;
            }

            _logger.Debug("Polygon calls SendSequence");
            return SendSequence(seq);
        }

        /// <summary>
        /// Points are offsets, each coordinate squeezed into a signed byte by Convert.ToSByte,
        /// which throws OverflowException outside -128 to 127. A negative offset goes out in two's
        /// complement: (-1, 2) becomes FF 02. The frame is header, pairs, then 0xFF, with no
        /// extended form.
        /// </summary>
        public virtual ICommand PolygonRelative(bool setPixel, Point[] points) 
        {
            _logger.Debug("Polygon start");
            if (_logger.IsInfoEnabled) 
            {
                _logger.Info("PolygonRelative: setPixel:{0} points:{1}", setPixel, points);
            }
            byte[] tmpPointsSequence = new byte[points.Length * 2];

            for (int i = 0; i < points.Length; i++) {
                sbyte tmpX = System.Convert.ToSByte(points[i].X);
                sbyte tmpY = System.Convert.ToSByte(points[i].Y);

                tmpPointsSequence[i * 2]     = (byte) tmpX;
                tmpPointsSequence[i * 2 + 1] = (byte) tmpY;
            }

            byte[] seq = new byte[tmpPointsSequence.Length + 4];
            seq[0] = (byte) 0x1b;
            seq[1] = (byte) 0x59;
            seq[2] = (byte) (setPixel == false ? 0 : 1);

            System.Buffer.BlockCopy(tmpPointsSequence, 0, seq, 3, 
                tmpPointsSequence.Length);
            seq[seq.Length - 1] = (byte) 0xFF;

            // The hex dump is built only when debug logging is on, since the concatenation runs
            // before Debug is called.
            if(_logger.IsDebugEnabled) 
            {
                _logger.Debug("PolygonRelative: " + Convert.ToAsciiHex(seq));
            }
            _logger.Debug("PolygonRelative calls SendSequence");
            return SendSequence(seq);
        }

        /// <summary>
        /// Nine-byte frame: three header bytes, four ASCII bytes of fileName, a 1 at index 7 and a
        /// zero last byte. BlockCopy copies exactly four bytes, so a name whose ASCII form is
        /// shorter throws ArgumentException and longer names are cut.
        /// </summary>
        public ICommand ShowIcon(string fileName)
        {
            byte[] data = new byte[9];
            data[0] = 0x1b;
            data[1] = 0x9c;
            data[2] = 2;

            System.Buffer.BlockCopy(
                Encoding.ASCII.GetBytes(fileName), 0, data, 3, 4);

            data[7] = 1;
            return SendSequence(data);
        }

        /// <summary>
        /// A positive key adds a tenth byte, 0x08 for an Enter key and 0 otherwise, after the key
        /// byte; key 0 keeps the nine-byte layout with zero at index 8, so iconnr 1 and key 0 give
        /// the one-argument overload's frame.
        /// </summary>
        public ICommand ShowIcon(string fileName, byte iconnr, byte key, bool isEnterKey)
        {
            byte[] data = null;

            if(key > 0)
            {
                data = new byte[10];
            }
            else
            {
                data = new byte[9];
            }

            data[0] = 0x1b;
            data[1] = 0x9c;
            data[2] = 2;

            System.Buffer.BlockCopy(
                Encoding.ASCII.GetBytes(fileName), 0, data, 3, 4);

            data[7] = iconnr;

            if(key > 0)
            {
                data[8] = key;
                data[9] = (byte)(isEnterKey ? 0x08 : 0x00);
            }
            else
            {
                data[8] = key;
            }

            return SendSequence(data);
        }
        #endregion 
        
	}
}
