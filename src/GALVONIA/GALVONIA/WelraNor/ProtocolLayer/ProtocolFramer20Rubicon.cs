/*
 * Runs a TCP server that frames telegrams for devices identified by a 16-bit serial; each frame is
 * a four-byte header (payload length, opcode, sequence, opcode parameter) followed by an optional
 * payload. Open starts a listener thread, which accepts clients and gives each one its own handler
 * thread. A handler reads frames and lets ProcessHeader act on connect, reconnect, acknowledge and
 * session opcodes. It then raises new telegrams through the ReceivedData event and lets
 * ProcessTelegram record their sequence numbers and send acknowledges. Per-serial state lives in a
 * dictionary guarded by dictLock, and each entry's SendSync lock covers its sequence counters, its
 * outbox of unacknowledged telegrams and its acknowledge bookkeeping, while SendTelegram writes
 * frames asynchronously, one at a time per client.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using GALVONIA.WelraNor.ProtocolLayer.Compression;
using System.Net.Sockets;
using System.Net;
using System.Threading;
using GALVONIA.WelraNor.Utils;
using System.Collections;
using NLog;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    internal class ProtocolFramer20Rubicon : ICommunication, IDisposable
    {
        private static Logger logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.ProtocolFramer20");

        /// <summary>
        /// Carries the client and its per-serial state into TcpWriteDone, so the asynchronous write
        /// chain keeps writing to the TcpClient it started on without looking the serial up again.
        /// </summary>
        internal class TcpWriteDoneParam
        {
            public TcpWriteDoneParam(TcpClient tcpClient, ThreadTcpClientData clientData)
            {
                TcpClient = tcpClient;
                ClientData = clientData;
            }
            
            public TcpClient TcpClient { get; set; }
            public ThreadTcpClientData ClientData { get; set; }
        }

        private const int DEFAULT_PORT = 24999;
        /// <summary>
        /// Count of unacknowledged received sequence numbers at which ProcessTelegram starts
        /// sending ACK headers; DoAck trims that list once it grows beyond this value plus two.
        /// </summary>
        private const int RX_WINDOW_SIZE = 8;
        /// <summary>
        /// Serial put on the synthetic host-login telegram that the listener thread raises once
        /// after it starts.
        /// </summary>
        private const int ROUTER_SNR = 60000;

        /// <summary>
        /// Local port the listener binds to on every IPv6 address; it is set by the constructor and
        /// not changed afterwards.
        /// </summary>
        private int mPort;                                                          // remote server port
        private bool mIsTcpServerRunning = false;                                   // tcp server state
        private bool mStopTcpServer = false;                                        // signal to end the comm. thread and shut down the comm. port
        private ManualResetEvent mEventServerHasStopped;                            // event is set by the thread before end
        private Thread mTcpServerThread = null;                                     // reference to server thread

        /// <summary>
        /// dictLock guards mDictSerialToClientData and the replacement of an entry's Client;
        /// listLock guards mClientThreads, which holds the handler threads so that Close can join
        /// them.
        /// </summary>
        object dictLock = new object();
        object listLock = new object();
        /// <summary>
        /// Maps a device serial to its connection state; an entry is added by a CON header,
        /// survives a reconnect on another socket through RCON, and is removed only by a later CON
        /// for the same serial or by Close.
        /// </summary>
        Dictionary<int, ThreadTcpClientData> mDictSerialToClientData = new Dictionary<int, ThreadTcpClientData>();
        List<Thread> mClientThreads = new List<Thread>();
        
        private IZalmetroTeleLogfileWriter _teleLogFile;
        private IZalmetroTeleLogfileWriter _serialTeleLogFile;
        private ProtocolHandler _handler;

        public ProtocolFramer20Rubicon(ProtocolHandler handler)
            : this(handler, DEFAULT_PORT)
        {
        }

        public ProtocolFramer20Rubicon(ProtocolHandler handler, int port)
        {
            mPort = port;
            _handler = handler;
        }


        /// <summary>
        /// Body of the listener thread started by Open; it sets mEventServerHasStopped on both the
        /// normal and the failure path, so Close, which waits on that event, can return.
        /// </summary>
        private void ThreadProcTcpServer(object o)
        {
            TcpListener listener = null;
            int iTcpClientCount = 0;
            
            try
            {
                logger.Debug("ProtocolFramer20Rubicon: Starting Thread {0}", Thread.CurrentThread.Name);
                
                listener = new TcpListener(IPAddress.IPv6Any, mPort);
                listener.Start();

                // IsOpen reports this flag, so it becomes true only once the listener has started,
                // which is after Open has already returned.
                mIsTcpServerRunning = true;
                mStopTcpServer = false;

                // The handler's connected event and then a HOST_LOGIN_INSTR telegram from
                // ROUTER_SNR are raised once, half a second apart, before any client is accepted;
                // both run on this thread, so a slow subscriber delays accepting.
                Thread.Sleep(500);
                _handler.RiseConnected_Event(EventArgs.Empty);
                Thread.Sleep(500);
                
                TelegramType0Impl tele = new TelegramType0Impl(ROUTER_SNR, Type0_Instruction.HOST_LOGIN_INSTR);
                
                if (ReceivedData != null)
                {
                    ReceivedData(this, new ReceivedTelegram_EventArgs(tele));
                }

                while (true)
                {
					// Polling Pending instead of blocking in AcceptTcpClient lets the loop see
					// mStopTcpServer; the flag is checked only while no connection is waiting, and
					// each idle pass costs about 5 ms.
					if (!listener.Pending())
					{
						if (mStopTcpServer)
						{
							break;
						}
						Thread.Sleep(5);
						continue;
					}

                    TcpClient tcpClient;
                    try
                    {
                        tcpClient = listener.AcceptTcpClient();
                    }
                    catch (SocketException ex)
                    {
                        // A client failing while it connects must not stop the server
                        logger.Warn("ProtocolFramer20Rubicon: Accepting a client failed: " + ex.Message);
                        continue;
                    }
                    // The counter is used only in thread names and logs; for example, the third
                    // accepted client runs on thread TcpClient3.
                    iTcpClientCount++;

                    logger.Debug("ProtocolFramer20Rubicon: TcpClient{0} connected", iTcpClientCount);

                    Thread tcpClientHandlerThread = new Thread(new ParameterizedThreadStart(ThreadProcTcpClientHandler));
                    tcpClientHandlerThread.Name = "TcpClient" + iTcpClientCount;

                    // The thread is listed before it starts, so its own removal at exit can never
                    // run before this add.
                    lock (listLock)
                    {
                        mClientThreads.Add(tcpClientHandlerThread);
                    }

                    tcpClientHandlerThread.Start(tcpClient);
                }
                
                listener.Stop();
                mIsTcpServerRunning = false;
                mEventServerHasStopped.Set();
            }
            catch (System.Exception ex)
            {
                // A failure before listener.Start leaves the flag false, so Stop is called only on
                // a listener that was started.
                if (mIsTcpServerRunning)
                {
                    listener.Stop();
                    mIsTcpServerRunning = false;
                }
                
                logger.Error("ProtocolFramer20Rubicon: " + ex);
                mEventServerHasStopped.Set();
            }

            logger.Debug("ProtocolFramer20Rubicon: Thread {0} stopping. Total clients served: {1}", Thread.CurrentThread.Name, iTcpClientCount);
        }

        /// <summary>
        /// Serves one accepted connection until its stream ends or fails. serialNoThisConnection
        /// stays -1 until a CON or RCON header names a serial, and through its ref arguments
        /// ProcessHeader may change the serial, replace the client or clear bForwardData.
        /// </summary>
        private void ThreadProcTcpClientHandler(object o)
        {
            int serialNoThisConnection = -1;

            TcpClient tcpClient = o as TcpClient;
            try
            {
                logger.Debug("ProtocolFramer20Rubicon: Client connected on thread {0}", Thread.CurrentThread.Name);

                // Cleared only by an RCON for an unknown serial and never set back, so every later
                // telegram on this connection is dropped instead of being forwarded.
                bool bForwardData = true;
                bool isNewTelegram = false;

                NetworkStream networkStream = tcpClient.GetStream();
                ITelegramType0 teleGram;
                ProtocolFramer20RubiconHeader header;

                while (true)
                {
                    if (!ReadTelegramType0FromNetworkStream(networkStream, out teleGram, out header))
                    {
                        logger.Debug("ProtocolFramer20Rubicon: Read Telegram failed");
                        break;
                    }

                    logger.Debug("ProtocolFramer20Rubicon: Header read from Network Stream: Opcode: " + (int) header.Opcode +
                        " Opcode Param: " + header.OpcodeParam + " Serial: " + header.Serial + " Sequence: " + header.Sequence);

                    // Runs for every frame, header-only or not, so opcode handling and the
                    // LastReceivedSEQ update happen before the telegram is considered.
                    ProcessHeader(header, ref serialNoThisConnection, ref tcpClient, ref bForwardData);

                    // Zero-length frames and CON/RCON frames carry no telegram, so nothing is
                    // forwarded or recorded for them.
                    if (teleGram == null)
                    {
                        logger.Debug("ProtocolFramer20Rubicon: Header only has been received (no telegram)");
                        continue;
                    }

                    logger.Debug("ProtocolFramer20Rubicon: Telegram read from Network Stream, Telegram Number is: " + teleGram.TelegramNumber +
                        ", Telegram Serial is: " + teleGram.SerialNumber);

                    // The duplicate check runs before ProcessTelegram records this sequence, so a
                    // telegram resent with a sequence still in NotAckedSequenceNumbers is not
                    // raised a second time. The indexer needs an entry for the serial: a data
                    // frame that arrives before any CON throws, and the outer catch ends the
                    // connection.
                    if ((ReceivedData != null) && (bForwardData))
                    {
                        lock(dictLock)
                        {
                            isNewTelegram = !mDictSerialToClientData[serialNoThisConnection].NotAckedSequenceNumbers.Contains(header.Sequence);
                        }

                        if (isNewTelegram)
                        {
                            DoTeleLogForReceivedTele(teleGram);
                            DoSerialTeleLogForReceivedTele(teleGram);
                            ReceivedData(this, new ReceivedTelegram_EventArgs(teleGram));
                            logger.Debug(
                                "ProtocolFramer20Rubicon: Telegram forwarded to outer layer - Telegram Number is: " +
                                teleGram.TelegramNumber + ", Telegram Serial is: " + teleGram.SerialNumber);
                        }
                        else
                        {
                            logger.Debug(
                                "ProtocolFramer20Rubicon: Telegram NOT forwarded to outer layer - Telegram Number is: " +
                                teleGram.TelegramNumber + ", Telegram Serial is: " + teleGram.SerialNumber);
                        }
                    }
                    // Called even for telegrams that were not forwarded, so duplicates can still
                    // trigger an acknowledge once the window is full.
                    ProcessTelegram(header, serialNoThisConnection, tcpClient);
                }

                // Releases the serial's named mutex taken in ProcessHeader; this has to run on
                // this same thread, because a Mutex belongs to the thread that acquired it.
                tcpClient.Close();
                SyncPointExit(serialNoThisConnection);
            }
            catch (System.Exception ex)
            {
                logger.Error("ProtocolFramer20Rubicon: " + ex);
                SyncPointExit(serialNoThisConnection);
                
                if ((tcpClient != null) && (tcpClient.Connected))
                {
                    tcpClient.Close();
                }
            }

            logger.Debug("ProtocolFramer20Rubicon: Exit Tcp Client Thread {0}", Thread.CurrentThread.Name);

            // Removing the finished thread here means Close only joins threads that may still be
            // running.
            lock (listLock)
            {
                mClientThreads.Remove(Thread.CurrentThread);
            }
        }

        /// <summary>
        /// Reads one frame: four header bytes in the order payload length, opcode, sequence, opcode
        /// parameter, then the payload. It returns false on end of stream, on a malformed CON/RCON
        /// payload or on any exception, and it returns true with teleGram null for frames that
        /// carry no telegram.
        /// </summary>
        private bool ReadTelegramType0FromNetworkStream(NetworkStream networkStream, out ITelegramType0 teleGram, out ProtocolFramer20RubiconHeader header)
        {
            teleGram = null;
            header = new ProtocolFramer20RubiconHeader();

            try
            {
                // ReadByte returns -1 at end of stream, which is how a peer that closes the
                // connection ends the handler loop.
                header.PayloadLength = networkStream.ReadByte();
                if (header.PayloadLength == -1)
                {
                    return false;
                }

                // An opcode byte with no matching enum member is kept as OpcodeUNKNOWN instead of
                // being rejected, and ProcessHeader then closes the client.
                header.Opcode = ProtocolFramer20RubiconHeaderOpcode.OpcodeUNKNOWN;
                int opcode = networkStream.ReadByte();
                if (opcode == -1)
                {
                    return false;
                }
                if (Enum.IsDefined(typeof(ProtocolFramer20RubiconHeaderOpcode), opcode))
                {
                    header.Opcode = (ProtocolFramer20RubiconHeaderOpcode)opcode;
                }

                header.Sequence = networkStream.ReadByte();
                if (header.Sequence == -1)
                {
                    return false;
                }

                header.OpcodeParam = networkStream.ReadByte();
                if (header.OpcodeParam == -1)
                {
                    return false;
                }


                if (header.PayloadLength == 0)
                {
                    return true;
                }

                // CON and RCON carry only the device serial, low byte first: bytes 0x39 then 0x30
                // give 0x3039 = 12345. Any other payload length for these opcodes is treated as a
                // read failure.
                if ((header.Opcode == ProtocolFramer20RubiconHeaderOpcode.OpcodeCON) || (header.Opcode == ProtocolFramer20RubiconHeaderOpcode.OpcodeRCON))
                {
                    if (header.PayloadLength == ProtocolFramer20RubiconHeader.SERIAL_PAYLOAD_LENGTH)
                    {
                        int serialLo = networkStream.ReadByte();
                        if (serialLo == -1)
                        {
                            return false;
                        }
                        int serialHi = networkStream.ReadByte();
                        if (serialHi == -1)
                        {
                            return false;
                        }

                        header.Serial = (serialHi<<8) | serialLo;
                        
                        return true;
                    }
                    return false;
                }



                // Read may return fewer bytes than asked for, so the loop keeps reading until the
                // whole payload is in; a zero return means the peer closed in the middle of a
                // frame.
                byte[] arr = new byte[header.PayloadLength];
                int length = header.PayloadLength;
                int pos = 0;
                int cnt = 0;
				while (length != 0)
				{
					cnt = networkStream.Read(arr, pos, length);
					if (cnt == 0)
					{
						return false;
					}
					pos += cnt;
					length -= cnt;
				}

                // The payload goes at offset 2 of a buffer four bytes longer, mirroring
                // SendTelegram, which drops the first two and last two bytes of a built telegram
                // before framing; those four positions are left zero here.
                byte[] teleArray = new byte[header.PayloadLength + 4];
                Array.Copy(arr, 0, teleArray, 2, header.PayloadLength);
                teleGram = TelegramType0Impl.CreateTeleOutOfReceivedData(teleArray);
            }
            catch (System.Exception ex)
            {
                logger.Error("ProtocolFramer20Rubicon: " + ex);
                return false;
            }

            return true;
        }

		/// <summary>
		/// Applies a header's opcode to the connection state. Every header first updates
		/// LastReceivedSEQ for an already known serial, so the next outgoing data frame
		/// acknowledges that sequence.
		/// </summary>
		private void ProcessHeader(ProtocolFramer20RubiconHeader header, ref int serialNoThisConnection, ref TcpClient tcpClient, ref bool bForwardData)
		{
			bool clientAlreadyConnected;

			lock (dictLock)
			{
				if (mDictSerialToClientData.ContainsKey(serialNoThisConnection))
				{
					mDictSerialToClientData[serialNoThisConnection].LastReceivedSEQ = header.Sequence;
				}
			}

			clientAlreadyConnected = false;

			switch (header.Opcode)

			{
				// An ACK on a connection that never sent CON or RCON closes the client, which
				// makes the handler's next read fail.
				case ProtocolFramer20RubiconHeaderOpcode.OpcodeACK:

					lock (dictLock)
					{
						clientAlreadyConnected = mDictSerialToClientData.ContainsKey(serialNoThisConnection);
					}

					if (clientAlreadyConnected)
					{
						lock (dictLock)
						{
							// OpcodeParam names the next sequence the peer expects, and DoAck
							// treats OpcodeParam - 1 as the last acknowledged one.
							mDictSerialToClientData[serialNoThisConnection].LastReceivedACK = header.OpcodeParam;
						}

						DoAck(header, serialNoThisConnection);
					}
					else
					{
						tcpClient.Close();
					}

					break;

				// A CON discards any earlier state for the serial: the old socket is closed, its
				// unacknowledged telegrams are dropped, and a new entry starts every sequence
				// number at zero. A serial of 0 is refused by closing the client.
				case ProtocolFramer20RubiconHeaderOpcode.OpcodeCON:

					if (header.Serial != 0)
					{

						serialNoThisConnection = header.Serial;

						// check old connetion for serial
						ThreadTcpClientData clientData;
						lock (dictLock)
						{
							clientAlreadyConnected = mDictSerialToClientData.TryGetValue(serialNoThisConnection, out clientData);
						}

						if (clientAlreadyConnected)
						{
							// Holding SendSync keeps SendTelegram and DoAck from working on the
							// old outbox while it is cleared.
							lock (clientData.SendSync)
							{
								var oldClient = clientData.Client;
								if (!oldClient.Equals(tcpClient))
								{
									oldClient.Close();
								}

								clientData.SentTelegrams.Clear();
							}

							lock (dictLock)
							{
								mDictSerialToClientData.Remove(serialNoThisConnection);
							}
						}

						// Waits on the serial's named mutex, so a second handler for the same
						// serial blocks here until the previous handler thread exits and releases
						// it; closing the old client above is what makes that thread leave its
						// loop.
						SyncPointEnter(header.Serial);

						var newClientData = new ThreadTcpClientData();
						newClientData.Client = tcpClient;
						newClientData.LastReceivedACK = 0;
						newClientData.LastReceivedSEQ = 0;
						newClientData.MySEQ = 0;
						newClientData.SentTelegrams = new Queue<KeyValuePair<int, ICompressibleTelegram>>();
                        newClientData.NotAckedSequenceNumbers = new Queue<int>();
                        newClientData.LastSentACK = new List<KeyValuePair<int, int>>();
						newClientData.IsSending = false;
						newClientData.TcpSendBuffer = new Queue<byte[]>();

						lock (dictLock)
						{
							mDictSerialToClientData.Add(serialNoThisConnection, newClientData);
						}
					}
					else
					{
						tcpClient.Close();
					}
					break;

				// RCON resumes a known serial on this socket and keeps its sequence counters and
				// outbox; an unknown serial gets an RST, and its data is no longer forwarded.
				case ProtocolFramer20RubiconHeaderOpcode.OpcodeRCON:

					if (header.Serial != 0)
					{
						serialNoThisConnection = header.Serial;

						ThreadTcpClientData ccd;
						lock (dictLock)
						{
							clientAlreadyConnected = mDictSerialToClientData.TryGetValue(serialNoThisConnection, out ccd);
						}

						if (clientAlreadyConnected)
						{
							// The old socket is closed before SyncPointEnter so that its handler
							// thread can exit and release the serial's mutex.
							var oldClient = ccd.Client;
							if (!oldClient.Equals(tcpClient))
							{
								oldClient.Close();
							}

							SyncPointEnter(header.Serial);

							lock (dictLock)
							{
								ccd.Client = tcpClient;
							}

							// DoAck first drops whatever the RCON's OpcodeParam acknowledges, so
							// only telegrams the peer has not confirmed are resent.
							DoAck(header, serialNoThisConnection);

							Queue<KeyValuePair<int, ICompressibleTelegram>> sentTelegrams;
							lock (dictLock)
							{
								sentTelegrams = ccd.SentTelegrams;
							}

							// Each remaining telegram is resent with its original sequence number,
							// and passing that number keeps SendTelegram from enqueuing, logging
							// or acknowledging it again. SendTelegram takes SendSync again, which
							// works because a Monitor lock is reentrant for the thread that owns
							// it.
							lock (ccd.SendSync)
							{
								foreach (var sentTele in sentTelegrams)
								{
									logger.Debug("ProtocolFramer20Rubicon: Resending Telegram Number " + sentTele.Value.TelegramNumber + " to Device with Serial " + sentTele.Value.SerialNumber);
									SendTelegram(sentTele.Value, 0, sentTele.Key);
								}
							}
							break;
						}

						// The unknown serial still takes the mutex, so it is released when this
						// handler exits.
						SyncPointEnter(header.Serial);

						{
							ProtocolFramer20RubiconHeader newHeader = new ProtocolFramer20RubiconHeader();
							newHeader.Opcode = ProtocolFramer20RubiconHeaderOpcode.OpcodeRST;
							newHeader.OpcodeParam = 0;
							newHeader.Sequence = 0;

							SendHeader(tcpClient, newHeader);
						}

						bForwardData = false;
					}
					else
					{
						tcpClient.Close();
					}
					break;

				// Answers with SESSIONSTARTED, echoing the requested parameter; no state is kept
				// for the session.
				case ProtocolFramer20RubiconHeaderOpcode.OpcodeSTARTSESSION:
				{
					ProtocolFramer20RubiconHeader newHeader = new ProtocolFramer20RubiconHeader();
					newHeader.Opcode = ProtocolFramer20RubiconHeaderOpcode.OpcodeSESSIONSTARTED;
					newHeader.OpcodeParam = header.OpcodeParam;
					newHeader.Sequence = 0;

					SendHeader(tcpClient, newHeader);

					break;
				}
				case ProtocolFramer20RubiconHeaderOpcode.OpcodeUNKNOWN:

					tcpClient.Close();

					break;
				// RST and any opcode not listed here, such as data frames, leave the connection as
				// it is.
				case ProtocolFramer20RubiconHeaderOpcode.OpcodeRST:
					break;
			}
		}

		/// <summary>
		/// Records a received telegram's sequence number for a later acknowledge and, once
		/// RX_WINDOW_SIZE numbers are waiting, answers with an ACK header. It does nothing for a
		/// connection whose serial is not registered.
		/// </summary>
		private void ProcessTelegram(ProtocolFramer20RubiconHeader header, int serialNoThisConnection, TcpClient tcpClient)
        {
			bool clientAlreadyConnected = false;

            lock (dictLock)
            {
                clientAlreadyConnected = mDictSerialToClientData.ContainsKey(serialNoThisConnection);
            }

            if (clientAlreadyConnected)
            {
                Queue<int> receivedSeq;
                ThreadTcpClientData ctd;
                lock (dictLock)
                {
                    ctd = mDictSerialToClientData[serialNoThisConnection];
                    receivedSeq = ctd.NotAckedSequenceNumbers;
                }

                lock (ctd.SendSync)
                {
                    if (!receivedSeq.Contains(header.Sequence))
                    {
                        receivedSeq.Enqueue(header.Sequence);
                    }
                }

                // Once the count reaches the window, every further telegram triggers another ACK
                // until DoAck trims the list.
                if (receivedSeq.Count >= RX_WINDOW_SIZE)
                {
                    lock(ctd.SendSync)
                    {
                        ProtocolFramer20RubiconHeader newHeader = new ProtocolFramer20RubiconHeader();
                        newHeader.Opcode = ProtocolFramer20RubiconHeaderOpcode.OpcodeACK;
                        int otherLastSeq = ctd.LastReceivedSEQ;
                        int mySeq = ctd.MySEQ;
                        newHeader.Sequence = mySeq;
                        // Acknowledges the latest received sequence by naming the next one
                        // expected, wrapping at 256, so a LastReceivedSEQ of 255 gives 0. The pair
                        // (MySEQ, LastReceivedSEQ) is stored so that DoAck can drop received
                        // numbers up to that sequence once the peer acknowledges MySEQ.
                        newHeader.OpcodeParam = ((otherLastSeq + 1) % 256);
                        ctd.LastSentACK.Add(new KeyValuePair<int, int>(mySeq, otherLastSeq));
                        SendHeader(tcpClient, newHeader);
                    }
                }
            }
        }

        /// <summary>
        /// Handles an acknowledge of OpcodeParam - 1: it removes that telegram and all older ones
        /// from the outbox and, for each removed telegram with a LastSentACK entry, drops the
        /// received sequence numbers the peer has seen acknowledged. Requires an entry for the
        /// serial.
        /// </summary>
        private void DoAck(ProtocolFramer20RubiconHeader header, int serialNoThisConnection)
        {
			Queue<KeyValuePair<int, ICompressibleTelegram>> sentTelegrams;
            Queue<int> receivedSeq;
            ThreadTcpClientData clientData;

			lock (dictLock)
			{
				sentTelegrams = mDictSerialToClientData[serialNoThisConnection].SentTelegrams;
                receivedSeq = mDictSerialToClientData[serialNoThisConnection].NotAckedSequenceNumbers;
                clientData = mDictSerialToClientData[serialNoThisConnection];
			}

			lock (clientData.SendSync)
			{
				bool ackIsInOutbox = false;

				// Only an acknowledge naming a sequence still in the outbox removes anything; a
				// stale or repeated ACK leaves the outbox as it is.
				foreach (var teleItem in sentTelegrams)
				{
					if (teleItem.Key == header.OpcodeParam - 1)
					{
						ackIsInOutbox = true;
						break;
					}
				}

				if (ackIsInOutbox)
				{
					List<KeyValuePair<int, int>> recheckList;

					KeyValuePair<int, ICompressibleTelegram> kvpItem;
					// Dequeues from the head up to and including the acknowledged sequence: with
					// keys 3, 4, 5 queued and OpcodeParam 5, telegrams 3 and 4 are removed and 5
					// stays.
					do
					{
						kvpItem = sentTelegrams.Dequeue();
						logger.Debug("ProtocolFramer20Rubicon: Telegram with Sequence No " + kvpItem.Key + " has been ACKed, Telegram has been removed");

                        recheckList = new List<KeyValuePair<int, int>>();
						bool found = false;
						// LastSentACK is scanned in order, collecting entries until the one for
						// this sequence; when that entry is found, the received list is emptied
						// from its head through the remote sequence recorded with it, and that
						// entry and all older ones are removed.
						foreach (var kvpSentAck in clientData.LastSentACK)
						{
							logger.Debug("ProtocolFramer20Rubicon: Check if Sequence No " + kvpSentAck.Key + " has been ACKed with this Telegram...");
							recheckList.Add(kvpSentAck);
							if (kvpItem.Key == kvpSentAck.Key)
							{
								logger.Debug("ProtocolFramer20Rubicon: " + kvpSentAck.Key + " has been ACKed, clean up received Telegrams list...");
								// The Contains check makes sure the dequeue loop stops at that
								// value instead of emptying the whole queue.
								if (receivedSeq.Contains(kvpSentAck.Value))
								{
									int tmpI;
									do
									{
										tmpI = receivedSeq.Dequeue();
										logger.Debug("ProtocolFramer20Rubicon: removed " + tmpI + " from received Telegrams");
									} while (tmpI != kvpSentAck.Value);
								}
								found = true;
							}
							if (found)
							{
								break;
							}
						}

						if (found)
						{
							foreach (var toRemove in recheckList)
							{
                                clientData.LastSentACK.Remove(toRemove);
                            }
						}


					} while (kvpItem.Key != header.OpcodeParam - 1);
				}

				// Caps the received list at RX_WINDOW_SIZE + 2 = 10 by dropping the oldest
				// numbers, together with any LastSentACK entries that pointed at them.
				while (receivedSeq.Count > RX_WINDOW_SIZE + 2)
				{
					int tmpI = receivedSeq.Dequeue();
					logger.Debug("ProtocolFramer20Rubicon: Received Telegrams limit EXCEEDED - removed " + tmpI + " from received Telegrams");
					List<KeyValuePair<int, int>> tmpList = new List<KeyValuePair<int, int>>();

					foreach (var kvpSentAck in clientData.LastSentACK)
					{
						if (kvpSentAck.Value == tmpI)
						{
							tmpList.Add(kvpSentAck);
						}
					}

					foreach (var toRemove in tmpList)
					{
						logger.Debug("ProtocolFramer20Rubicon: Removed MySeq " + toRemove.Key + " LastReceived Seq " + toRemove.Value);
						clientData.LastSentACK.Remove(toRemove);

                    }
				}

				logger.Debug($"ProtocolFramer20Rubicon: ACK Summary: sentTelegrams.Count={sentTelegrams.Count} receivedTelegrams.Count={receivedSeq.Count}  mDictSerialToClientData[serialNoThisConnection].LastSentACK.Count={clientData.LastSentACK.Count}");
			}
		}


        /// <summary>
        /// Raises an ACK_INSTR telegram with the same serial and telegram number to the upper
        /// layer, so it sees a sent telegram as acknowledged as soon as the telegram is queued,
        /// before the peer answers. It is called while SendTelegram holds SendSync, so the event
        /// handler runs under that lock.
        /// </summary>
        private void SimulateAck(int teleGramSerial, byte teleGramNumber)
        {
            CompressibleTelegram teleAck = new CompressibleTelegram(teleGramSerial, Type0_Instruction.ACK_INSTR);
            teleAck.TelegramNumber = teleGramNumber;
            teleAck.CheckSumCalculator = CrcCheckSumCalculator.Instance;

            if (ReceivedData != null)
            {
                ReceivedData(this, new ReceivedTelegram_EventArgs(teleAck));
            }
        }
        /// <summary>
        /// Writes a four-byte header with payload length 0, synchronously on the caller's thread;
        /// the callers in this class ignore the result.
        /// </summary>
        private bool SendHeader(TcpClient tcpClient, ProtocolFramer20RubiconHeader header)
        {
            byte[] headerByteArray = new byte[ProtocolFramer20RubiconHeader.HEADER_LENGTH];

            headerByteArray[0] = 0;
            headerByteArray[1] = (byte)header.Opcode;
            headerByteArray[2] = (byte)header.Sequence;
            headerByteArray[3] = (byte)header.OpcodeParam;

            try
            {
                tcpClient.GetStream().Write(headerByteArray, 0, headerByteArray.Length);
                logger.Debug("ProtocolFramer20Rubicon: Header sent with Opcode: " + (int)header.Opcode +
                    " Opcode Param: " + header.OpcodeParam + " Sequence: " + header.Sequence);
                return true;
            }
            catch (Exception ex)
            {
                logger.Error("ProtocolFramer20Rubicon: Exception in SendHeader: " + ex.Message);
                return false;
            }

        }

        /// <summary>
        /// Enters a named system mutex whose name is the serial in decimal, so only one connection
        /// at a time holds a given serial; -1 (no serial yet) and 0 are skipped. The catch covers
        /// the case where no mutex of that name exists yet, and creating it unowned and then
        /// waiting acquires it.
        /// </summary>
        private void SyncPointEnter(int serial)
        {
			if (serial <= 0)
				return;

            string szMutexName = serial.ToString();
            Mutex serialMutex = null;
            try
            {
              serialMutex = Mutex.OpenExisting(szMutexName);
            }
            catch
            {
              serialMutex = new Mutex(false, szMutexName);
            }
            // Blocks with no timeout until the mutex is free.
            serialMutex.WaitOne();
        }

        /// <summary>
        /// Releases the mutex taken by SyncPointEnter for the same serial. ReleaseMutex throws when
        /// the calling thread does not own the mutex, and the empty catch swallows that as well as
        /// a missing mutex.
        /// </summary>
        private void SyncPointExit(int serial)
        {
            try
            {
                if (serial <= 0)
                    return;

                Mutex serialMutex = Mutex.OpenExisting(serial.ToString());
                serialMutex.ReleaseMutex();
            }
            catch
            { }

        }
        #region ICommuincation Members

        /// <summary>
        /// Starts the listener thread and returns true at once, before the listener is bound, so
        /// IsOpen becomes true only later. It must be called before Close, which waits on the event
        /// created here.
        /// </summary>
        public bool Open()
        {
            mEventServerHasStopped = new ManualResetEvent(false);

            mTcpServerThread = new Thread(new ParameterizedThreadStart(ThreadProcTcpServer));
            mTcpServerThread.Name = "TcpServer";
            mTcpServerThread.Start();

            return true;
        }

        public void Close()
        {
            // The listener thread sees this flag within about 5 ms while no connection is pending;
            // it then stops the listener and sets the event.
            mStopTcpServer = true;                                  // Wait for thread to exit for clean shutdown
            mEventServerHasStopped.WaitOne();

			lock (dictLock)
			{
				// Closing each socket makes its handler's blocking read fail, so handler threads
				// can leave their loops before the join below.
				foreach (var tcpClient in mDictSerialToClientData.Values)
				{
					tcpClient.Client.Close();
				}

				mDictSerialToClientData.Clear();
			}

            Thread[] threads = null;
            lock(listLock)
            {
                // The list is copied under listLock because exiting handler threads remove
                // themselves from it concurrently.
                threads = mClientThreads.ToArray();
            }
            foreach (Thread thread in threads)
            {
                logger.Debug("Thread {0} still in list. Alive: {1}", thread.Name, thread.IsAlive);
                // Each thread that is still running gets 500 ms to finish before it is aborted.
                if(thread.IsAlive && !thread.Join(500))
                {
                    thread.Abort();
                }
            }
            lock(listLock)
            {
                mClientThreads.Clear();
            }
		}

        public bool IsOpen
        {
            get
            {
                return mIsTcpServerRunning;
            }
        }

        private void DoTeleLogForReceivedTele(ITelegramType0 tele)
        {
            if (_teleLogFile != null)
            {
                _teleLogFile.WriteReceivedTele(tele);
            }
        }

        private void DoTeleLogForSendTele(ITelegramType0 tele)
        {
            if (_teleLogFile != null)
            {
                _teleLogFile.WriteSendTele(tele);
            }
        }

        private void DoSerialTeleLogForReceivedTele(ITelegramType0 tele)
        {
            if (_serialTeleLogFile != null)
            {
                _serialTeleLogFile.WriteReceivedTele(tele);
            }
        }

        private void DoSerialTeleLogForSendTele(ITelegramType0 tele)
        {
            if (_serialTeleLogFile != null)
            {
                _serialTeleLogFile.WriteSendTele(tele);
            }
        }

        public IZalmetroTeleLogfileWriter TeleLogWriter
        {
            get { return _teleLogFile;}
            // Disposes the writer being replaced before storing the new one.
            set
            {
                DisableTeleLogWriter();
                _teleLogFile = value;
            }
        }


        public IZalmetroTeleLogfileWriter SerialTeleLogWriter
        {
            get { return _serialTeleLogFile; }
            // Writes a closing line to the old writer and disposes it, then writes an opening line
            // to the new one, so the new value must not be null.
            set
            {
                DisableSerialTeleLogWriter();

                _serialTeleLogFile = value;

                StringBuilder sb = new StringBuilder("****  ");
                OMTeleLogFormater.AppendLogTime(sb);
                sb.Append(" Opening SerialTeleLogWriter");
                _serialTeleLogFile.Write(sb.ToString());
            }
        }
        public void SendTelegram(ICompressibleTelegram data, int RetryCounter)
        {
            SendTelegram(data, RetryCounter, -1);
        }
        /// <summary>
        /// Frames a telegram and queues it for writing to the device's current socket. With SEQ -1
        /// it is a new telegram: it gets the next own sequence, stays in SentTelegrams until
        /// acknowledged, is logged, and is acknowledged to the upper layer at once by SimulateAck.
        /// Any other SEQ marks a resend from RCON handling that uses that sequence number. A
        /// telegram for a serial with no entry is dropped without notice.
        /// </summary>
        public void SendTelegram(ICompressibleTelegram data, int RetryCounter, int SEQ = -1)
        {
            logger.Debug("ProtocolFramer20Rubicon: Entered SendTelegram");
            if (data == null)
            {
                return;
            }

            bool clientAlreadyConnected = false;

            lock (dictLock)
            {
                clientAlreadyConnected = mDictSerialToClientData.ContainsKey(data.SerialNumber);
            }
            if (clientAlreadyConnected)
            {
                TcpClient tcpClient;
                lock (dictLock)
                {
                    tcpClient = mDictSerialToClientData[data.SerialNumber].Client;
                }
                try
                {
                    // The built telegram loses its DLE doubling and its first two and last two
                    // bytes, so a 20-byte telegram yields a 16-byte payload and a 20-byte frame.
                    // The length sits in a single header byte, so only its low 8 bits are sent.
                    byte[] teleByteArray = TelegramBase.RemoveDLEDoubleing(data.BuildTelegram());
                    byte[] payloadByteArray = new byte[teleByteArray.Length - 4];
                    Array.Copy(teleByteArray, 2, payloadByteArray, 0, payloadByteArray.Length);

                    byte[] buffer = new byte[payloadByteArray.Length + ProtocolFramer20RubiconHeader.HEADER_LENGTH];

                    Array.Copy(payloadByteArray, 0, buffer, ProtocolFramer20RubiconHeader.HEADER_LENGTH, payloadByteArray.Length);

                    buffer[0] = (byte)payloadByteArray.Length;
                    buffer[1] = (byte)ProtocolFramer20RubiconHeaderOpcode.OpcodeData;

                    if (SEQ == -1)
                    {
                        DoTeleLogForSendTele(data);
                        DoSerialTeleLogForSendTele(data);
                    }

                    ThreadTcpClientData thSendTcpClient;
                    lock (dictLock)
                    {
                        thSendTcpClient = mDictSerialToClientData[data.SerialNumber];
                    }

                    lock (thSendTcpClient.SendSync)
                    {
                        // Read under SendSync so that the sequence number, the outbox and the
                        // LastSentACK pair are updated together.
                        int actualRemoteSeq = thSendTcpClient.LastReceivedSEQ;
                        if (SEQ == -1)
                        {
                            int mySeq = thSendTcpClient.MySEQ;
                            buffer[2] = (byte)mySeq;
                            thSendTcpClient.SentTelegrams.Enqueue(new KeyValuePair<int, ICompressibleTelegram>(mySeq, data));
                            thSendTcpClient.LastSentACK.Add(new KeyValuePair<int, int>(mySeq, actualRemoteSeq));
                            // Own sequence numbers wrap from 255 to 0.
                            thSendTcpClient.MySEQ = (mySeq + 1) % 256;
                            SimulateAck(data.SerialNumber, data.TelegramNumber);
                        }
                        else
                        {
                            buffer[2] = (byte)SEQ;
                        }
                        // Every data frame also acknowledges the latest received sequence; the
                        // byte cast turns 255 + 1 into 0.
                        buffer[3] = (byte)(actualRemoteSeq + 1);

                        bool bDoSend = false;
                        // At most one BeginWrite is outstanding per client: if one is running, the
                        // frame waits in TcpSendBuffer, which TcpWriteDone drains in order.
                        // IsSending is checked and set under TcpSendBufferSync, the same lock
                        // TcpWriteDone holds when it clears the flag, so no queued frame is left
                        // behind.
                        lock (thSendTcpClient.TcpSendBufferSync)
                        {
                            if (thSendTcpClient.IsSending)
                            {
                                thSendTcpClient.TcpSendBuffer.Enqueue(buffer);
                                logger.Debug("ProtocolFramer20Rubicon: SendTelegram: Enqueing Telegram with Number " + data.TelegramNumber + " for Device " + data.SerialNumber);
                            }
                            else
                            {
                                thSendTcpClient.IsSending = true;
                                bDoSend = true;
                            }
                        }

                        if (bDoSend)
                        {
                            try
                            {
                                NetworkStream stream = tcpClient.GetStream();
                                stream.BeginWrite(buffer, 0, buffer.Length, new AsyncCallback(TcpWriteDone), new TcpWriteDoneParam(tcpClient, thSendTcpClient));
                                logger.Debug("ProtocolFramer20Rubicon: SendTelegram: BeginWrite for Telegram with Number " + data.TelegramNumber + " invoked for Device " + data.SerialNumber);
                            }
                            catch (Exception ex)
                            {
                                thSendTcpClient.IsSending = false;
                                tcpClient.Close();
                                logger.Debug("ProtocolFramer20Rubicon: SendTelegram: Exception in GetStream()/BeginWrite(): " + ex.Message);
                                return;
                            }
                        }
                    }
                    logger.Debug("Leaving ProtocolFramer20Rubicon - SendTelegram");
                }
                catch (Exception ex)
                {
                    logger.Error("ProtocolFramer20Rubicon: Exception in SendTelegram: " + ex.ToString());
                    tcpClient.Close();
                }
            }
        }

        /// <summary>
        /// Completion callback of each BeginWrite. It finishes the write, then either starts the
        /// next queued frame on the same client, which chains back here, or clears IsSending when
        /// the queue is empty; a failure clears the flag and closes that client.
        /// </summary>
        public void TcpWriteDone(IAsyncResult ar)
        {
            TcpWriteDoneParam param = ar.AsyncState as TcpWriteDoneParam;
            try
            {
                param.TcpClient.GetStream().EndWrite(ar);
                logger.Debug("ProtocolFramer20Rubicon: TcpWriteDone: Finished sending Telegram");
                byte[] buffer = null;

                lock (param.ClientData.TcpSendBufferSync)
                {
                    if (param.ClientData.TcpSendBuffer.Count > 0)
                    {
                        logger.Debug("ProtocolFramer20Rubicon: TcpWriteDone: TcpSendBuffer queue has " + param.ClientData.TcpSendBuffer.Count + " Entries");
                        buffer = param.ClientData.TcpSendBuffer.Dequeue();
                    }

                    if (buffer == null)
                    {
                        param.ClientData.IsSending = false;
                    }
                }

                if (buffer != null)
                {
                    NetworkStream stream = param.TcpClient.GetStream();
                    stream.BeginWrite(buffer, 0, buffer.Length, new AsyncCallback(TcpWriteDone), param);
                    logger.Debug("ProtocolFramer20Rubicon: TcpWriteDone: Invoking next BeginWrite");
                }
            }
            catch (Exception ex)
            {
                param.ClientData.IsSending = false;
                param.TcpClient.Close();
                logger.Error("ProtocolFramer20Rubicon: TcpWriteDone: Exception: " + ex.Message);
            }
        }

        public event ReceivedDataEventHandler ReceivedData;
        #endregion

        /// <summary>
        /// Disposes the current writer, if any; after that, received and sent telegrams are no
        /// longer written to it.
        /// </summary>
        public void DisableTeleLogWriter()
        {
            if (_teleLogFile != null)
            {
                _teleLogFile.Dispose();
                _teleLogFile = null;
            }
        }

        public void DisableSerialTeleLogWriter()
        {
            if (_serialTeleLogFile != null)
            {
                StringBuilder sb = new StringBuilder("****  ");
                OMTeleLogFormater.AppendLogTime(sb);
                sb.Append(" Closing SerialTeleLogWriter");
                _serialTeleLogFile.Write(sb.ToString());

                _serialTeleLogFile.Dispose();
                _serialTeleLogFile = null;
            }
        }

        /// <summary>
        /// Returns the remote address of the socket currently registered for the serial, or null
        /// when the serial is unknown or the endpoint is not an IPEndPoint.
        /// </summary>
        public IPAddress GetIPAddress(int serialNumber)
        {
            TcpClient tcpClient = null;
            lock (dictLock)
            {
                if (mDictSerialToClientData.ContainsKey(serialNumber))
                {
                    tcpClient = mDictSerialToClientData[serialNumber].Client;
                }
            }
            if (tcpClient != null)
            {
                IPEndPoint ip = tcpClient.Client.RemoteEndPoint as IPEndPoint;
                if (ip != null)
                    return ip.Address;
            }
                
            return null;
        }

        #region IDispose Members
        bool _disposed;

        /// <summary>
        /// Only the first call closes the server and disposes both log writers; later calls do
        /// nothing.
        /// </summary>
        public void Dispose()
        {
            if (!_disposed)
            {
                _disposed = true;

                Close();
                DisableTeleLogWriter();
                DisableSerialTeleLogWriter();
            }
        }
        #endregion
    }
}
