// The classic handhelds' command builder interfaces and command types that no file of the part holds, written
// from their implementers (the *CommandBuilder and *CommandImpl classes beside this file) and callers.
using System.Drawing;
using System.Text;
using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia.Classic
{
    /// <summary>Coordinates of Locate/Scroll: text lines and columns or graphic pixels.</summary>
    enum Orientation
    {
        Text = 0,
        Graphic = 1,
    }

    /// <summary>Third byte of the power off sequence (ESC 0xA6 mode).</summary>
    enum PowerOffMode : byte
    {
        /// <summary>
        /// Off is 0, so a default PowerOffMode value means off rather than standby.
        /// </summary>
        Off = 0x00,
        Standby = 0x01,
    }
}

namespace GALVONIA.WelraNor.RalraRia.Classic.Drawing
{
    /// <summary>Frame colour byte of a shape command.</summary>
    enum ShapeFrameColor : byte
    {
        /// <summary>
        /// Both colour enums use the same values, white 0 and black 1, so a default value of either
        /// type is white.
        /// </summary>
        WHITE = 0x00,
        BLACK = 0x01,
    }

    /// <summary>Fill colour byte of a shape command.</summary>
    enum ShapeFillColor : byte
    {
        WHITE = 0x00,
        BLACK = 0x01,
    }

    /// <summary>
    /// Every member returns an ICommand. The overloads without colour parameters leave the colours
    /// to the implementer.
    /// </summary>
    interface IDrawingCommands
    {
        ICommand DrawRectangle(int xPos, int yPos, int width, int height);
        ICommand DrawRectangle(int xPos, int yPos, int width, int height, ShapeFrameColor frameColor, ShapeFillColor fillColor);
        ICommand DrawRoundedRectangle(int xPos, int yPos, int width, int height, int radius);
        ICommand DrawRoundedRectangle(int xPos, int yPos, int width, int height, int radius, ShapeFrameColor frameColor, ShapeFillColor fillColor);
        ICommand DrawCircle(int xPos, int yPos, int radius);
        ICommand DrawCircle(int xPos, int yPos, int radius, ShapeFrameColor frameColor, ShapeFillColor fillColor);
        ICommand DrawEllipse(int xPos, int yPos, int width, int height);
        ICommand DrawEllipse(int xPos, int yPos, int width, int height, ShapeFrameColor frameColor, ShapeFillColor fillColor);
        /// <summary>
        /// Unlike the shape methods, which take separate int coordinates, the line and polygon
        /// methods take System.Drawing.Point values.
        /// </summary>
        ICommand DrawLine(bool setPixel, Point startAbsolut, Point endAbsolut);
        ICommand PixelReset(int xCoordinate, int yCoordinate);
        ICommand PixelSet(int xCoordinate, int yCoordinate);
        /// <summary>
        /// The two polygon methods share a signature; only the method chosen tells absolute from
        /// relative points.
        /// </summary>
        ICommand Polygon(bool setPixel, Point[] points);
        ICommand PolygonRelative(bool setPixel, Point[] points);
    }

    /// <summary>
    /// Code holding only IDrawingCommands cannot show icons and needs this derived interface for
    /// that.
    /// </summary>
    interface IDrawingCommands20 : IDrawingCommands
    {
        ICommand ShowIcon(string fileName);
        ICommand ShowIcon(string fileName, byte iconnr, byte key, bool isEnterKey);
    }

    /// <summary>
    /// One shape command type carries both Radius and Width/Height, matching the parameter sets of
    /// all four Draw shape methods above.
    /// </summary>
    interface IDrawShapeCommand : ICommand
    {
        bool RelativeCoordinates { get; set; }
        bool IgnoreRadiusAndDrawEliptic { get; set; }
        int XPos { get; set; }
        int YPos { get; set; }
        int Radius { get; set; }
        int Width { get; set; }
        int Height { get; set; }
        ShapeFillColor FillColor { get; set; }
        ShapeFrameColor FrameColor { get; set; }
    }
}

