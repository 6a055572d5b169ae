/*
 * Builds commands for the Android service of a handheld and decodes the replies it sends back.
 * Each Put, Set and Add method encodes one command as an id byte followed by text and value bytes,
 * and appends it to a pending list. The CommandBlocks property drains that list into Android
 * blocks with ID 0. DecodeCommandBlock walks incoming data and collects extras in a Bundle until
 * an ACTIVITY_DONE or ACTIVITY_ERROR event hands them to the callbacks stored by
 * StartActivityForResult. GetInstalledUserApps separately reads a package list file from the
 * device in chunks and parses it as XML.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Text;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Hermes;
using System.Xml;
using GALVONIA.WelraNor.Hermes.FileIO;

namespace GALVONIA.WelraNor.Hermes.Android
{
	// this class implements the methods dealing only with commands/command blocks
	// NO methods of IAndroid are implemented here; this class is only a building block
	// for implementing the interface (by AndroidService) and can also be used for building macros (i.e. blocks of commands)
	class AndroidServiceCommands : IAndroidServiceCommands, IAndroidServiceMacroCommands, ICommandBlockSource
	{
		/// <summary>
		/// Ids of the extras and events found in received data. EXTRA_DEFINE_ARRAY introduces a
		/// typed list under a key, and later extras with the same key are appended to it.
		/// </summary>
		internal enum EventID : byte
		{
			EXTRA_BOOL = 1,
			EXTRA_BYTE = 2,
			EXTRA_SHORT = 3,
			EXTRA_INT = 4,
			EXTRA_LONG = 5,
			EXTRA_STRING = 6,
			EXTRA_FLOAT = 7,
			EXTRA_DOUBLE = 8,
			EXTRA_CHAR = 9,
			EXTRA_BYTEARRAY = 10,
			EXTRA_LONG_BYTEARRAY = 11,
			EXTRA_LONG_STRING = 12,
			ACTIVITY_DONE = 13,
			ACTIVITY_ERROR = 14,
			EXTRA_DEFINE_ARRAY = 15,
		}

		// command list where pending commands are added to
		private ICommandList _commands = ProtocolFactory.CreateCommandList();
		/// <summary>
		/// Reply callbacks stored by StartActivityForResult. ACTIVITY_DONE clears both of them,
		/// while ACTIVITY_ERROR clears only the error callback.
		/// </summary>
		private ActivityFinishedDelegate _onFinishedDelegate;
		private ActivityErrorDelegate _onErrorDelegate;

		/// <summary>
		/// Non-null while a package list query is running; GetInstalledUserApps uses it to refuse a
		/// second query.
		/// </summary>
		private PackageListDelegate _packageListDelegate;

		/// <summary>
		/// The open package list file and the bytes read from it so far, kept across the chunked
		/// read callbacks.
		/// </summary>
		private IFile _packageListFile;
		private List<byte> _packageListData;

		internal IHermesDevice Device { get; set; }

		/// <summary>
		/// Accumulates the extras decoded from incoming data, keyed by extra name, until an event
		/// hands them over.
		/// </summary>
		internal class Bundle
		{
			// packages all extras which will be sent to the delegates later on
			private Dictionary<string, object> _extras = new Dictionary<string, object>();

			/// <summary>
			/// Creates the empty typed list for an EXTRA_DEFINE_ARRAY. Element ids without a case
			/// here, such as EXTRA_BYTEARRAY or another EXTRA_DEFINE_ARRAY, throw
			/// NotSupportedException.
			/// </summary>
			private IList CreateArray(EventID type)
			{
				switch (type)
				{
					case EventID.EXTRA_BOOL: return new List<bool>();
					case EventID.EXTRA_BYTE: return new List<byte>();
					case EventID.EXTRA_CHAR: return new List<char>();
					case EventID.EXTRA_DOUBLE: return new List<double>();
					case EventID.EXTRA_FLOAT: return new List<float>();
					case EventID.EXTRA_INT: return new List<int>();
					case EventID.EXTRA_LONG: return new List<long>();
					case EventID.EXTRA_LONG_BYTEARRAY: return new List<RemoteLargeByteArray>();
					case EventID.EXTRA_LONG_STRING: return new List<RemoteLargeString>();
					case EventID.EXTRA_SHORT: return new List<short>();
					case EventID.EXTRA_STRING: return new List<string>();

					default: throw new NotSupportedException("Array type of " + type.ToString() + " is not supported");
				}
			}

			/// <summary>
			/// A key that already holds a list gets the value appended; any other existing value is
			/// replaced. For example, a define-array for key "ids" followed by INT 3 and INT 7
			/// yields a List&lt;int&gt; {3, 7}. A value whose type differs from the list's element
			/// type makes IList.Add throw.
			/// </summary>
			private void Set(string key, object data)
			{
				if (_extras.ContainsKey(key))
				{
					IList list = _extras[key] as IList;
					if (list != null)
					{
						list.Add(data);
						return;
					}
				}

				_extras[key] = data;
			}

			/// <summary>
			/// Reads the id byte, then the key text, then a value whose layout depends on the id,
			/// and leaves pos on the byte after the value. Large byte arrays and strings arrive
			/// only as a 16-bit file id and are wrapped with fromHandheld set to true. The default
			/// case cannot be reached through HandleCommand, which forwards only ids handled here.
			/// </summary>
			private bool HandleExtra(DataPackageView data, ref int pos)
			{
				int newPos;
				byte id = data[pos];
				string key = CommandBlock.GetText(data, pos + 1, out newPos);
				pos = newPos;

				object value = null;
				switch (id)
				{
					case (byte)EventID.EXTRA_BOOL: value = (data[pos++] != 0); break;
					case (byte)EventID.EXTRA_BYTE: value = data[pos++]; break;
					case (byte)EventID.EXTRA_BYTEARRAY: value = CommandBlock.GetBytes(data, pos, out newPos); pos = newPos; break;
					case (byte)EventID.EXTRA_CHAR: value = (char)CommandBlock.GetShort(data, ref pos); break;
					case (byte)EventID.EXTRA_DEFINE_ARRAY:
					{
						// The element type byte follows the key; the define-array entry itself
						// carries no elements.
						EventID type = (EventID)data[pos++];
						value = CreateArray(type);
					} break;

					case (byte)EventID.EXTRA_DOUBLE: value = CommandBlock.GetDouble(data, ref pos); break;
					case (byte)EventID.EXTRA_FLOAT: value = CommandBlock.GetSingle(data, ref pos); break;
					case (byte)EventID.EXTRA_INT: value = CommandBlock.GetInt32(data, ref pos); break;
					case (byte)EventID.EXTRA_LONG: value = CommandBlock.GetLong(data, ref pos); break;
					case (byte)EventID.EXTRA_LONG_BYTEARRAY: value = new RemoteLargeByteArray((UInt16)CommandBlock.GetShort(data, ref pos), true); break;
					case (byte)EventID.EXTRA_LONG_STRING: value = new RemoteLargeString((UInt16)CommandBlock.GetShort(data, ref pos), true); break;
					case (byte)EventID.EXTRA_SHORT: value = CommandBlock.GetShort(data, ref pos); break;
					case (byte)EventID.EXTRA_STRING: value = CommandBlock.GetText(data, pos, out newPos); pos = newPos; break;

					default: throw new InvalidOperationException();
				}

				Set(key, value);

				return true;
			}

			public Dictionary<string, object> Extras
			{
				get { return _extras; }
			}

			/// <summary>
			/// For any id that is not an extra, returns false without moving pos, so
			/// DecodeCommandBlock reads that byte as an event.
			/// </summary>
			public bool HandleCommand(DataPackageView data, ref int pos)
			{
				switch ((EventID)data[pos])
				{
					case EventID.EXTRA_BOOL:
					case EventID.EXTRA_BYTE:
					case EventID.EXTRA_SHORT:
					case EventID.EXTRA_INT:
					case EventID.EXTRA_LONG:
					case EventID.EXTRA_STRING:
					case EventID.EXTRA_FLOAT:
					case EventID.EXTRA_DOUBLE:
					case EventID.EXTRA_CHAR:
					case EventID.EXTRA_BYTEARRAY:
					case EventID.EXTRA_LONG_BYTEARRAY:
					case EventID.EXTRA_LONG_STRING:
					case EventID.EXTRA_DEFINE_ARRAY:
						return HandleExtra(data, ref pos);

					default: return false;
				}
			}
		}

		/// <summary>
		/// Extras collected since the last completed or failed activity. It is created on demand
		/// and reset to null by either event.
		/// </summary>
		public Bundle LastBundle { get; private set; }

		// this method decodes the events received in the command blocks of an ANDROID device
		public void DecodeCommandBlock(ICommandBlock block)
		{
			// Every branch below must advance i, because the for header does not. The bundle
			// survives between calls, so extras split over several blocks still reach the callback
			// of the event that ends them.
			DataPackageView view = block.CommandData;

			for (int i = 0; i < view.Count; )
			{
				// setup a new extras bundle
				if (LastBundle == null)
					LastBundle = new Bundle();

				// is a normal command?
				if (LastBundle.HandleCommand(view, ref i))
					continue; // go on

				// else we have an event
				byte cmdId = view[i++];
				// Any id that is neither an extra nor one of the two events throws, and the rest
				// of the block is abandoned.
				switch ((EventID)cmdId)
				{
					case EventID.ACTIVITY_DONE:
					{
						int result = CommandBlock.GetInt32(view, ref i);

						// The finished callback is copied and cleared before it is called, so it
						// runs at most once per registration. The error callback and the bundle
						// are dropped whether or not a finished callback was set.
						if (_onFinishedDelegate != null)
						{
							// call the function and reset callbacks
							ActivityFinishedDelegate onFinishedDelegate = _onFinishedDelegate;
							_onFinishedDelegate = null;
							onFinishedDelegate(result, LastBundle.Extras);
						}

						_onErrorDelegate = null;
						LastBundle = null;
						break;
					}

					case EventID.ACTIVITY_ERROR:
					{
						int newPos;
						// The error text goes only to the error callback. The bundle collected so
						// far is discarded, and the finished callback stays set.
						string error = CommandBlock.GetText(view, i, out newPos);
						i = newPos;

						if (_onErrorDelegate != null)
						{
							ActivityErrorDelegate onErrorDelegate = _onErrorDelegate;
							_onErrorDelegate = null;
							onErrorDelegate(error);
						}

						_onErrorDelegate = null;
						LastBundle = null;
						break;
					}

					default:
						throw new NotSupportedException("Event with id " + cmdId.ToString() + " not supported");
				}
			} // for
		}

		// implementation of ICommandBlockSource
		public List<ICommandBlock> CommandBlocks
		{
			get
			{
				// Reading this property drains the queue: each pending command becomes its own
				// Android block with ID 0 and the list is cleared. A second read right after
				// returns an empty list.
				List<ICommandBlock> result = new List<ICommandBlock>(1);
				foreach (ICommand c in _commands)
					result.Add((ICommandBlock)HermesCommandBuilder.CreateCMDBlock(HermesService.ANDROID, 0, c));
				_commands.Clear();
				return result;
			}
		}

		/// <summary>
		/// Queues the header of a list extra: EXTRA_DEFINE_ARRAY, then the key, then the element
		/// type, laid out as Bundle.HandleExtra reads it.
		/// </summary>
		private void ExtraDefineArray(string key, CmdID type)
		{
			List<byte> data = new List<byte>(); ;
			data.Add((byte)EventID.EXTRA_DEFINE_ARRAY);
			CommandBlock.AddText(data, key);
			CommandBlock.AddByte((byte)type, data);

			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		public void AddFilterKey(string key)
		{
			List<byte> data = new List<byte>(); ;
			data.Add((byte)14);
			CommandBlock.AddText(data, key);

			_commands.Add(ProtocolFactory.CreateCommand(data));
		}

		/// <summary>
		/// Starts a scalar extra with the id byte followed by the key text. Each PutExtra then
		/// appends its value and queues the command.
		/// </summary>
		private static List<byte> CreateExtra(string key, CmdID id)
		{
			List<byte> data = new List<byte>() { (byte)id };
			CommandBlock.AddText(data, key);
			return data;
		}
		public void PutExtra(string key, byte value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_BYTE);
			CommandBlock.AddByte(value, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		/// <summary>
		/// Negative values keep their bit pattern through the UInt16 cast; for example, -1 is sent
		/// as 0xFFFF.
		/// </summary>
		public void PutExtra(string key, short value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_SHORT);
			CommandBlock.AddShort((UInt16)value, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		public void PutExtra(string key, int value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_INT);
			CommandBlock.AddInt32(value, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		/// <summary>
		/// The UInt64 cast keeps the bit pattern, so negative values are sent as their two's
		/// complement.
		/// </summary>
		public void PutExtra(string key, long value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_LONG);
			CommandBlock.AddULong((UInt64)value, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		public void PutExtra(string key, char value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_CHAR);
			CommandBlock.AddShort((UInt16)value, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		public void PutExtra(string key, float value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_FLOAT);
			CommandBlock.AddFloat(value, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		public void PutExtra(string key, double value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_DOUBLE);
			CommandBlock.AddDouble(value, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		/// <summary>
		/// Only the file id is sent, as 16 bits. FileID is only ever set from a UInt16, so the cast
		/// back loses nothing.
		/// </summary>
		public void PutExtra(string key, RemoteLargeString value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_LONG_STRING);
			CommandBlock.AddShort((UInt16)value.FileID, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		public void PutExtra(string key, RemoteLargeByteArray value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_LONG_BYTEARRAY);
			CommandBlock.AddShort((UInt16)value.FileID, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		/// <summary>
		/// Up to 192 bytes are sent inline as one EXTRA_BYTEARRAY, and 193 or more throw. Byte
		/// lists take this path instead of the define-array form used by the other list overloads.
		/// </summary>
		public void PutExtra(string key, IList<byte> value)
		{
			if (value.Count > 192)
				throw new ArgumentOutOfRangeException("value", "adding byte arrays is AT THE MOMENT only supported. Use value of type RemoteLarge... instead.");

			List<byte> data = null;
			data = CreateExtra(key, CmdID.EXTRA_BYTEARRAY);
			CommandBlock.AddBytes(data, value);

			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		/// <summary>
		/// Sends a define-array header and then one scalar extra per element under the same key. An
		/// empty list sends only the header, which Bundle decodes as an empty list.
		/// </summary>
		public void PutExtra(string key, IList<char> value)
		{
			ExtraDefineArray(key, CmdID.EXTRA_CHAR);
			foreach (char v in value)
				PutExtra(key, v);
		}
		public void PutExtra(string key, IList<short> value)
		{
			ExtraDefineArray(key, CmdID.EXTRA_SHORT);
			foreach (short v in value)
				PutExtra(key, v);
		}
		public void PutExtra(string key, IList<int> value)
		{
			ExtraDefineArray(key, CmdID.EXTRA_INT);
			foreach (int v in value)
				PutExtra(key, v);
		}
		public void PutExtra(string key, IList<long> value)
		{
			ExtraDefineArray(key, CmdID.EXTRA_LONG);
			foreach (long v in value)
				PutExtra(key, v);
		}
		public void PutExtra(string key, IList<float> value)
		{
			ExtraDefineArray(key, CmdID.EXTRA_FLOAT);
			foreach (float v in value)
				PutExtra(key, v);
		}
		public void PutExtra(string key, IList<double> value)
		{
			ExtraDefineArray(key, CmdID.EXTRA_DOUBLE);
			foreach (double v in value)
				PutExtra(key, v);
		}
		/// <summary>
		/// Each element goes through PutExtra(string, string), so an element over 192 UTF-8 bytes
		/// throws after the header and earlier elements are already queued.
		/// </summary>
		public void PutExtra(string key, IList<string> value)
		{
			ExtraDefineArray(key, CmdID.EXTRA_STRING);
			foreach (string v in value)
				PutExtra(key, v);
		}
		public void PutExtra(string key, IList<bool> value)
		{
			ExtraDefineArray(key, CmdID.EXTRA_BOOL);
			foreach (bool v in value)
				PutExtra(key, v);
		}
		/// <summary>
		/// The limit is on UTF-8 bytes, not characters: 100 copies of 'é' make 200 bytes and throw.
		/// A null value makes GetByteCount throw ArgumentNullException.
		/// </summary>
		public void PutExtra(string key, string value)
		{
			List<byte> data = null;

			if (System.Text.Encoding.UTF8.GetByteCount(value) <= 192)
			{
				data = CreateExtra(key, CmdID.EXTRA_STRING);
				CommandBlock.AddText(data, value);
			}
			else throw new ArgumentOutOfRangeException("value", "adding strings is AT THE MOMENT only supported up to 192 bytes");

			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		public void PutExtra(string key, bool value)
		{
			List<byte> data = CreateExtra(key, CmdID.EXTRA_BOOL);
			CommandBlock.AddBool(value, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}

		public void SetIntentAction(string action)
		{
			List<byte> data = new List<byte>();
			data.Add((byte)16);
			CommandBlock.AddText(data, action);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		public void AddIntentCategory(string category)
		{
			List<byte> data = new List<byte>();
			data.Add((byte)18);
			CommandBlock.AddText(data, category);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		public void SetComponentName(ComponentName componentName)
		{
			List<byte> data = new List<byte>();
			data.Add((byte)17);
			CommandBlock.AddText(data, componentName.ToString());
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
		/// <summary>
		/// A ComponentName built from the package alone has no class name, so the command carries
		/// just the package text.
		/// </summary>
		public void SetPackage(string package)
		{
			SetComponentName(new ComponentName(package));
		}
		public void SetData(Uri uri)
		{
			List<byte> data = new List<byte>();
			data.Add((byte)19);
			CommandBlock.AddText(data, uri.AbsoluteUri);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}

		/// <summary>
		/// Queues a single-byte command carrying the ACTIVITY_DONE id and replaces any earlier
		/// callbacks. The matching reply is handled in DecodeCommandBlock.
		/// </summary>
		public void StartActivityForResult(ActivityFinishedDelegate onFinished, ActivityErrorDelegate onError)
		{
			_commands.Add(ProtocolFactory.CreateCommand(new byte[] { (byte)EventID.ACTIVITY_DONE }));
			_onErrorDelegate = onError;
			_onFinishedDelegate = onFinished;
		}

		/// <summary>
		/// Only one query may run at a time. Device must implement ISol, or the cast throws. The
		/// file is then read in 229-byte chunks through GetPackageListReadCB.
		/// </summary>
		public void GetInstalledUserApps(PackageListDelegate handler)
		{
			if (_packageListDelegate != null)
				throw new InvalidOperationException("There is already an ongoing query for package list");

			_packageListDelegate = handler;

			_packageListData = new List<byte>();
			_packageListFile = ((ISol)Device).FileIO.OpenFile("system/userapps.xml", OpenFileMode.Read);

			_packageListFile.Read(229, GetPackageListReadCB, null);
		}

		/// <summary>
		/// A chunk shorter than 229 bytes is treated as the last one. For a 500-byte file the reads
		/// return 229, 229 and 42 bytes, and the third one triggers parsing. Otherwise the next
		/// read is started from inside this callback.
		/// </summary>
		private void GetPackageListReadCB(IFile file, byte[] data, object callbackArg)
		{
			_packageListData.AddRange(data);

			if (data.Length < 229)
			{
				XmlDocument doc = new XmlDocument();
				doc.Load(new System.IO.MemoryStream(_packageListData.ToArray()));
				_packageListData = null;

				_packageListFile.Close();
				_packageListData = null;

				ProcessPackagesXml(doc);
			}
			else _packageListFile.Read(229, GetPackageListReadCB, null);
		}

		/// <summary>
		/// Expects a root element named packages; any other root yields an empty list. Child nodes
		/// that are not package elements are skipped. A package missing name, label, version or
		/// version-code gives a null XmlText whose Data access throws, and a non-numeric
		/// version-code makes int.Parse throw.
		/// </summary>
		private void ProcessPackagesXml(XmlDocument doc)
		{
			List<PackageInfo> pkgList;
			XmlElement elem = doc.DocumentElement;
			if (elem.Name == "packages")
			{
				pkgList = new List<PackageInfo>(elem.ChildNodes.Count);
				foreach (XmlNode curNode2 in elem.ChildNodes)
				{
					PackageInfo info = new PackageInfo();
					XmlElement curNode = curNode2 as XmlElement;
					if (curNode != null && curNode.Name == "package")
					{
						info.Name = ((XmlText)curNode.SelectSingleNode("./name/text()")).Data;
						info.ApplicationLabel = ((XmlText)curNode.SelectSingleNode("./label/text()")).Data;
						info.Version = ((XmlText)curNode.SelectSingleNode("./version/text()")).Data;
						info.VersionCode = int.Parse(((XmlText)curNode.SelectSingleNode("./version-code/text()")).Data);

						pkgList.Add(info);
					}
				}
			}
			else pkgList = new List<PackageInfo>(0);

			// The delegate is cleared before the handler runs, so the handler can start a new
			// query.
			PackageListDelegate handler = _packageListDelegate;
			_packageListDelegate = null;
			handler(pkgList);
		}

		public void ShowToast(string text, ToastDuration duration)
		{
			if (text == null)
				throw new ArgumentNullException("text");

			List<byte> data = new List<byte>();
			data.Add((byte)20);
			CommandBlock.AddText(data, text);
			// The flag is true for every duration except LENGTH_SHORT.
			CommandBlock.AddBool(duration != ToastDuration.LENGTH_SHORT, data);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}

		public void PlaySound() { PlaySound(""); }
		public void PlaySound(string path)
		{
			if (path == null)
				throw new ArgumentNullException("path");

			List<byte> data = new List<byte>();
			data.Add((byte)21);
			CommandBlock.AddText(data, path);
			_commands.Add(ProtocolFactory.CreateCommand(data));
		}
	}
}
