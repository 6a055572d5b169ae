/*
 * Splits a multipart MIME body into parts, each with lowercased header names and a data segment
 * that points into the original byte array. Parse must run before Parts, PartsByName or
 * FindPartWithContentType, since it creates the list they read. Parsed parts can be looked up by
 * the name attribute of their Content-Disposition header or by a Content-Type prefix, and each
 * part can decode its own transfer encoding.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.Text.RegularExpressions;

namespace GALVONIA.WelraNor.CMC.MIME
{
	class MimeMultipart
	{
		private IList<MimePart> _mimeParts;

		public IList<MimePart> Parts
		{
			get {
				return _mimeParts;
			}
		}

		public Dictionary<string, MimePart> PartsByName
		{
			get {
				Dictionary<string, MimePart> ret = new Dictionary<string, MimePart>();
		
				foreach (MimePart p in _mimeParts)
				{
					// Parts without a Content-Disposition header or without a name attribute are
					// left out; a second part with the same name makes Add throw.
					if (p.headers.ContainsKey("content-disposition")) {
						string name = ParseNameFromHeaderLine(p.headers["content-disposition"]);
						if (name!=null) {
							ret.Add(name, p);
						}
					}
				}

				return ret;
			}
		}

		// Returns a MIME part of a given content-type
		public MimePart? FindPartWithContentType(string contentType)
		{
			foreach(MimePart part in _mimeParts) {
				// Prefix match, so "text/xml" also finds "text/xml; charset=UTF-8"; the first
				// matching part in list order wins.
				if (part.headers.ContainsKey("content-type") && part.headers["content-type"].StartsWith(contentType))
				{
					return part;
				}
			}

			return null;
		}
		
		public void Parse(string boundary, byte[] stream)
		{
			if (boundary == null) {
				throw new ArgumentNullException("boundary cannot be null");
			}
			
			_mimeParts = new List<MimePart>();
 
			int spos = 0;
			byte[] bboundary = Encoding.ASCII.GetBytes("--"+boundary);
			
			// Each '-' found is tested as the start of "--" plus the boundary; for
			// "--B\r\nhdr\r\n\r\ndata\r\n--B--" the first boundary sets spos to 5, and the second
			// closes that part and drops the CRLF before it.
			for(int i=0; i<stream.Length; ) { // loop over "--"
				// search for a Beginning "--"
				int hDashDashPos = Array.IndexOf(stream, (byte) '-', i);
				
				if (hDashDashPos == -1) {
					throw new Exception("MIME parse error: boundary prefix not found");
				}
				  
				// check boundary
				if(ArrayMatch(stream, hDashDashPos, bboundary))
				{
					if (spos != 0) {
						int partLength = hDashDashPos-spos;
						if (partLength >= 2 && ArrayMatch(stream, hDashDashPos-2, bcrlf)) {
							partLength -= 2;
						}
						ProcessPart(stream, spos, partLength);
					}
					// Check if followed by crlf
					if(ArrayMatch(stream, hDashDashPos + bboundary.Length, bcrlf))
					{
						spos = hDashDashPos + bboundary.Length + 2;
						i = spos;
					}
					// or "--"
					else if(ArrayMatch(stream, hDashDashPos + bboundary.Length, bdoubledash))
					{
						// "--" right after the boundary marks the closing delimiter, so anything
						// after it is ignored.
						break;
					} else {
						throw new Exception("MIME parse error: unexpected data after boundary");
					}
				} else {
					i = hDashDashPos+1;
				}
			}
		}

		private static readonly byte[] bdoubledash = new byte[]{(byte) '-', (byte) '-'};
		private static readonly byte[] bcrlf = new byte[]{(byte) '\r', (byte) '\n'};

		private void ProcessPart(byte[] stream, int start, int length)
		{
			MimePart p = new MimePart();
			p.headers = new Dictionary<string,string>();
			
			// Wind past headers
			int i = start;
			while (i < start + length) {
				// Header lines are taken to end in CRLF: the line stops at '\r' and the next one
				// starts two bytes later.
				int lineEnd= Array.IndexOf(stream, (byte) '\r', i);
				if (lineEnd == -1) {
					throw new Exception("Parse error when reading MIME part headers");
				}
	
				string line = Encoding.ASCII.GetString(stream, i, lineEnd-i);

				string[] header = line.Split( new Char[] { ':' }, 2);
				if(header.Length==2) {
					p.headers.Add(header[0].ToLower() , (header[1]).Trim());
				}
				
				i=lineEnd+2; // +crlf
				// The empty line ends the headers, leaving i at the first data byte.
				if (line.Length==0) {
					break;
				}
			}
			
			// Construct the data ArraySegment
			p.data = new ArraySegment<byte>(stream, i, start+length-i);

			_mimeParts.Add(p);
		}

		private static bool ArrayMatch(byte[] array, int pos, byte[] bmatch)
		{
			if((array.Length-pos)<bmatch.Length) {
				return false;
			}
			for(int i=0; i<bmatch.Length; i++) {
				if (array[i+pos]!=bmatch[i]) {
					return false;
				}
			}
			return true;
		}

		public static string ParseAttributeFromHeaderLine(string headerLine, string attribName)
		{
			// The unquoted form is tried first and needs at least two characters, the first not a
			// quote; otherwise the quoted form takes everything between the quotes.
			Regex regexp = new Regex(attribName+"=([^\"][^;\\s]+)", RegexOptions.IgnoreCase);
			Regex regexpQuoted = new Regex(attribName+"=\"([^\"]+)\"", RegexOptions.IgnoreCase);

			Match match = regexp.Match(headerLine);
			if (match.Success) {
				return match.Groups[1].Value;
			}
			match = regexpQuoted.Match(headerLine);
			if (match.Success) {
				return match.Groups[1].Value;
			}

			return null;
		}

		public static string ParseBoundaryFromHeaderLine(string headerLine)
		{
			return ParseAttributeFromHeaderLine(headerLine, "boundary");
		}

		public static string ParseNameFromHeaderLine(string headerLine)
		{
			return ParseAttributeFromHeaderLine(headerLine, "name");
		}
	}

	struct MimePart
	{
		public IDictionary<string,string> headers;
		public ArraySegment<byte> data;
		
		public ArraySegment<byte> GetDecoded()
		{
			string contentHeaderName = "content-transfer-encoding";
			// Without a Content-Transfer-Encoding header the raw data is returned; any encoding
			// besides base64, 8bit and binary throws.
			if (!headers.ContainsKey(contentHeaderName)) {
				return data;
			}

			string encoding = headers[contentHeaderName].ToLower();

			switch(encoding) {
			case "base64":
				return Base64.Decode(data);
			case "8bit":
			case "binary":
				return data;
			}

			throw new NotImplementedException("Encoding "+encoding+" is not implemented");
		}
	}
}
