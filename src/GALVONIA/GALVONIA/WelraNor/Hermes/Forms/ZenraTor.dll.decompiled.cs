/*
 * Models several widgets of a byte-command frontend protocol. A fax widget gathers image bytes
 * from FAX events and renders them into a Bitmap using raw, run-length or CCITT Group 4 decoding.
 * A keyboard widget builds its layers from a named definition, and tab pages keep their queued
 * commands in step with their index. A radio button unchecks its siblings, and small
 * event-argument and gesture classes carry values. Each widget's ParseCommand lets the base class
 * try first, then matches one command byte of its own and rewinds endPos when the byte is not its
 * own. Outgoing changes are queued as byte lists through AddSetCommand or a page's _commands list.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;

using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.Hermes.Data;
using GALVONIA.Utils;
using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Forms
{
	/// <summary>
	/// The fax image occupies a rectangle given by margins and inclusive last column and row. The
	/// image is not rendered until a FAX package carrying flag bit 2 has arrived.
	/// </summary>
	[WidgetType(WidgetType.FAX)]
	internal class Fax : Widget
	{
		/// <summary>
		/// Taken by a direct cast from byte 10 of a first FAX package, so an unknown byte matches
		/// no case in GetFaxBitmap and the bitmap stays filled with background only.
		/// </summary>
		internal enum CompressionMode
		{
			NoCompression,
			RLECompression,
			CCITTCompression
		}

		/// <summary>
		/// Same bit values as the flag byte tested in ExecuteEvent: bit 1 starts a new image and
		/// bit 2 completes it.
		/// </summary>
		private enum FaxtPackage : byte
		{
			FIRST = 1,
			LAST
		}

		internal const int DefaultWidth = 100;

		internal const int DefaultHeight = 100;

		/// <summary>
		/// Image bytes appended across FAX packages; how they are read depends on _compressionMode.
		/// </summary>
		private List<byte> _buffer = new List<byte>();

		private int _leftMargin;

		private int _topMargin;

		/// <summary>
		/// Inclusive bounds: a left margin of 10 with a width of 20 gives _mostRightCol 29.
		/// </summary>
		private int _mostRightCol;

		private int _mostBottomRow;

		/// <summary>
		/// Cleared by each first package and set by a package with flag bit 2, so a partly received
		/// image is never rendered.
		/// </summary>
		private bool _faxUploaded;

		private CompressionMode _compressionMode;

		internal override Size InitialSize => new Size(100, 100);

		public Fax(IWidgetContainer parent)
			: base(parent)
		{
		}

		internal Fax(IWidgetContainer parent, int id, string name)
			: base(parent, id, name)
		{
		}

		/// <summary>
		/// Only queues the clear command; the locally held fax buffer and flags are left as they
		/// are.
		/// </summary>
		public void Clear()
		{
			AddSetCommand(CreateClearCommand());
		}

		/// <summary>
		/// If the base class consumes nothing, one byte is read as a command; on no match endPos is
		/// stepped back so the caller sees nothing consumed, and a read past the end is rethrown as
		/// ParseWidgetException.
		/// </summary>
		internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
		{
			bool result = base.ParseCommand(data, startPos, out endPos, res);
			if (!result)
			{
				endPos = startPos;
				try
				{
					HermesFrontendCommand hermesFrontendCommand = (HermesFrontendCommand)data[endPos++];
					switch (hermesFrontendCommand)
					{
					case HermesFrontendCommand.CLEAR:
						result = true;
						break;
					default:
						endPos--;
						break;
					}
				}
				catch (Exception innerException)
				{
					throw new ParseWidgetException(this, "The command cannot be parsed --> Fax", innerException);
				}
			}
			return result;
		}

		internal static IList<byte> CreateClearCommand()
		{
			return new List<byte>
			{
				67
			};
		}

		public Bitmap GetFaxBitmap()
		{
			return GetFaxBitmap(Color.White, Color.Black);
		}

		/// <summary>
		/// Returns null until a complete, non-empty upload exists; otherwise the bitmap has the
		/// widget's size, is filled with bg, and fg is drawn for every set bit that falls inside
		/// it.
		/// </summary>
		public Bitmap GetFaxBitmap(Color bg, Color fg)
		{
			Bitmap bitmap = null;
			if (_faxUploaded && _buffer.Count > 0)
			{
				int width = base.Width;
				int height = base.Height;
				bitmap = new Bitmap(width, height);
				using (Graphics graphics = Graphics.FromImage(bitmap))
				{
					graphics.FillRectangle(new SolidBrush(bg), 0, 0, width, height);
				}
				switch (_compressionMode)
				{
				case CompressionMode.NoCompression:
					DecompressNoop(fg, bitmap);
					break;
				case CompressionMode.RLECompression:
					DecompressRLE(fg, bitmap);
					break;
				case CompressionMode.CCITTCompression:
					DecompressCCITT(fg, bitmap);
					break;
				}
			}
			return bitmap;
		}

		/// <summary>
		/// Wraps the buffer as one raw Group 4 strip in an in-memory TIFF sized to the fax
		/// rectangle, then reopens that TIFF with LibTiff to obtain decoded scanlines.
		/// </summary>
		private void DecompressCCITT(Color fg, Bitmap bitmap)
		{
			int width = _mostRightCol - _leftMargin + 1;
			int height = _mostBottomRow - _topMargin + 1;
			// An empty or inverted rectangle leaves the bitmap as plain background.
			if (width <= 0 || height <= 0)
			{
				return;
			}
			MemoryStream memoryStream = new MemoryStream();
			BitMiracle.LibTiff.Classic.Tiff tiff = BitMiracle.LibTiff.Classic.Tiff.ClientOpen("fax.tiff", "w", memoryStream, new BitMiracle.LibTiff.Classic.TiffStream());
			if (tiff == null)
			{
				throw new Exception("Unknown error: cannot open a TIFF image");
			}
			tiff.SetField(BitMiracle.LibTiff.Classic.TiffTag.IMAGEWIDTH, width);
			tiff.SetField(BitMiracle.LibTiff.Classic.TiffTag.IMAGELENGTH, height);
			tiff.SetField(BitMiracle.LibTiff.Classic.TiffTag.BITSPERSAMPLE, 1);
			tiff.SetField(BitMiracle.LibTiff.Classic.TiffTag.SAMPLESPERPIXEL, 1);
			// One strip spanning the full height lets strip 0 hold the whole buffer as written
			// below.
			tiff.SetField(BitMiracle.LibTiff.Classic.TiffTag.ROWSPERSTRIP, height);
			tiff.SetField(BitMiracle.LibTiff.Classic.TiffTag.COMPRESSION, BitMiracle.LibTiff.Classic.Compression.CCITTFAX4);
			tiff.SetField(BitMiracle.LibTiff.Classic.TiffTag.ORIENTATION, BitMiracle.LibTiff.Classic.Orientation.TOPLEFT);
			tiff.SetField(BitMiracle.LibTiff.Classic.TiffTag.PLANARCONFIG, BitMiracle.LibTiff.Classic.PlanarConfig.CONTIG);
			tiff.SetField(BitMiracle.LibTiff.Classic.TiffTag.PHOTOMETRIC, BitMiracle.LibTiff.Classic.Photometric.MINISWHITE);
			tiff.WriteRawStrip(0, _buffer.ToArray(), _buffer.Count);
			tiff.FlushData();
			tiff.Close();
			// The bytes just written are reopened from the first stream's buffer for decoding.
			using (MemoryStream stream = new MemoryStream(memoryStream.GetBuffer()))
			{
				BitMiracle.LibTiff.Classic.Tiff reader = BitMiracle.LibTiff.Classic.Tiff.ClientOpen("read", "r", stream, new BitMiracle.LibTiff.Classic.TiffStream());
				// One byte per 8 pixels, rounded up: a width of 20 needs 3 bytes.
				byte[] scanline = new byte[(width + 7) / 8];
				for (int i = _topMargin; i <= _mostBottomRow; i++)
				{
					if (!reader.ReadScanline(scanline, i - _topMargin))
					{
						throw new Exception("Unknown error: cannot read the TIFF image");
					}
					for (int j = _leftMargin; j <= _mostRightCol; j++)
					{
						// Most significant bit first: pixel offset 9 reads bit 6 of byte 1.
						int bit = 7 - (j - _leftMargin) % 8;
						int byteIndex = (j - _leftMargin) / 8;
						if ((scanline[byteIndex] & (1 << bit)) != 0 && ContainsPixel(bitmap, j, i))
						{
							bitmap.SetPixel(j, i, fg);
						}
					}
				}
			}
		}

		/// <summary>
		/// A zero byte followed by n skips (n + 1) * 8 pixels, which keep the background, so 00 02
		/// skips 24 pixels. Any other byte is 8 literal pixels, most significant bit first; a zero
		/// in the last position counts as a literal byte.
		/// </summary>
		private void DecompressRLE(Color fg, Bitmap bitmap)
		{
			int row = _topMargin;
			int col = _leftMargin;
			for (int i = 0; i < _buffer.Count; i++)
			{
				if (_buffer[i] == 0 && i < _buffer.Count - 1)
				{
					if (!AdvancePixels(ref row, ref col, (_buffer[++i] + 1) * 8))
					{
						break;
					}
				}
				else
				{
					for (int bit = 7; bit > -1; bit--)
					{
						if ((_buffer[i] & (1 << bit)) != 0 && ContainsPixel(bitmap, col, row))
						{
							bitmap.SetPixel(col, row, fg);
						}
						// Stops this byte once the cursor leaves the rectangle; the row check
						// below then ends the outer loop.
						if (!AdvancePixels(ref row, ref col, 1))
						{
							break;
						}
					}
				}
				if (row > _mostBottomRow)
				{
					break;
				}
			}
		}

		/// <summary>
		/// One bit per pixel in row-major order with no row padding: with a width of 10, row 1
		/// starts at bit 5 of byte 1. Decoding stops quietly when the buffer runs out.
		/// </summary>
		private void DecompressNoop(Color fg, Bitmap bitmap)
		{
			int byteIndex = 0;
			int bit = 7;
			for (int i = _topMargin; i <= _mostBottomRow; i++)
			{
				for (int j = _leftMargin; j <= _mostRightCol; j++)
				{
					if (byteIndex >= _buffer.Count)
					{
						return;
					}
					if ((_buffer[byteIndex] & (1 << bit)) != 0 && ContainsPixel(bitmap, j, i))
					{
						bitmap.SetPixel(j, i, fg);
					}
					bit--;
					if (bit < 0)
					{
						byteIndex++;
						bit = 7;
					}
				}
			}
		}

		/// <summary>
		/// Bounds check that keeps SetPixel from throwing when the fax rectangle extends past the
		/// widget size.
		/// </summary>
		private static bool ContainsPixel(Bitmap bitmap, int x, int y)
		{
			return x >= 0 && y >= 0 && x < bitmap.Width && y < bitmap.Height;
		}

		/// <summary>
		/// Moves the cursor right and wraps by the rectangle width each time it passes the last
		/// column. With columns 0 to 9, col 8 advanced by 5 becomes col 3 on the next row. Returns
		/// false once a wrap takes row past the last row.
		/// </summary>
		private bool AdvancePixels(ref int row, ref int col, int nrPixels)
		{
			bool inside = true;
			for (col += nrPixels; col > _mostRightCol && inside; inside = row <= _mostBottomRow || (row == _mostBottomRow && col <= _mostRightCol))
			{
				col -= _mostRightCol - _leftMargin + 1;
				row++;
			}
			return inside;
		}

		internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
		{
			get
			{
				yield return HermesFrontendEvent.FAX;
			}
		}

		/// <summary>
		/// Byte 1 holds flags. When bit 1 is set, offsets 2, 4, 6 and 8 hold ushort left, top,
		/// width and height, byte 10 the mode, byte 11 a data length and data from 12. Otherwise
		/// byte 2 is a length and data from 3 is appended. Bit 2 may arrive in the same package.
		/// </summary>
		internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
		{
			if (eventType == HermesFrontendEvent.FAX)
			{
				DataPackageView commandData = data.CommandData;
				byte flags = commandData[1];
				if ((flags & 1) != 0)
				{
					_faxUploaded = false;
					_leftMargin = CommandBlock.GetUShort(commandData, 2);
					_topMargin = CommandBlock.GetUShort(commandData, 4);
					// Width and height become inclusive last column and row indexes.
					_mostRightCol = _leftMargin + CommandBlock.GetUShort(commandData, 6) - 1;
					_mostBottomRow = _topMargin + CommandBlock.GetUShort(commandData, 8) - 1;
					_compressionMode = (CompressionMode)commandData[10];
					_buffer.Clear();
					if (commandData[11] > 0)
					{
						_buffer.AddRange(commandData.GetSubView(12, commandData[11]));
					}
				}
				else
				{
					_buffer.AddRange(commandData.GetSubView(3, commandData[2]));
				}
				if ((flags & 2) != 0)
				{
					_faxUploaded = true;
				}
			}
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	internal class FormTypeAttribute : Attribute
	{
		private FormType _type;

		/// <summary>
		/// Scans the attributes from the end and returns the first FormTypeAttribute found on the
		/// type or its bases, or null when there is none.
		/// </summary>
		public static FormTypeAttribute GetAttribute(Type typeToSearchIn)
		{
			object[] customAttributes = typeToSearchIn.GetCustomAttributes(typeof(FormTypeAttribute), inherit: true);
			if (customAttributes.Length > 0)
			{
				for (int i = customAttributes.Length - 1; i >= 0; i--)
				{
					object obj = customAttributes[i];
					if (obj is FormTypeAttribute)
					{
						return (FormTypeAttribute)obj;
					}
				}
			}
			return null;
		}

		public FormTypeAttribute(FormType type)
		{
			_type = type;
		}

		public FormType FormType => _type;
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	/// <summary>
	/// Holds the group and item ids exactly as given, with no checks.
	/// </summary>
	public class EventFromInvalidListItemEventArgs : EventArgs
	{
		private readonly int _groupId;

		private readonly int _itemId;

		public int GroupId => _groupId;

		public int ItemId => _itemId;

		public EventFromInvalidListItemEventArgs(int groupId, int itemId)
		{
			_groupId = groupId;
			_itemId = itemId;
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	public class Gesture
	{
		private readonly GestureType _type;

		private readonly Point _hotPoint;

		public GestureType Type => _type;

		public Point HotPoint => _hotPoint;

		internal Gesture(GestureType type, Point hotPoint)
		{
			_type = type;
			_hotPoint = hotPoint;
		}

		public override string ToString()
		{
			// Produces text such as "<type> at <point>" from the enum name and Point.ToString.
			return string.Format("{0} at {1}", _type, _hotPoint);
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	/// <summary>
	/// Layers exist only after a definition is set. Select and enable commands parsed before that
	/// are kept in the pending fields and applied by SetKeyboardDefinition.
	/// </summary>
	[WidgetType(WidgetType.KEYBOARD)]
	internal class Keyboard : CompositeWidget
	{
		private KeyboardLayers _layers = new KeyboardLayers();

		private KeyboardLayer _lastSelectedLayer;

		internal const int DefaultWidth = 268;

		internal const int DefaultHeight = 198;

		private ObjectChangeMonitor<KeyboardDefinition> _keyboardDefinition;

		private ObjectChangeMonitor<short> _enabledLayers;

		private EventActions _selectedActions;

		/// <summary>
		/// A value of -1 means no layer selection is pending.
		/// </summary>
		private int _loadedSelectedIndex = -1;

		/// <summary>
		/// A value of -1 means no enable mask is pending.
		/// </summary>
		private int _loadedEnabledLayerMask = -1;

		internal override Size InitialSize => new Size(268, 198);

		public KeyboardLayers Layers => _layers;

		/// <summary>
		/// Assigning a different definition queues the definition command and rebuilds every layer;
		/// assigning the same reference does nothing.
		/// </summary>
		public KeyboardDefinition Definition
		{
			get
			{
				return _keyboardDefinition.Value;
			}
			set
			{
				if (value != _keyboardDefinition.Value)
				{
					_keyboardDefinition.Value = value;
					SetKeyboardDefinition(value);
				}
			}
		}

		/// <summary>
		/// Falls back to the first layer when none has been selected, and is null while there are
		/// no layers.
		/// </summary>
		internal KeyboardLayer LastSelectedLayer
		{
			get
			{
				if (_lastSelectedLayer == null && _layers.Count > 0)
				{
					_lastSelectedLayer = _layers[0];
				}
				return _lastSelectedLayer;
			}
		}

		public Keyboard(IWidgetContainer parent)
			: base(parent)
		{
			_keyboardDefinition = new ObjectChangeMonitor<KeyboardDefinition>(OnModifiedObject, null);
			_enabledLayers = new ObjectChangeMonitor<short>(OnModifiedObject, -1);
		}

		internal Keyboard(IWidgetContainer parent, int id, string name)
			: base(parent, id, name)
		{
			_keyboardDefinition = new ObjectChangeMonitor<KeyboardDefinition>(OnModifiedObject, null);
			_enabledLayers = new ObjectChangeMonitor<short>(OnModifiedObject, -1);
		}

		/// <summary>
		/// The layer index is sent as one byte and remembered as the last selected layer.
		/// </summary>
		internal void SelectLayer(KeyboardLayer layer)
		{
			AddSetCommand(CreateSelectLayerCommand((byte)layer.Index));
			_lastSelectedLayer = layer;
		}

		internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
		{
			bool result = base.ParseCommand(data, startPos, out endPos, res);
			if (!result)
			{
				endPos = startPos;
				try
				{
					HermesFrontendCommand hermesFrontendCommand = (HermesFrontendCommand)data[endPos++];
					switch (hermesFrontendCommand)
					{
					case HermesFrontendCommand.KEYBOARD_SET_KEYBOARD_DEFINITION:
					{
						string text = CommandBlock.GetText(data, endPos, out endPos);
						if (res != null && res.KeyboardDefinitions != null)
						{
							Definition = res.KeyboardDefinitions[text];
						}
						else
						{
							Definition = new KeyboardDefinition(text, new List<string>());
						}
						result = true;
						break;
					}
					case HermesFrontendCommand.KEYBOARD_SELECT_LAYER:
					{
						// A single byte picks the layer. An out-of-range index throws, and the
						// exception is wrapped below.
						int layerIndex = data[endPos++];
						if (_layers.Count > 0)
						{
							_layers[layerIndex].Select();
						}
						else
						{
							_loadedSelectedIndex = layerIndex;
						}
						result = true;
						break;
					}
					case HermesFrontendCommand.KEYBOARD_ENABLE_LAYERS:
					{
						// Bit n enables layer n, so mask 5 enables layers 0 and 2. Each Enabled
						// change re-queues the full mask.
						short mask = CommandBlock.GetShort(data, ref endPos);
						if (_layers.Count > 0)
						{
							foreach (KeyboardLayer layer in Layers)
							{
								layer.Enabled = ((1 << layer.Index) & mask) > 0;
							}
						}
						else
						{
							_loadedEnabledLayerMask = mask;
						}
						result = true;
						break;
					}
					default:
						endPos--;
						break;
					}
				}
				catch (Exception innerException)
				{
					throw new ParseWidgetException(this, "The command cannot be parsed --> HKeyboard", innerException);
				}
			}
			return result;
		}

		/// <summary>
		/// A pending selection is applied only when its index exists and is then cleared; the
		/// pending enable mask is applied and kept.
		/// </summary>
		private void SetKeyboardDefinition(KeyboardDefinition definition)
		{
			AddSetCommand(CreateSetKeyboardDefinitionCommand(definition.Name));
			_layers.Set(this, definition);
			if (_loadedSelectedIndex >= 0 && _layers.Count > _loadedSelectedIndex)
			{
				_layers[_loadedSelectedIndex].Select();
				_loadedSelectedIndex = -1;
			}
			if (_loadedEnabledLayerMask >= 0 && _layers.Count > 0)
			{
				foreach (KeyboardLayer layer in Layers)
				{
					layer.Enabled = ((1 << layer.Index) & _loadedEnabledLayerMask) > 0;
				}
			}
		}

		/// <summary>
		/// Rebuilds the mask from every layer: layers 0 and 3 enabled give 9.
		/// </summary>
		internal void UpdateEnableLayers()
		{
			int mask = 0;
			foreach (KeyboardLayer layer in _layers)
			{
				if (layer.Enabled)
				{
					mask |= 1 << layer.Index;
				}
			}
			AddSetCommand(CreateEnableLayersCommand((short)mask));
		}

		internal static IList<byte> CreateSetKeyboardDefinitionCommand(string path)
		{
			List<byte> list = new List<byte>
			{
				241
			};
			CommandBlock.AddText(list, path);
			return list;
		}

		/// <summary>
		/// The signed mask is sent as its unsigned 16-bit form.
		/// </summary>
		internal static IList<byte> CreateEnableLayersCommand(short layersMask)
		{
			List<byte> list = new List<byte>();
			list.Add(242);
			CommandBlock.AddShort((ushort)layersMask, list);
			return list;
		}

		internal static IList<byte> CreateSelectLayerCommand(byte indexLayer)
		{
			return new List<byte>
			{
				243,
				indexLayer
			};
		}

		internal EventActions OnSelectedActions => _selectedActions;

		/// <summary>
		/// No events are accepted, and ExecuteEvent does nothing.
		/// </summary>
		internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
		{
			get
			{
				yield break;
			}
		}

		internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
		{
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	internal class KeyboardLayers : IEnumerable<KeyboardLayer>, System.Collections.IEnumerable
	{
		private List<KeyboardLayer> _layers = new List<KeyboardLayer>(5);

		private Dictionary<string, KeyboardLayer> _layersName = new Dictionary<string, KeyboardLayer>(5);

		public int Count => _layers.Count;

		public KeyboardLayer this[int index] => _layers[index];

		/// <summary>
		/// An unknown name throws KeyNotFoundException from the dictionary.
		/// </summary>
		public KeyboardLayer this[string name] => _layersName[name];

		internal KeyboardLayers()
		{
		}

		/// <summary>
		/// Indexes follow the order of LayerNames. A duplicate name makes Dictionary.Add throw
		/// after the earlier layers have already been added.
		/// </summary>
		internal void Set(Keyboard kb, KeyboardDefinition definition)
		{
			_layers.Clear();
			_layersName.Clear();
			int index = 0;
			foreach (string layerName in definition.LayerNames)
			{
				KeyboardLayer keyboardLayer = new KeyboardLayer(kb, layerName, index++);
				_layers.Add(keyboardLayer);
				_layersName.Add(layerName, keyboardLayer);
			}
		}

		public IEnumerator<KeyboardLayer> GetEnumerator()
		{
			return _layers.GetEnumerator();
		}

		System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
		{
			return _layers.GetEnumerator();
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	internal class KeyboardLayer
	{
		private Keyboard _kb;

		private int _index;

		private bool _enabled;

		private string _name;

		public string Name => _name;

		/// <summary>
		/// Only a real change notifies the keyboard, which then queues the mask for all layers. New
		/// layers start enabled without sending anything.
		/// </summary>
		public bool Enabled
		{
			get
			{
				return _enabled;
			}
			set
			{
				if (_enabled != value)
				{
					_enabled = value;
					_kb.UpdateEnableLayers();
				}
			}
		}

		internal int Index => _index;

		internal KeyboardLayer(Keyboard kb, string name, int index)
		{
			_kb = kb;
			_name = name;
			_index = index;
			_enabled = true;
		}

		public void Select()
		{
			_kb.SelectLayer(this);
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	/// <summary>
	/// Queued page commands carry the page index in byte 1, so an index change patches them in
	/// place instead of rebuilding them.
	/// </summary>
	internal class TabPage : SimpleContainer, IWidgetContainer, IWidget
	{
		internal const int DefaultTabWidth = 50;

		private GALVONIA.WelraNor.Hermes.Resources.Image _icon;

		private string _text = string.Empty;

		private int _tabWidth = 50;

		private int _tabIndex = -1;

		/// <summary>
		/// Values above 255 throw. The parent gets the old and new index as bytes, and then the
		/// four page command kinds are rewritten with the new index.
		/// </summary>
		internal int Index
		{
			get
			{
				return _tabIndex;
			}
			set
			{
				if (value != _tabIndex)
				{
					if (value > 255)
					{
						throw new ArgumentOutOfRangeException("Index of TabPage exceeds maximum");
					}
					((TabWidget)base.Parent).ChangeIndexOfTabPage((byte)_tabIndex, (byte)value);
					_tabIndex = value;
					ChangeIndexInCommand(HermesFrontendCommand.TABWIDGET_CREATE_WIDGET_IN_TABPAGE, (byte)value);
					ChangeIndexInCommand(HermesFrontendCommand.TABWIDGET_SET_TABTEXT, (byte)value);
					ChangeIndexInCommand(HermesFrontendCommand.TABWIDGET_SET_TABICON, (byte)value);
					ChangeIndexInCommand(HermesFrontendCommand.TABWIDGET_SET_TABSIZE, (byte)value);
				}
			}
		}

		public TabWidget Parent => (TabWidget)base.Parent;

		public Size ClientSize => Parent.ClientAreaSize;

		/// <summary>
		/// Replaces any earlier set-text command, so only the latest text stays queued.
		/// </summary>
		public virtual string Text
		{
			get
			{
				return _text;
			}
			set
			{
				if (_text != value)
				{
					_text = value;
					RemoveCommand(HermesFrontendCommand.TABWIDGET_SET_TABTEXT);
					IList<byte> data = TabWidget.CreateSetTabTextCommand((byte)Index, value);
					_commands.Add(ProtocolLayer.ProtocolFactory.CreateCommand(data));
				}
			}
		}

		public GALVONIA.WelraNor.Hermes.Resources.Image Icon
		{
			get
			{
				return _icon;
			}
			set
			{
				if (_icon != value)
				{
					_icon = value;
					RemoveCommand(HermesFrontendCommand.TABWIDGET_SET_TABICON);
					// A null icon queues a clear-icon command instead.
					IList<byte> data = (value != null) ? TabWidget.CreateSetTabIconCommand((byte)Index, value) : TabWidget.CreateClearTabIconCommand((byte)Index);
					_commands.Add(ProtocolLayer.ProtocolFactory.CreateCommand(data));
				}
			}
		}

		public virtual int TabWidth
		{
			get
			{
				return _tabWidth;
			}
			set
			{
				if (_tabWidth != value)
				{
					_tabWidth = value;
					RemoveCommand(HermesFrontendCommand.TABWIDGET_SET_TABSIZE);
					IList<byte> data = TabWidget.CreateSetTabWidthCommand((byte)Index, (short)value);
					_commands.Add(ProtocolLayer.ProtocolFactory.CreateCommand(data));
				}
			}
		}

		internal TabPage(TabWidget parent, int tabIndex)
			: base(parent, parent.IDProvider)
		{
			// Routes creation of child widgets through a command that places them inside this
			// page.
			BuildCreateWidgetCmdDelegate = BuildCreateWidgetCommand_Delegate;
			_tabIndex = tabIndex;
		}

		internal TabPage(TabWidget parent, int index, string text)
			: base(parent, parent.IDProvider)
		{
			BuildCreateWidgetCmdDelegate = BuildCreateWidgetCommand_Delegate;
			_tabIndex = index;
			_text = text;
		}

		internal TabPage(TabWidget parent, int index, string text, GALVONIA.WelraNor.Hermes.Resources.Image icon, int tabWidth)
			: base(parent, parent.IDProvider)
		{
			BuildCreateWidgetCmdDelegate = BuildCreateWidgetCommand_Delegate;
			_tabIndex = index;
			_text = text;
			// These go through the property setters so commands are queued, which is why _tabIndex
			// is set first. A null icon or a width of 50 matches the field defaults and queues
			// nothing.
			Icon = icon;
			TabWidth = tabWidth;
		}

		/// <summary>
		/// Writes the new index into byte 1 of each matching command and assigns the array back
		/// through RawData.
		/// </summary>
		private void ChangeIndexInCommand(HermesFrontendCommand cmdId, byte newIndex)
		{
			foreach (GALVONIA.WelraNor.Utils.ICommand command in _commands)
			{
				byte[] rawData = command.RawData;
				if (rawData[0] == (byte)cmdId)
				{
					rawData[1] = newIndex;
					command.RawData = rawData;
				}
			}
		}

		/// <summary>
		/// Removes only the first match; the break stops iteration at once because the list was
		/// just changed.
		/// </summary>
		private void RemoveCommand(HermesFrontendCommand cmdId)
		{
			foreach (GALVONIA.WelraNor.Utils.ICommand command in _commands)
			{
				if (command.RawData[0] == (byte)cmdId)
				{
					_commands.Remove(command);
					break;
				}
			}
		}

		private GALVONIA.WelraNor.Utils.ICommand BuildCreateWidgetCommand_Delegate(Widget w)
		{
			// The current Index is captured when each child's create command is built.
			return new CreateWidgetInTabPageCommand(Index, w);
		}

		/// <summary>
		/// The page also removes itself from the parent's page list after the base teardown.
		/// </summary>
		public override void Destroy()
		{
			base.Destroy();
			Parent.Pages.Remove(this);
		}

		/// <summary>
		/// Pages are equal when index, tab width, text (current-culture compare) and parent match;
		/// icon and children are ignored.
		/// </summary>
		public override bool Equals(object obj)
		{
			TabPage tabPage = obj as TabPage;
			if (tabPage != null && tabPage.Index == Index && tabPage.TabWidth == TabWidth && string.Compare(tabPage.Text, Text, StringComparison.CurrentCulture) == 0)
			{
				return tabPage.Parent == Parent;
			}
			return false;
		}

		public override int GetHashCode()
		{
			return base.GetHashCode() ^ Index ^ Parent.ID;
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	public class ListCellEventArgs : EventArgs
	{
		private readonly IRecord _item;

		private readonly int _cellIndex;

		/// <summary>
		/// Throws when the args were built from an IRecord that is not a ListItem; Record works in
		/// both cases.
		/// </summary>
		public ListItem Item
		{
			get
			{
				if (!(_item is ListItem))
				{
					throw new InvalidCastException("Clicked list-item is an IRecord, not a ListItem!");
				}
				return (ListItem)_item;
			}
		}

		public IRecord Record => _item;

		public int CellIndex => _cellIndex;

		public ListCellEventArgs(ListItem item, int cellIndex)
		{
			_item = item;
			_cellIndex = cellIndex;
		}

		public ListCellEventArgs(IRecord item, int cellIndex)
		{
			_item = item;
			_cellIndex = cellIndex;
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	public class ListCellRegionClickEventArgs : ListCellButtonClickEventArgs
	{
		private readonly int _region;

		public int Region => _region;

		/// <summary>
		/// The ListItem overload forwards as an IRecord so both paths share one constructor.
		/// </summary>
		public ListCellRegionClickEventArgs(ListItem item, int cellIndex, int region, Point clickPosition)
			: this((IRecord)item, cellIndex, region, clickPosition)
		{
		}

		public ListCellRegionClickEventArgs(IRecord item, int cellIndex, int region, Point clickPosition)
			: base(item, cellIndex, clickPosition)
		{
			_region = region;
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	public class ListCellRegionGestureEventArgs : ListCellGestureEventArgs
	{
		private readonly int _region;

		public int Region => _region;

		/// <summary>
		/// Same forwarding as the click args, with a gesture instead of a position.
		/// </summary>
		public ListCellRegionGestureEventArgs(ListItem item, int cellIndex, int region, Gesture gesture)
			: this((IRecord)item, cellIndex, region, gesture)
		{
		}

		public ListCellRegionGestureEventArgs(IRecord item, int cellIndex, int region, Gesture gesture)
			: base(item, cellIndex, gesture)
		{
			_region = region;
		}
	}
}
namespace GALVONIA.WelraNor.Hermes.Forms
{
	/// <summary>
	/// Only one radio button among the children of a CompositeWidget is left checked by the Checked
	/// setter.
	/// </summary>
	[WidgetType(WidgetType.RADIOBUTTON)]
	internal class RadioButton : Widget
	{
		private ObjectChangeMonitor<bool> _checked;

		internal const int DefaultWidth = 20;

		internal const int DefaultHeight = 20;

		internal override Size InitialSize => new Size(20, 20);

		/// <summary>
		/// Setting true queues the check command and unchecks the siblings. Setting false sends
		/// nothing and only drops a pending command keyed 84, the same byte CreateSetCheckedCommand
		/// emits.
		/// </summary>
		public bool Checked
		{
			get
			{
				return _checked.Value;
			}
			set
			{
				if (value != _checked.Value)
				{
					_checked.Value = value;
					if (value)
					{
						SetChecked(Checked);
						UncheckOtherRadioButtons();
					}
					else if (_setCommands.ContainsKey(84))
					{
						_setCommands.Remove(84);
					}
				}
			}
		}

		public RadioButton(IWidgetContainer parent)
			: base(parent)
		{
			_checked = new ObjectChangeMonitor<bool>(OnModifiedObject, initialValue: false);
		}

		internal RadioButton(IWidgetContainer parent, int id, string name)
			: base(parent, id, name)
		{
			_checked = new ObjectChangeMonitor<bool>(OnModifiedObject, initialValue: false);
		}

		/// <summary>
		/// Each sibling set to false just drops its own pending command, so the recursion goes no
		/// deeper than one level.
		/// </summary>
		private void UncheckOtherRadioButtons()
		{
			if (!(base.Parent is CompositeWidget))
			{
				return;
			}
			foreach (Widget childWidget in ((CompositeWidget)base.Parent).ChildWidgets)
			{
				if (childWidget is RadioButton && childWidget != this)
				{
					((RadioButton)childWidget).Checked = false;
				}
			}
		}

		private void SetChecked(bool check)
		{
			AddSetCommand(CreateSetCheckedCommand(check));
		}

		private static IList<byte> CreateSetCheckedCommand(bool check)
		{
			return new List<byte>
			{
				84
			};
		}

		internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
		{
			get
			{
				yield return HermesFrontendEvent.CHECK_CHANGED;
			}
		}

		/// <summary>
		/// A CHECK_CHANGED value of 1 means checked. It is written to the monitor directly, so no
		/// command is queued and no sibling changes, and then the monitor's AcceptChanges is
		/// called.
		/// </summary>
		internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
		{
			DataPackageView commandData = data.CommandData;
			switch (eventType)
			{
			case HermesFrontendEvent.CHECK_CHANGED:
				_checked.Value = commandData[1] == 1;
				_checked.AcceptChanges();
				break;
			}
		}

		internal override bool ParseCommand(IList<byte> data, int startPos, out int endPos, IResources res)
		{
			bool result = base.ParseCommand(data, startPos, out endPos, res);
			if (!result)
			{
				endPos = startPos;
				try
				{
					switch ((HermesFrontendCommand)data[endPos++])
					{
					// Goes through the Checked setter, so siblings are unchecked just as for a
					// local change.
					case HermesFrontendCommand.RADIOBUTTON_SET_CHECK:
						Checked = true;
						result = true;
						break;
					default:
						endPos--;
						break;
					}
				}
				catch (Exception innerException)
				{
					throw new ParseWidgetException(this, "The command cannot be parsed --> HRadioButton", innerException);
				}
			}
			return result;
		}
	}
}