namespace GALVONIA.WelraNor.RalraRia.Classic.Files
{
    /// <summary>
    /// Open and Delete each come in a byte and a FileExtension form; the byte form also accepts
    /// values that the enum does not name.
    /// </summary>
    interface IFileCommands
    {
        ICommand Open(string name, byte ext, bool create);
        ICommand Open(string name, FileExtension ext, bool create);
        /// <summary>
        /// fixedFileSize is a ushort, so a fixed file size can be at most 65535.
        /// </summary>
        ICommand Open(string name, byte ext, bool create, ushort fixedFileSize, byte[] initHeaderData);
        ICommand Open(string name, FileExtension ext, bool create, ushort fixedFileSize, byte[] initHeaderData);
        /// <summary>
        /// dataLength is a byte, so a single read asks for at most 255 bytes; ReadAbsolute takes a
        /// long address.
        /// </summary>
        ICommand Read(byte dataLength);
        ICommand ReadAbsolute(long address, byte dataLength);
        ICommand Status();
        /// <summary>
        /// index and count select a slice of data, so part of an array can be written without
        /// copying it first.
        /// </summary>
        ICommand Write(byte[] data, int index, int count);
        ICommand WriteAbsolute(long address, byte[] data, int index, int count);
        /// <summary>
        /// Addresses come as ushort or byte arrays, each with or without a file name and extension.
        /// </summary>
        ICommand ExecuteSequenceBlock(ushort[] seqAddresses);
        ICommand ExecuteSequenceBlock(byte[] seqAddresses);
        ICommand ExecuteSequenceBlock(string fileName, byte ext, ushort[] seqAddresses);
        ICommand ExecuteSequenceBlock(string fileName, byte ext, byte[] seqAddresses);
        /// <summary>
        /// Unlike the other members, this returns the more specific ISaveSequenceBlockCommand type.
        /// </summary>
        ISaveSequenceBlockCommand SaveSequenceBlock(byte syncNumber, bool executeAfterSave, ISequenceBlock[] blockData);
        ICommand Delete(byte ext);
        ICommand Delete(FileExtension ext);
        ICommand Delete(string name, byte ext);
        ICommand Delete(string name, FileExtension ext);
        ICommand Dir();
    }
}

namespace GALVONIA.WelraNor.RalraRia.Classic.IsoTXP
{
    /// <summary>
    /// Both overloads have the same signatures as ILegicCommands.ReadUIDs.
    /// </summary>
    interface IIsoTxpCommands
    {
        ICommand ReadUIDs(int timeout);
        ICommand ReadUIDs(int timeout, bool clearKeyActivationEnabled, bool enableCardReader);
    }
}

namespace GALVONIA.WelraNor.RalraRia.Classic.Legic
{
    /// <summary>
    /// ANY is the only value and is 0, so a default LegicSegment is ANY.
    /// </summary>
    enum LegicSegment
    {
        ANY = 0,
    }

    /// <summary>
    /// NONE is the only value and is 0, so a default LegicCRC is NONE.
    /// </summary>
    enum LegicCRC
    {
        NONE = 0,
    }

    interface ILegicCommand : ICommand
    {
        SearchSegmentProperties SearchProperties { get; set; }
        int Timeout { get; set; }
    }

    interface ILegicReadDataCommand : ILegicCommand
    {
        int CRCAddress { get; set; }
        CRCFlagsPrime CRCFlagsPrime { get; set; }
        LegicCRC CRCType { get; set; }
        int DataAddress { get; set; }
        int DataLength { get; set; }
    }

    interface ILegicCommands
    {
        /// <summary>
        /// Both cash methods return ILegicCommand, so the caller can still set Timeout and
        /// SearchProperties on the result.
        /// </summary>
        ILegicCommand DevaluateCash(string searchUID, int index, int value);
        ILegicCommand RevaluateCash(string searchUID, int index, int value);
        ILegicCommand ReadCash(int index);
        /// <summary>
        /// The returned ILegicReadDataCommand exposes CRCAddress, CRCFlagsPrime and CRCType, which
        /// ReadData takes no parameter for, so they are set on the result.
        /// </summary>
        ILegicReadDataCommand ReadData(int dataAddress, int dataLength, int searchIndex, int stampLength);
        ICommand ReadUIDs(int timeout);
        ICommand ReadUIDs(int timeout, bool clearKeyActivationEnabled, bool enableCardReader);
        ICommand SetCashOptions(int timeout, int cashTimeout, int cashRetries, int sscApplication, int objectNumber, int currency);
    }
}

namespace GALVONIA.WelraNor.RalraRia.Classic.List
{
    /// <summary>List type byte of the set list type command.</summary>
    enum OMList : byte
    {
        STANDARD = 0x00,
    }

    /// <summary>Type byte of a list entry.</summary>
    enum OMListEntry : byte
    {
        /// <summary>
        /// TEXT is 0, so ListEntryImpl's entry type stays TEXT unless Type is assigned.
        /// </summary>
        TEXT = 0x00,
    }

    /// <summary>
    /// Entries are created through the Add methods, each of which returns the new IListEntry;
    /// EntryCount and IsDynamic have no setter here.
    /// </summary>
    interface IOMList : ICommandList
    {
        int EntryCount { get; }
        IListEntry AddListLinkEntry(string text, string listFileName);
        /// <summary>
        /// A linked list can be given by its file name or by the IOMList object itself.
        /// </summary>
        IListEntry AddListLinkEntry(string text, IOMList list);
        IListEntry AddMacroLinkEntry(string text, int macroNumber);
        IListEntry AddSpecialEntry(string text, OMListEntry entryType, ListEntryFlags flags, int minParam, int maxParam, int defaultParam);
        IListEntry AddTextEntry(string text);
        string FileName { get; set; }
        string HeaderText { get; set; }
        bool IsDynamic { get; }
        ISetListTypeCommand ListType { get; }
        /// <summary>
        /// ListEntryImpl encodes its text with this, so changing it changes the bytes and length of
        /// every entry whose List is this list.
        /// </summary>
        Encoding TextEncoding { get; set; }
    }

