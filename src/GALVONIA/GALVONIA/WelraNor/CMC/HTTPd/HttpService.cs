using System;
using System.Diagnostics;
using System.Net;
using System.Net.Sockets;
using System.IO;
using System.Threading;
using System.Collections.Generic;
using System.Text;

namespace GALVONIA.WelraNor.CMC.HTTPd
{
	class HttpRequest
	{
		public string Method;
		public string URL;
		public Dictionary<string,string> Headers;
		public byte[] Body;
		
		public long ContentLength
		{
			get {
				if (!Headers.ContainsKey("content-length")) {
					return 0;
				} else {
					return Int64.Parse(Headers["content-length"]);
				} 
			}
		}

		public string BodyAsString
		{
			get {
				if (Body != null) {
					return System.Text.Encoding.UTF8.GetString(Body);
				} else {
					return null;
				}
			}
		}
	}

	class HttpResponse
	{
		private Stream _stream;
		private HttpServer _server;
		
		public int StatusCode
                {
	                get { return _statusCode; }
	                set { _statusCode = value; }
                }

		public string StatusText
                {
	                get { return _statusText; }
	                set { _statusText = value; }
                }
		
		private byte[] _body;
		
		public byte[] ResponseBody
		{
			get {
				return _body;
			}
			set {
				_body = value;
			}
		}

		public Dictionary<string,string> Headers	
                {
					get { return _headers; }
                }
	
		private Dictionary<string,string> _headers = new Dictionary<string, string>();
		private int _statusCode = 200;
		private string _statusText = "OK";

		public HttpResponse(HttpServer server, Stream stream)
		{
			_server = server;
			_stream = stream;
			AddHeader("Server", "WelraNor");
		}

		public void AddHeader(string name, string value)
		{
			_headers.Add(name.ToLower(), value);
		}

		public void PushResponse()
		{
			if (_body != null) {
				AddHeader("Content-Length", _body.Length.ToString());
			} else {
				AddHeader("Content-Length", "0");
			}
			
			_server.PushResponse(_stream, this);
		}
	}

	class HttpServer
	{
		private TcpListener _listener;
		private Thread _currentAcceptThread;
		private int _threadsRunning = 0;
		private bool _terminating = false;
		private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.CMC.HTTPd.HttpServer");
		
		private static readonly int MAX_ALLOWED_THREADS = 10;
		private static readonly int MAX_REQUEST_HEADERS_LENGTH = 512*1024; // 512k
		private static readonly int MAX_REQUEST_BODY_LENGTH = 40*1024*1024; // 40M

		// Prevent clients from hanging on to a connection
		private static readonly int MAX_TOTAL_REQUEST_SECONDS = 60;
		private static readonly int SOCKET_TIMEOUT = 10000; // milliseconds

		public event RequestReceivedEvent RequestReceivedEvent;

		public HttpServer(int port)
		{
			_listener = new TcpListener(IPAddress.Any, port);
		}

		public void Start()
		{
			_terminating = false;
			_listener.Start();
			StartNewThread();
		}
		
		private void StartNewThread()
		{
			_currentAcceptThread = new Thread(new ThreadStart(AcceptThread));
			_currentAcceptThread.IsBackground = true;
			_currentAcceptThread.Start();
		}			

		public void Stop()
		{
			// This makes the client's attempt to open a connection fails immediately
			_listener.Stop();

			_terminating = true;

			// Wait until the current accepting thread terminates
			if (_currentAcceptThread != null) {
				_currentAcceptThread.Join();
			}
		}

		private void AcceptThread()
		{
			Interlocked.Increment(ref _threadsRunning);

			// Limit the number of threads
			while(_threadsRunning > MAX_ALLOWED_THREADS && !_terminating) {
				Thread.Sleep(100);
			}

			try {
				List<byte> readBuffer = new List<byte>();
				
				if (_terminating) {
					return;
				}
				
				// Wait for a client to connect
		        TcpClient client;
				try {
					client = _listener.AcceptTcpClient();
				} catch(SocketException) {
					// Keep accepting future connections after a failed accept
					if (!_terminating) {
						StartNewThread();
					}
					throw;
				}
				
				// Create a new thread to accept a future connection
				StartNewThread();

				using (NetworkStream ns = client.GetStream()) {
					ns.ReadTimeout = SOCKET_TIMEOUT;
					ns.WriteTimeout = SOCKET_TIMEOUT;

					while(!_terminating) {
						// Process requests
						ProcessClient(ns, ref readBuffer);
					}
				}
			} catch(Exception e) {
				_logger.DebugException("Exception while processing an HTTP request", e);
			} finally {
				Interlocked.Decrement(ref _threadsRunning);
			}
		}

		// Send an HTTP response with readable headers to the client
		internal void PushResponse(Stream stream, HttpResponse resp)
		{
			string statusLine = "HTTP/1.1 " + resp.StatusCode + " " + resp.StatusText +"\r\n";
			byte[] rawStatusLine = System.Text.Encoding.ASCII.GetBytes(statusLine);

			stream.Write(rawStatusLine, 0, rawStatusLine.Length);

			foreach(string hname in resp.Headers.Keys)
			{
				string hvalue = resp.Headers[hname];
				string responseLine = hname + ": " + hvalue + "\r\n";
				rawStatusLine = System.Text.Encoding.ASCII.GetBytes(responseLine);
				stream.Write(rawStatusLine, 0, rawStatusLine.Length);
			}

			// Send an empty line to indicate the end of the headers
			stream.Write(new byte[]{(byte) '\r', (byte) '\n'}, 0, 2);

			if (resp.ResponseBody != null) {
				stream.Write(resp.ResponseBody, 0, resp.ResponseBody.Length);
			}
		}

