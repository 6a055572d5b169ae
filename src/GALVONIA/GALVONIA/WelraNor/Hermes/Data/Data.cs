/*
 * Copies data objects into files under a device "data" root, fetches a data checksum from the
 * device, and registers string tables by queuing a three-byte command between two saves of the
 * device command blocks. It also models record sets: a Record holds one RecordCell per
 * CellDefinition of its RecordDataDefinition, and cells check values and track changes. A record
 * serializes as one template-index byte followed by each cell's bytes, in cell order.
 * RecordDataDefinition instances compare equal when their cell definitions match position by
 * position.
 */
using System;
using System.Collections.Generic;
using System.IO;
using GALVONIA.WelraNor.Hermes.FileIO;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Data
{
	internal class DataImpl : IData, IDisposable
	{
		private readonly IHermesDevice _device;
		/// <summary>
		/// Created on the first GetChecksum call and reused until Dispose clears it.
		/// </summary>
		private FileIO.ClientChecksum _checksum;

		internal DataImpl(IHermesDevice device)
		{
			_device = device;
		}

		public void Download(IDataObject obj)
		{
			Stream sourceStream = obj.SourceStream;
			if (sourceStream == null)
				throw new InvalidOperationException("Can not download IDataObject that does not return a valid SourceStream");
			long fileLength = sourceStream.Length;
			// The relative path is joined under the "data" root with Path.Combine, so "recsets"
			// and "0012" become "data", "recsets", "0012" joined by the platform separator.
			string devicePath = DataPath.GetDevicePath(obj.DeviceDataPath);

			Download(sourceStream, fileLength, devicePath);
		}

		public void GetChecksum(ChecksumCallback callback)
		{
			if (_checksum == null)
			{
				_checksum = new FileIO.ClientChecksum(_device, "data");
			}
			_checksum.GetChecksum(callback);
		}

		public void SetStringTable(RecordSet recSet)
		{
			// isValidStringTable either returns true or throws, so the command is queued whenever
			// validation does not throw. Command blocks are saved both before and after the
			// external command is added.
			if (isValidStringTable(recSet))
			{
				((HermesDevice)_device).SaveCommandBlocks();
				// Layout: byte 0 holds the command group and bytes 1 and 2 hold the record set id.
				// The ushort cast keeps only the low 16 bits, so an id of 70000 is sent as 4464.
				byte[] strTableCommand = new byte[3];
				strTableCommand[0] = (byte)CommandGroup.StringTable;
				CommandBlock.SetShort((ushort)recSet.Id, strTableCommand, 1);

				((Frontend)((HermesDevice)_device).Frontend).AddExternalCommand(strTableCommand);
				((HermesDevice)_device).SaveCommandBlocks();
			}
		}

		/// <summary>
		/// Reads cells 0 and 1 directly, so a definition with fewer than two cells fails at the
		/// indexer. Extra cells after the first two are not checked. The expected Word and Rawtext
		/// layout is the one built by CreateStringTable.
		/// </summary>
		private bool isValidStringTable(RecordSet recSet)
		{
			// Check if cells match the string table requirements
			if (recSet.Definition.Cells[0].Type != CellType.Word || recSet.Definition.Cells[1].Type != CellType.Rawtext)
				throw new ArgumentException("The given string table does not use the right cell definitions Word and RawText!");

			// Continue if everything is fine
			return true;
		}

		private void Download(Stream stream, long length, string devicePath)
		{
			// WriteErase opens the target for writing, and the using block disposes the file even
			// if a read or a write throws.
			using (FileIO.IFile output = ((ISol)_device).FileIO.OpenFile(devicePath, FileIO.OpenFileMode.WriteErase))
			{
				const int READ_BUFFER_SIZE = 220;

				byte[] buffer = new byte[READ_BUFFER_SIZE];
				int readCount;
				do
				{
					// Reading stops at the first zero-byte read. For example, a 500-byte stream is
					// written as chunks of 220, 220 and 60 bytes.
					readCount = stream.Read(buffer, 0, buffer.Length);

					if (readCount > 0)
					{
						// Write takes only an array, so the last partial read is copied into an
						// array of the exact length to avoid writing stale bytes from the buffer.
						byte[] data = new byte[readCount];

						for (int i = 0; i < readCount; i++)
						{
							data[i] = buffer[i];
						}

						output.Write(data);
					}
				} while (readCount > 0);
			}
		}

		#region IDisposable Implementation

		public void Dispose()
		{
			if (_checksum != null)
			{
				_checksum.Dispose();
				// Clearing the field lets a later GetChecksum call create a new checksum object.
				_checksum = null;
			}
		}

		#endregion
	}

	internal static class DataPath
	{
		public const string DEVICE_PATH = "data";
		public const string RECORDSET_DIR = "recsets";

		internal static string GetRecordSetFileName(int id)
		{
			// Formats as at least four uppercase hex digits: 18 gives "0012" and 255 gives "00FF".
			// Ids above 0xFFFF produce more digits.
			return id.ToString("X4");
		}

		internal static string GetDevicePath(string relativePath)
		{
			return Path.Combine(DEVICE_PATH, relativePath);
		}
	}

	/// <summary>
	/// Contains a set of objects fo be displayed in the listview.
	/// </summary>
	public class RecordSetViewData
	{
		readonly RecordSet _recordSet;
		readonly RecordDefinition _recordDefinition;

		public RecordSetViewData(RecordSet recordSet, RecordDefinition recordDefinition)
		{
			_recordSet = recordSet;
			_recordDefinition = recordDefinition;
		}

		public RecordDefinition RecordDefinition
		{
			get { return _recordDefinition; }
		}

		public RecordSet RecordSet
		{
			get { return _recordSet; }
		}

		public override string ToString()
		{
			return "Record-Set: " + _recordSet.Id + " -Def: " + _recordDefinition.ID;
		}
	}

	public sealed class RecordCell
	{
		readonly CellDefinition _definition;
		object _value;
		bool _isChanged;

		public event EventHandler Changed;

		internal RecordCell(CellDefinition cellDev)
			: this(cellDev, null)
		{
		}

		internal RecordCell(CellDefinition cellDev, object initialValue)
		{
			if (cellDev == null)
				throw new NullReferenceException();

			_definition = cellDev;
			// The initial value is stored without VerifyValue and without marking the cell as
			// changed.
			_value = initialValue;
		}

		internal CellDefinition Definition
		{
			get { return _definition; }
		}

		public object Value
		{
			get { return _value; }
			// Validation runs first. If it throws, the value, the change flag and the event are
			// all left untouched.
			set { SetValueInternal(value); OnChanged(); }
		}

		/// <summary>
		/// Stores a checked value without setting the change flag or raising Changed.
		/// </summary>
		internal void SetValueInternal(object value)
		{
			if (!_definition.VerifyValue(value))
				throw new ArgumentException(string.Format("Can not assign value {0} to the cell with the definition {1}", value, _definition));
			_value = value;
		}

		internal void OnChanged()
		{
			// The flag is set even when nobody is subscribed. Only Committed clears it.
			_isChanged = true;

			if (Changed != null)
			{
				using (EventLogger.EventScope("RecordCell", "Changed"))
				{
					Changed(this, new EventArgs());
				}
			}
		}

		public DATA_TYPE GetData<DATA_TYPE>()
		{
			//no conversion only direct cast
			return (DATA_TYPE)_value;
		}

		internal void AppendAsBytes(List<byte> target)
		{
			_definition.AppendAsBytes(Value, target);
		}

		internal bool IsChanged
		{
			get { return _isChanged; }
		}

		internal void Committed()
		{
			_isChanged = false;
		}

		internal RecordCell Clone()
		{
			// The clone gets the same definition and value object but starts unchanged and has no
			// Changed subscribers.
			return new RecordCell(_definition, _value);
		}

		public override string ToString()
		{
			return _definition.ValueToString(_value);
		}
	}

	public sealed class Record : IRecord
	{
		readonly RecordDataDefinition _definition;
		RecordSet _collection;
		object _tag;
		List<RecordCell> _cells;
		string _templateName = "Default";

		public Record(RecordDataDefinition definition)
		{
			if (definition == null)
				throw new NullReferenceException();

			_definition = definition;
			// One empty cell is created per cell definition, in the same order, so cell index i
			// always matches definition index i.
			_cells = new List<RecordCell>(_definition.Cells.Count);

			foreach (CellDefinition cdef in _definition.Cells)
			{
				// Create empty objects
				RecordCell cel = new RecordCell(cdef);
				_cells.Add(cel);
			}
		}

		public Record(RecordDefinition definition)
		: this(definition.DataDefinition)
		{
		}

		internal Record(Record source)
		{
			// The copy does not take over the owning RecordSet, so a clone starts unattached. Tag
			// is shared by reference.
			_definition = source.Definition;
			_templateName = source.TemplateName;
			_cells = new List<RecordCell>(source.Cells.Count);
			_tag = source.Tag;

			foreach (RecordCell cel in source.Cells)
			{
				_cells.Add(cel.Clone());
			}
		}

		internal RecordDataDefinition Definition
		{
			get { return _definition; }
		}

		public object Tag
		{
			get { return _tag; }
			set { _tag = value; }
		}

		public string TemplateName
		{
			get { return _templateName; }
			set { _templateName = value; }
		}

		#region Internal members

		internal RecordSet Set
		{
			get { return _collection; }
			set { _collection = value; }
		}

		#endregion

		#region IRecord Members

		public IList<RecordCell> Cells
		{
			// The list cannot be resized by callers, but the cells in it can still be changed
			// through Value.
			get { return _cells.AsReadOnly(); }
		}

		#endregion


		internal IList<byte> ToBytes(int templateIndex)
		{
			// Estimate initial size of the byte array.
			List<byte> data = new List<byte>(this.Cells.Count * 16 + 8);

			// Add template index first in the hermes protocol.
			data.Add((byte)templateIndex);

			// Add all cells to the byte array.
			foreach (RecordCell cel in this.Cells)
			{
				cel.AppendAsBytes(data);
			}

			return data;
		}

		public override string ToString()
		{
			// Produces text such as "{ a, b }". A record with no cells gives "{  }".
			System.Text.StringBuilder sb = new System.Text.StringBuilder("{ ");
			bool first = true;
			foreach (RecordCell cel in this.Cells)
			{
				if (!first)
					sb.Append(", ");
				first = false;

				// Add cell content
				sb.Append(cel.ToString());
			}
			sb.Append(" }");
			return sb.ToString();
		}


		internal Record Clone()
		{
			return new Record(this);
		}
	}

	public class RecordDataDefinition
	{
		IList<CellDefinition> _cells;

		internal RecordDataDefinition(IList<CellDefinition> cellDefinitions)
		{
			// Copies the caller's list, so later changes to that list do not affect this
			// definition.
			_cells = new List<CellDefinition>(cellDefinitions);
		}

		internal IList<CellDefinition> Cells
		{
			get { return _cells; }
		}

		public static RecordDataDefinition CreateDropDownMenu()
		{
			List<CellDefinition> cells = new List<CellDefinition>();
			CellDefinition imageDefinition = new CellDefinition(CellType.Image);
			CellDefinition textDefinition = new CellDefinition(CellType.Rawtext);
			cells.Add(imageDefinition);
			cells.Add(textDefinition);

			return new RecordDataDefinition(cells);
		}

		public static RecordDataDefinition CreateStringTable()
		{
			List<CellDefinition> cells = new List<CellDefinition>();
			CellDefinition numberDefinition = new CellDefinition(CellType.Word);
			CellDefinition textDefinition = new CellDefinition(CellType.Rawtext);
			cells.Add(numberDefinition);
			cells.Add(textDefinition);

			return new RecordDataDefinition(cells);
		}

		public static bool operator ==(RecordDataDefinition left, RecordDataDefinition right)
		{
			// Two definitions are equal when they are the same reference, or when both are
			// non-null and have equal counts with pairwise equal cells under CellDefinition's !=
			// operator.
			if ((object)left == (object)right) return true;
			if (((object)left == null) || ((object)right == null)) return false;
			if (left._cells.Count != right._cells.Count) return false;

			for (int i = 0; i < left._cells.Count; i++)
			{
				if (left._cells[i] != right._cells[i])
					return false;
			}
			return true;
		}

		public static bool operator !=(RecordDataDefinition left, RecordDataDefinition right)
		{
			return !(left == right);
		}

		public override bool Equals(object obj)
		{
			// A null argument or an object of another type gives false.
			return (obj is RecordDataDefinition && this == (RecordDataDefinition)obj);
		}

		public override int GetHashCode()
		{
			int code = 0;
			foreach (CellDefinition cel in _cells)
				code = ((code << 2 | code >> 30) ^ cel.GetHashCode());

			return code;
		}

		public override string ToString()
		{
			System.Text.StringBuilder sb = new System.Text.StringBuilder();
			sb.Append("{ ");
			bool first = true;
			foreach (CellDefinition cel in _cells)
			{
				if (first == false) sb.Append(", ");
				first = false;
				sb.Append(cel);
			}
			sb.Append(" }");
			return sb.ToString();
		}
	}
}