    interface IListEntry : ICommand
    {
        string Text { get; set; }
        bool IsListLinked { get; set; }
        bool IsMacroLinked { get; set; }
        string LinkedListFileName { get; set; }
        int LinkedMacroNumber { get; set; }
        /// <summary>
        /// ListEntryImpl reads TextEncoding through this reference whenever it builds its bytes.
        /// </summary>
        IOMList List { get; set; }
        int MaxParam { get; set; }
        int MinParam { get; set; }
        int DefaultParam { get; set; }
        OMListEntry Type { get; set; }
        ListEntryFlags Flags { get; set; }
    }

    interface ISetListTypeCommand : ICommand
    {
        ListFlags Flags { get; set; }
        OMList Type { get; set; }
        int MaxParam { get; set; }
        int MinParam { get; set; }
        int DefaultParam { get; set; }
    }

    interface IListFileOpenCommand : ICommand
    {
        /// <summary>
        /// Unlike IOMList.IsDynamic, this one can be set.
        /// </summary>
        bool IsDynamic { get; set; }
        string FileName { get; set; }
    }

    /// <summary>
    /// ShowList takes the list by file name or as an IOMList, each with or without the largeFont
    /// flag.
    /// </summary>
    interface IListCommands
    {
        IOMList CreateList(string fileName, string headerText, Encoding textEncoding);
        IOMList CreateList(string fileName, string headerText, Encoding textEncoding, bool dynamic);
        ICommand ShowList(string fileName, bool largeFont);
        ICommand ShowList(IOMList listToShow, bool largeFont);
        ICommand ShowList(string fileName);
        ICommand ShowList(IOMList listToShow);
    }
}

namespace GALVONIA.WelraNor.RalraRia.Classic.BeltPrinter
{
    /// <summary>Character size byte of the belt printer's select font command (as the Hermes belt printer's BeltPrinterFontSize).</summary>
    enum TextSize : byte
    {
        /// <summary>
        /// Each step is half a character: HalfCharacter is 1 and SameScale is 2, so a value n means
        /// n/2 characters, up to FourCharacters at 8.
        /// </summary>
        HalfCharacter = 0x01,
        SameScale = 0x02,
        OneAndHalfCharacter = 0x03,
        TwoCharacters = 0x04,
        TwoAndHalfCharacters = 0x05,
        ThreeCharacters = 0x06,
        ThreeAndHalfCharacters = 0x07,
        FourCharacters = 0x08,
    }

    /// <summary>Font byte of the select font command (as BeltPrinterFontType).</summary>
    enum Font : byte
    {
        /// <summary>
        /// Only these two font bytes are named; any other byte needs a cast.
        /// </summary>
        NormalSizeCharacters = 0x01,
        NormalSizeExternalCharacters = 0x08,
    }

    /// <summary>Rotation byte of the select font command (as BeltPrinterFontRotation).</summary>
    enum Rotation : byte
    {
        /// <summary>
        /// The value counts quarter turns: Degrees180 is 2.
        /// </summary>
        NoRotation = 0x0,
        Degrees90 = 0x1,
        Degrees180 = 0x2,
        Degrees270 = 0x3,
    }

    /// <summary>Paper byte of the print mode setup command.</summary>
    enum PaperMode : byte
    {
        /// <summary>
        /// Continuous is 0, so a default PaperMode is continuous paper.
        /// </summary>
        Continuous = 0x00,
        Label = 0x01,
    }

    interface IBeltPrinterCommands
    {
        ICommand Open();
        ICommand ClearBuffer();
        ICommand MarkerFeed(int feedAfterMarker);
        ICommand PaperFeed(int increments);
        ICommand PrintModeSetup(PaperMode paperMode, int feedDistanceFromMarker);
        /// <summary>
        /// The text encoding is passed on each text call rather than held by the builder.
        /// </summary>
        ICommand PrintOutJob(string infoText, string buttonText, Encoding encoding);
        ICommand PrintStoredImage(int leftBorder, int imageNr);
        ICommand PrintText(string text, Encoding encoding);
        ICommand ReadBuffer(bool staticFile, string fileName);
        /// <summary>
        /// Width and height take separate TextSize values, so the two axes can be scaled
        /// differently.
        /// </summary>
        ICommand SelectFont(int leftBorder, TextSize textWith, TextSize textHeight, Font fontType, Rotation rotation, int spacingDonts);
        /// <summary>
        /// Because this is a params array, SetTabs() with no positions compiles and passes an empty
        /// array.
        /// </summary>
        ICommand SetTabs(params int[] tabPositions);
        ICommand WriteBuffer(bool staticFile, string fileName);
    }
}