		internal void ProcessClient(Stream stream, ref List<byte> buffer)
		{
			int readPos = 0; // pointer to bytes read into the buffer
			
			int headerCnt = 0;
			
			HttpRequest req = new HttpRequest();
			
			// Build a timestamp for the request
			DateTime startTimestamp = DateTime.Now;

			// Data structure that receives all bytes from Stream.Read
			byte[] streamReadTmpBuffer = new byte[4096];

			req.Headers = new Dictionary<string, string>();
			
			// First, gather HTTP header lines
			while (true) {
				string line = null;
				
				// Find a newline in the current buffer
				int endOfLinePos = buffer.IndexOf((byte) '\n', readPos);
				
				// If could not find any newline, read more data
				if (endOfLinePos == -1) {
					// Check if the request has expired
					if((DateTime.Now - startTimestamp).TotalSeconds>MAX_TOTAL_REQUEST_SECONDS) {
						throw new Exception("Request is taking too long, MAX_TOTAL_REQUEST_SECONDS exceeded");
					}

					// Read data into the temporary buffer and move it to the client buffer
					int bytesRead = stream.Read(streamReadTmpBuffer, 0, streamReadTmpBuffer.Length);

					if (bytesRead == 0) {
						throw new Exception("Connection closed by client");
					}

					// Check if the headers are too long
					if (bytesRead+buffer.Count>MAX_REQUEST_HEADERS_LENGTH) {
						throw new Exception("MAX_REQUEST_HEADERS_LENGTH exceeded");
					}
					
					buffer.AddRange(new List<byte>(streamReadTmpBuffer).GetRange(0, bytesRead));
				} else { 
					// endOfLinePos is a valid position, read the line from the buffer
					List<byte> lineData = buffer.GetRange(readPos, endOfLinePos-readPos);
					
					// Remove optional trailing \r
					if (lineData.Count>0 && lineData[lineData.Count-1]=='\r') {
						lineData.RemoveAt(lineData.Count-1);
					}

					byte[] lineDataArray = lineData.ToArray();
					line = Encoding.ASCII.GetString(lineDataArray, 0 , lineDataArray.Length);
					
					readPos = endOfLinePos+1;

					if(line.Length==0) {
						// empty line terminates the HTTP headers
						break;
					}
					
					if(headerCnt == 0) {
						string[] firstReqLine = line.Split(new Char[] {' '});
						
						if (firstReqLine.Length!=3) {
							throw new Exception("Unexpected request line: "+line);
						}
						
						req.Method = firstReqLine[0];
						req.URL = firstReqLine[1];
						
						if(!firstReqLine[2].StartsWith("HTTP")) {
							throw new Exception("Unexpected protocol: "+firstReqLine[2]);
						}
					} else {
						// Perform header parsing
						int sepPos = line.IndexOf(": ");
						
						if (sepPos == -1) {
							continue;
						}

						req.Headers.Add(line.Substring(0, sepPos).ToLower(), line.Substring(sepPos+2));
					}
					
					// Number of lines seen so far
					headerCnt++;
				}
			}
			
			// Remove the processed headers
			buffer.RemoveRange(0, readPos);
			readPos = 0;
		
			// Check for Content-Length and HTTP method POST/PUT mismatch
			
			bool postLength = req.Headers.ContainsKey("content-length");
			bool postMethod = req.Method == "POST" || req.Method == "PUT";
			if (postLength != postMethod) {
				throw new Exception("Unexpected or missing Content-Length with HTTP method "+req.Method);
			}
			
			// Read the body if there is any
			if (postLength) {
				int length = Int32.Parse(req.Headers["content-length"]);
				
				if (length>MAX_REQUEST_BODY_LENGTH) {
					throw new Exception("Request body too long: "+length);
				}

				Stream mem;
				MemoryStream memStream = null;

				// Respond to a "Expect: 100-continue" to allow the client to continue sending
				if (req.Headers.ContainsKey("expect") && String.Compare(req.Headers["expect"], "100-continue",StringComparison.OrdinalIgnoreCase)==0) {
					byte[] continueResponse = System.Text.Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue\r\n\r\n");
					stream.Write(continueResponse, 0, continueResponse.Length);
				}

				// Create a new MemoryStream and count with the buffers already read length
				memStream = new MemoryStream(length);
				mem = memStream;
				
				int alreadyRead = Math.Min(length, buffer.Count);
				mem.Write(buffer.ToArray(), 0, alreadyRead);
				buffer.RemoveRange(0, alreadyRead);
				readPos = 0;
				
				// Read the remaining bytes from the stream and add them to the memStream
				while(mem.Position<length) {
					// Check if the request has expired
					if((DateTime.Now - startTimestamp).TotalSeconds>MAX_TOTAL_REQUEST_SECONDS) {
						throw new Exception("Request is taking too long, MAX_TOTAL_REQUEST_SECONDS exceeded");
					}

					int req_len = (length-(int) mem.Position)<streamReadTmpBuffer.Length ? (length-(int) mem.Position) : streamReadTmpBuffer.Length;
					int rtmp = stream.Read(streamReadTmpBuffer, 0, req_len);

					if (rtmp == 0) {
						throw new Exception("Connection closed by client");
					}

					mem.Write(streamReadTmpBuffer, 0, rtmp);
				}

				req.Body = memStream.ToArray();
			}
			
			if (RequestReceivedEvent != null) {
				RequestReceivedEvent(req, new HttpResponse(this, stream));
			}
		}
	}
}
