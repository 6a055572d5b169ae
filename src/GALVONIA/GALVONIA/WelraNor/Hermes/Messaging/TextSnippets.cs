/*
 * Holds a list of text lines and saves them for the device as one UTF-8 text file: a version
 * header line, then each snippet followed by a newline. Both ways of storing an item go through a
 * check that rejects embedded newlines, because the saved format separates snippets only by line
 * breaks.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.IO;
using System.Text;
using GALVONIA.WelraNor.Hermes.Data;

namespace GALVONIA.WelraNor.Hermes.Messaging
{
	class TextSnippets : Collection<string>, IDataObject
	{
		const string HEADER = "V1.0\n";

        public TextSnippets()
            : base()
        { 
        }

        public TextSnippets(System.Collections.Generic.IEnumerable<string> snippets)
        {
            foreach (string snippet in snippets)
            {
                Add(snippet);
            }
        }
        
		protected override void InsertItem(int index, string item)
		{
			// InsertItem backs Add, Insert and the copying constructor, and SetItem backs the
			// indexer, so this check covers every way of storing an item.
			VerifySnippet(item);
			base.InsertItem(index, item);
		}

		protected override void SetItem(int index, string item)
		{
			VerifySnippet(item);
			base.SetItem(index, item);
		}

		private void VerifySnippet(string item)
		{
			if (item.IndexOf('\n') != -1)
				throw new InvalidOperationException("A text snippet must not contain a newline character");
		}

		#region IDataObject Members

		public Stream SourceStream
		{
			get
			{
				MemoryStream stream = new MemoryStream();
				Save(stream);
				// Each read builds a new stream, rewound to the start. For the items "Yes" and
				// "No", the stream holds the bytes of "V1.0\nYes\nNo\n".
				stream.Position = 0;
				return stream;
			}
		}

		public string DeviceDataPath
		{
			get { return "MessageTexts.txt"; }
		}
		
		#endregion

		private void Save(MemoryStream stream)
		{
			Encoding utf = Encoding.UTF8;
			WriteString(stream, utf, HEADER);
			foreach (string line in this.Items)
				WriteString(stream, utf, line + "\n");
			stream.Flush();
		}

		private void WriteString(MemoryStream stream, Encoding enc, string str)
		{
			byte[] data = enc.GetBytes(str);
			stream.Write(data, 0, data.Length);
		}
	}
}
