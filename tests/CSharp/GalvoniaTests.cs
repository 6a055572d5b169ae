/*
 * Tests the handheld and terminal communication library. The areas covered are protobuf message
 * framing, the UDP hello/GO handshake with framed data on the TCP link that follows, the comm
 * server reached over IPC, serial type 0 telegrams and their framer, multipart parsing, card track
 * splitting and secure card reads. Further tests cover Android activity results, a router queue
 * timeout, resource loading and several command builders. Most tests drive one component
 * in-process, with small nested fakes standing in for devices, links and timers. Socket tests use
 * loopback ports chosen by the OS and bound every wait by TimeoutMs. SendText and ReadExactly are
 * shared helpers for the socket tests.
 */
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using Com.Fenvivia.Danube.Systemcenteragent.Protobuf;
using GALVONIA.Ethernet;
using GALVONIA.WelraNor.Special.Interop;
using GALVONIA.WelraNor.Special.Interop.CommonObject;
using System.Threading.Tasks;
using ProtoBuf;
using Xunit;

namespace Backend.Tests
{
    public class GalvoniaTests
    {
        /// <summary>
        /// Bounds every wait on sockets, events and tasks, so a hung component fails the test after
        /// five seconds instead of blocking it; Socket.Poll takes microseconds, hence the * 1000 at
        /// its call.
        /// </summary>
        private const int TimeoutMs = 5000;

        // The handheld's system-center messages travel length-prefixed (Base128), as the device API model sends them.
        [Fact]
        public void ProtobufRequestAndResponseRoundTrip()
        {
            var stream = new MemoryStream();
            // Two messages go one after another into the same stream, each behind its own Base128
            // length prefix, so they can be read back in order.
            Serializer.SerializeWithLengthPrefix(stream, new SetDateTimeRequest { UnixTimestamp = 1767225600L, TimezoneCode = "Europe/Madrid" }, PrefixStyle.Base128);
            var response = new GetPairedBtDevicesResponse();
            response.BtDevice.Add(new PairedBtDevice { BtAddr = "00:11:22:33:44:55", FriendlyName = "Printer" });
            // The second device's empty name still makes it a list entry; only its address is
            // checked after the round trip.
            response.BtDevice.Add(new PairedBtDevice { BtAddr = "66:77:88:99:AA:BB", FriendlyName = "" });
            Serializer.SerializeWithLengthPrefix(stream, response, PrefixStyle.Base128);

            // Rewind so reading starts at the first length prefix.
            stream.Position = 0;
            var request = Serializer.DeserializeWithLengthPrefix<SetDateTimeRequest>(stream, PrefixStyle.Base128);
            Assert.Equal(1767225600L, request.UnixTimestamp);
            Assert.Equal("Europe/Madrid", request.TimezoneCode);
            var back = Serializer.DeserializeWithLengthPrefix<GetPairedBtDevicesResponse>(stream, PrefixStyle.Base128);

            Assert.Equal(2, back.BtDevice.Count);
            Assert.Equal("00:11:22:33:44:55", back.BtDevice[0].BtAddr);
            Assert.Equal("Printer", back.BtDevice[0].FriendlyName);
            Assert.Equal("66:77:88:99:AA:BB", back.BtDevice[1].BtAddr);
            // Position equal to Length proves both messages were consumed exactly, with no bytes
            // left over.
            Assert.Equal(stream.Length, stream.Position);
        }

        // A device says HELLO_HOST over UDP, the host answers HELLO_CLIENT, the device says GO with its TCP port,
        // the host connects there and both exchange framed Hermes data (4-byte header) over that TCP link.
        [Fact]
        public void EthernetHostAndDeviceExchangeDataOverLoopback()
        {
            int hostPort;
            // A UDP client bound to port 0 receives a free port; the port is released on dispose
            // and then reused for the host endpoint.
            using (var probe = new UdpClient(new IPEndPoint(IPAddress.Loopback, 0)))
                hostPort = ((IPEndPoint)probe.Client.LocalEndPoint).Port;
            var hostEndPoint = new IPEndPoint(IPAddress.Loopback, hostPort);

            // The host's name "HOSTPC" is the one that must come back in its HELLO_CLIENT reply.
            var host = new UdpEndpoint(hostEndPoint, "HOSTPC", Protocol.HERMES_TCP);
            var connected = new ManualResetEventSlim();
            var received = new ManualResetEventSlim();
            ClientPacketReceivedEventArgs packet = null;
            // Both events are raised from the host's own threads; the test blocks on these reset
            // events instead of polling.
            host.ClientConnected += (s, e) => connected.Set();
            host.ReceivedClientPacket += (s, e) => { packet = e; received.Set(); };
            host.Start();

            // The device side listens for TCP on a free port and announces that port to the host
            // in the GO message.
            var deviceTcp = new TcpListener(IPAddress.Loopback, 0);
            deviceTcp.Start();
            try
            {
                using (var deviceUdp = new UdpClient(new IPEndPoint(IPAddress.Loopback, 0)))
                {
                    deviceUdp.Client.ReceiveTimeout = TimeoutMs;
                    // Each message is a command line followed by Name=Value lines, all ended by
                    // \n, with an empty line closing it.
                    SendText(deviceUdp, hostEndPoint, "HELLO_HOST\nName=DEV7\nProtocols=HERMESTCP\n\n");
                    var from = new IPEndPoint(IPAddress.Any, 0);
                    string hello = Encoding.ASCII.GetString(deviceUdp.Receive(ref from));
                    Assert.Equal("HELLO_CLIENT\nName=HOSTPC\nProtocol=HERMESTCP\n\n", hello);

                    int tcpPort = ((IPEndPoint)deviceTcp.LocalEndpoint).Port;
                    SendText(deviceUdp, hostEndPoint, "GO\nProtocol=HERMESTCP\nPort=" + tcpPort + "\n\n");
                    // On a listening socket, Poll for read turns true once a connection is
                    // pending, which means the host acted on GO.
                    Assert.True(deviceTcp.Server.Poll(TimeoutMs * 1000, SelectMode.SelectRead), "host did not connect to the device");
                    Assert.True(connected.Wait(TimeoutMs));

                    using (var link = deviceTcp.AcceptTcpClient())
                    {
                        var net = link.GetStream();
                        net.ReadTimeout = TimeoutMs;
                        byte[] payload = { 0x10, 0x20, 0x30 };
                        // Four header bytes followed by the three payload bytes; the host must
                        // report HERMES_DATA with exactly those bytes and tie it to the client
                        // named DEV7 in the hello.
                        net.Write(new byte[] { 0x01, 0x00, 0x03, 0x00, 0x10, 0x20, 0x30 }, 0, 7);

                        Assert.True(received.Wait(TimeoutMs), "host got no packet");
                        Assert.Equal(Command.HERMES_DATA, packet.Command);
                        Assert.Equal(payload, packet.Data.ToArray());
                        Assert.Equal("DEV7", packet.Client.Name);

                        // The host's reply on the same link must arrive as a four-byte header
                        // followed by 0xAA 0xBB.
                        packet.Client.Send(Command.HERMES_CLASSICINSTR, true, new byte[] { 0xAA, 0xBB });
                        Assert.Equal(new byte[] { 0x02, 0x01, 0x02, 0x00, 0xAA, 0xBB }, ReadExactly(net, 6));
                    }
                }
            }
            finally
            {
                // Runs even when an assertion fails, so neither the listener nor the host outlives
                // the test.
                deviceTcp.Stop();
                host.Close();
            }
        }

        // The comm server (GALVONIA.WelraNor.Special.CommServerService's service starts it so) opens its IPC port and registers its remoting objects; a
        // client reaches "GALVONIA_Server.rem" over that port, as the 64 bit wrapper does, and asks its version;
        // then the classic client has it open the Hermes port, which answers a handheld's hello on loopback.
        [Fact]
        public void CommServerStartsAndAnswersARequestOverIpc()
        {
            // CommServer is obtained through GetInstance, and the outer finally disposes it
            // whatever happens inside.
            CommServer server = CommServer.GetInstance();
            server.Init();
            try
            {
                // The remoting call runs on a task so that Wait can bound it; the version answered
                // must equal the version of the assembly holding CommServer.
                var ask = Task.Run(() => GALVONIA.WelraNor.Special.Interop.Remoting.Client.Factory.GetServer().ServerVersion);
                Assert.True(ask.Wait(TimeoutMs), "the comm server did not answer");
                Assert.Equal(typeof(CommServer).Assembly.GetName().Version, ask.Result);

                // The OCX's client asks the server (over IPC) to open the Hermes ethernet port; a handheld on this
                // machine then says HELLO_HOST there and the server answers with its name.
                int hermesPort;
                // The same port-0 trick picks a free UDP port to pass as hermesPort.
                using (var probe = new UdpClient(new IPEndPoint(IPAddress.Loopback, 0)))
                    hermesPort = ((IPEndPoint)probe.Client.LocalEndPoint).Port;
                var client = new GALVONIA.WelraNor.Special.Interop.Remoting.ClassicRemotingClient();
                try
                {
                    // Connect and Open run on a task so a server that never answers fails the test
                    // within TimeoutMs; comPort is empty and only the Hermes port is requested.
                    var open = Task.Run(() =>
                    {
                        client.Connect();
                        client.Open(new ClassicConnectParams { comPort = "", hermesPort = hermesPort });
                    });
                    Assert.True(open.Wait(TimeoutMs), "the comm server did not open");

                    using (var device = new UdpClient(new IPEndPoint(IPAddress.Loopback, 0)))
                    {
                        device.Client.ReceiveTimeout = TimeoutMs;
                        SendText(device, new IPEndPoint(IPAddress.Loopback, hermesPort), "HELLO_HOST\nName=DEV7\nProtocols=HERMESTCP\n\n");
                        var from = new IPEndPoint(IPAddress.Any, 0);
                        string hello = Encoding.ASCII.GetString(device.Receive(ref from));
                        // Opened this way, the server names itself after the machine rather than a
                        // configured name.
                        Assert.Equal("HELLO_CLIENT\nName=" + Environment.MachineName + "\nProtocol=HERMESTCP\n\n", hello);
                    }
                }
                finally
                {
                    client.Dispose();
                }
            }
            finally
            {
                server.Dispose();
            }
        }

        // A type 0 telegram the host builds (DLE STX, DLE doubled, DLE ETX, CRC) is read back by the serial framer:
        // same serial number, instruction, number and data.
        [Fact]
        public void Type0TelegramIsFramedAndReadBack()
        {
            // The telegram is built with serial number 0x1234 and telegram number 7, the values
            // the read-back is checked against.
            var tele = GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateTelegramType0(0x1234, GALVONIA.WelraNor.Utils.Type0_Instruction.HOST_LOGIN_INSTR);
            tele.TelegramNumber = 7;
            // The data holds 0x10 bytes, which the frame must double, so comparing all six bytes
            // after reading back checks that the doubling is undone.
            tele.TelegramData = new byte[] { 0x01, 0x10, 0x02, 0x10, 0x10, 0x03 };
            byte[] frame = tele.BuildTelegram();

            var framer = new GALVONIA.WelraNor.ProtocolLayer.ProtocolFramer20("ttyNONE", 115200);
            GALVONIA.WelraNor.Utils.ITelegramType0 back = null;
            // The handler keeps the last telegram delivered, so null afterwards means the framer
            // delivered none.
            framer.ReceivedData += (sender, e) => back = e.Telegram;
            framer.ProcessReceivedData(frame, 0, frame.Length);

            Assert.NotNull(back);
            Assert.Equal(0x1234, back.SerialNumber);
            Assert.Equal(GALVONIA.WelraNor.Utils.Type0_Instruction.HOST_LOGIN_INSTR, back.Instruction);
            Assert.Equal(7, back.TelegramNumber);
            Assert.Equal(new byte[] { 0x01, 0x10, 0x02, 0x10, 0x10, 0x03 }, back.TelegramData);

            // Flipping every bit of the frame's last byte spoils the check at the end of the
            // frame, so nothing may be delivered.
            frame[frame.Length - 1] ^= 0xFF;
            back = null;
            framer.ProcessReceivedData(frame, 0, frame.Length);
            Assert.Null(back);
        }

        [Fact]
        public void ProtocolHeaderReadsOptionsAndRejectsUnterminatedPackets()
        {
            // "Flag" has no "=", and "rest" follows the blank line that ends the header.
            byte[] packet = Encoding.ASCII.GetBytes("GO\nProtocol=HERMESTCP\nFlag\n\nrest");
            var header = new UdpEndpoint.ProtocolHeader(packet, packet.Length);
            Assert.Equal("GO", header.Command);
            Assert.Equal("HERMESTCP", header.GetOptionValue("Protocol"));
            // An option given without a value reads as "", while an option that is absent reads as
            // null.
            Assert.Equal("", header.GetOptionValue("Flag"));
            Assert.Null(header.GetOptionValue("Port"));
            // HeaderSize runs through the blank line: the packet length minus the 4 bytes of
            // "rest".
            Assert.Equal(packet.Length - 4, header.HeaderSize);

            byte[] cut = Encoding.ASCII.GetBytes("GO\nProtocol=HERMESTCP");
            // Without the closing blank line the constructor throws rather than returning a
            // partial header.
            Assert.Throws<InvalidOperationException>(() => new UdpEndpoint.ProtocolHeader(cut, cut.Length));
        }

        private static void SendText(UdpClient udp, IPEndPoint to, string text)
        {
            byte[] data = Encoding.ASCII.GetBytes(text);
            udp.Send(data, data.Length, to);
        }

        /// <summary>
        /// Loops because one Read may return fewer bytes than asked; on end of stream it stops and
        /// returns only what arrived, so a short reply fails the equality check instead of hanging,
        /// and a stall hits ReadTimeout.
        /// </summary>
        private static byte[] ReadExactly(Stream s, int count)
        {
            var buf = new byte[count];
            int read = 0;
            while (read < count)
            {
                int n = s.Read(buf, read, count - read);
                if (n == 0) break;
                read += n;
            }
            return buf.Take(read).ToArray();
        }

        // A firmware upload: the archive part is binary; its bytes reach the updater as sent, without the CRLF
        // that belongs to the boundary after it.
        [Fact]
        public void MultipartUploadKeepsTheBinaryPartAsSent()
        {
            // The archive part holds 01 02 CR LF 03 and then CR LF before the next boundary; the
            // inner CR LF is data and must stay, while the last one belongs to the boundary.
            byte[] body = Encoding.ASCII.GetBytes("--XyZ\r\nContent-Disposition: form-data; name=\"archive\"\r\n"
                + "Content-Type: application/octet-stream\r\n\r\n\u0001\u0002\r\n\u0003\r\n"
                + "--XyZ\r\nContent-Type: text/xml\r\n\r\n<command type=\"firmware-update\"/>\r\n--XyZ--\r\n");
            var mime = new GALVONIA.WelraNor.CMC.MIME.MimeMultipart();
            mime.Parse("XyZ", body);

            Assert.Equal(new byte[] { 1, 2, 13, 10, 3 }, mime.PartsByName["archive"].GetDecoded().ToArray());
        }

        // A card swipe with tracks 1 and 3 and an empty track 2: every track keeps all its bytes.
        [Fact]
        public void CardSwipeWithEmptyTrack2KeepsTrack3Whole()
        {
            // The swipe reads as each track's byte count followed by its bytes: 2 gives "AB", 0
            // gives an empty track 2, and 3 gives "123".
            byte[] swipe = { 2, (byte)'A', (byte)'B', 0, 3, (byte)'1', (byte)'2', (byte)'3' };
            var data = new GALVONIA.WelraNor.Hermes.Cryptography.SecureMSRData(new GALVONIA.WelraNor.Hermes.Cryptography.SecureByteArray(swipe, swipe.Length));
            var args = new GALVONIA.WelraNor.Hermes.Cryptography.ReadMSRFinishedEventArgs(GALVONIA.WelraNor.Hermes.Cryptography.ReadMSRResult.Successfull, data, DateTime.Now);

            Assert.Equal("AB", Encoding.ASCII.GetString(args.Track1.ToArray()));
            Assert.Equal(0, args.Track2.Length);
            Assert.Equal("123", Encoding.ASCII.GetString(args.Track3.ToArray()));
        }

        // A secure card read whose session opens but whose handheld hash does not verify: the reader is told the
        // read failed instead of waiting for it.
        [Fact]
        public void SecureCardReadWithAFailedHandheldHashReportsTheFailure()
        {
            // TestSol is a device with no real link, so the replies below are the only input the
            // reader gets.
            var device = new TestSol();
            try
            {
                var msr = new GALVONIA.WelraNor.Hermes.Cryptography.MSRRubicon(new GALVONIA.WelraNor.Hermes.Cryptography.CryptographyService(device, false), false);
                GALVONIA.WelraNor.Hermes.Cryptography.ReadMSRResult? result = null;
                msr.ReadMSRFinished += (s, e) => result = e.Result;
                // After ReadMSR starts the read, both device replies are fed in directly; by the
                // time the second is handled, ReadMSRFinished must already have fired with
                // AuthenticationFailedOnDevice.
                msr.ReadMSR(10, new GALVONIA.WelraNor.Hermes.Cryptography.SecureByteArray(new byte[32], 32));
                msr.HandleSubsystemCommand(new byte[] { 6, 1, 0, 0, 0 });
                var auth = new byte[122];
                auth[0] = 2;
                msr.HandleSubsystemCommand(auth);

                Assert.Equal(GALVONIA.WelraNor.Hermes.Cryptography.ReadMSRResult.AuthenticationFailedOnDevice, result);
            }
            finally
            {
                device.Dispose();
            }
        }

        private class TestSol : GALVONIA.WelraNor.Devices.Hermes.SolDevice
        {
            /// <summary>
            /// Serial 0x1234 over NoComm, with a real HermesCommandBuilder as its commands
            /// interface.
            /// </summary>
            public TestSol() : base(0x1234, new NoComm()) { CommandsInterface = new GALVONIA.WelraNor.Hermes.Commands.HermesCommandBuilder(); }
            public override GALVONIA.WelraNor.HermesManager.ConnectionType ConnectionType { get { return GALVONIA.WelraNor.HermesManager.ConnectionType.IP; } }
        }

        private class NoComm : GALVONIA.WelraNor.Utils.Hermes.IHermesComm
        {
            /// <summary>
            /// Received is never raised, sends are discarded and no address is known, so the device
            /// under test gets input only from the test itself.
            /// </summary>
            public event EventHandler<GALVONIA.WelraNor.Utils.Hermes.CommandBlocksReceivedEventArgs> Received { add { } remove { } }
            public void Send(int receiverId, System.Collections.Generic.IEnumerable<GALVONIA.WelraNor.Utils.Hermes.RawCommandBlock> commandBlocks) { }
            public IPAddress GetIPAddress(int receiverId) { return null; }
            public void Dispose() { }
        }

        // An Android activity answers with an array of two large strings (files on the handheld): the finished
        // handler gets both.
        [Fact]
        public void AndroidResultWithAnArrayOfLargeStringsReachesTheHandler()
        {
            var android = new GALVONIA.WelraNor.Hermes.Android.AndroidServiceCommands();
            System.Collections.Generic.IDictionary<string, object> extras = null;
            // The handler stores the extras it receives, so null after decoding means it was never
            // called.
            android.StartActivityForResult((code, e) => extras = e, null);

            // Built by hand; the two entries named "files" carry 7 and 8, the FileID values
            // checked below.
            var answer = new System.Collections.Generic.List<byte> { 15, 5, (byte)'f', (byte)'i', (byte)'l', (byte)'e', (byte)'s', 12 };
            answer.AddRange(new byte[] { 12, 5, (byte)'f', (byte)'i', (byte)'l', (byte)'e', (byte)'s', 7, 0 });
            answer.AddRange(new byte[] { 12, 5, (byte)'f', (byte)'i', (byte)'l', (byte)'e', (byte)'s', 8, 0 });
            answer.AddRange(new byte[] { 13, 0, 0, 0, 0 });
            // The answer is wrapped as one command in an ANDROID block with address 0 and decoded
            // as though it had just arrived.
            var commands = GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateCommandList();
            commands.Add(GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateCommand(answer));
            android.DecodeCommandBlock(new GALVONIA.WelraNor.Hermes.Commands.CommandBlock(GALVONIA.WelraNor.Hermes.Commands.HermesService.ANDROID, 0, commands));

            Assert.NotNull(extras);
            // The value under "files" is a list of RemoteLargeString, one per file.
            var files = ((System.Collections.IList)extras["files"]).Cast<GALVONIA.WelraNor.Hermes.Android.RemoteLargeString>().ToArray();
            Assert.Equal(new[] { 7, 8 }, files.Select(f => f.FileID).ToArray());
        }

        // A base station's serial number request that no router answers times out; the router commands queued
        // behind it are sent then.
        [Fact]
        public void RouterQueueGoesOnAfterABaseStationRequestTimesOut()
        {
            // SentTelegrams records every telegram sent, and ManualTimer elapses only when Fire is
            // called, which makes the timeout deterministic.
            var output = new SentTelegrams();
            var timer = new ManualTimer();
            var station = new TestNetworkDevice(output, timer);
            station.DevRepo = new GALVONIA.WelraNor.Devices.DeviceRepository(null, null, null, null);
            int timedOut = 0;

            // The request is accepted, and the callback counts how many times it timed out.
            Assert.True(station.RequestOMBSNR(() => timedOut++));
            // Queued behind the pending request: only the first telegram, with first data byte
            // 0x81, has gone out so far.
            station.GetVersion(null);
            Assert.Equal(new byte[] { 0x81 }, output.Sent.Select(t => t.TelegramData[0]).ToArray());

            // Simulates the timer elapsing: the callback runs once, and the queued telegram with
            // first data byte 0x82 is sent next.
            timer.Fire();

            Assert.Equal(1, timedOut);
            Assert.Equal(new byte[] { 0x81, 0x82 }, output.Sent.Select(t => t.TelegramData[0]).ToArray());
        }

        private class SentTelegrams : GALVONIA.WelraNor.Utils.IOMCommOut
        {
            public readonly System.Collections.Generic.List<GALVONIA.WelraNor.Utils.ITelegramType0> Sent = new System.Collections.Generic.List<GALVONIA.WelraNor.Utils.ITelegramType0>();
            /// <summary>
            /// Each telegram sent is cast to type 0, so anything else sent would throw here.
            /// </summary>
            public void Send(GALVONIA.WelraNor.Utils.ITelegram tele) { Sent.Add((GALVONIA.WelraNor.Utils.ITelegramType0)tele); }
        }

        private class ManualTimer : GALVONIA.WelraNor.Utils.ITimer
        {
            public event EventHandler Elapsed;
            public void Start(int dueTime, int period) { }
            public void Stop() { }
            public void Dispose() { }
            /// <summary>
            /// Raises Elapsed on the caller's thread, so the device has finished handling the
            /// timeout when Fire returns.
            /// </summary>
            public void Fire() { Elapsed(this, EventArgs.Empty); }
        }

        private class TestNetworkDevice : GALVONIA.WelraNor.Devices.Classic.NetworkDevice
        {
            public TestNetworkDevice(GALVONIA.WelraNor.Utils.IOMCommOut output, GALVONIA.WelraNor.Utils.ITimer timer)
                : base(GALVONIA.WelraNor.Devices.GALVONIADeviceType.OMB, 0x1234, output, null, timer)
            {
                _hostLoginReceived = true;
            }
        }

        // A block the device sends for the macro service, which has no handler of its own, is taken as decoded.
        [Fact]
        public void MacroServiceDecodesABlockWithNoHandler()
        {
            // A one-byte block addressed 0 for the MACROS service; decoding it must report true.
            var macros = new GALVONIA.WelraNor.Hermes.Macros(null);
            var block = new GALVONIA.WelraNor.Utils.Hermes.RawCommandBlock((int)GALVONIA.WelraNor.Hermes.Commands.HermesService.MACROS, 0, false, new byte[] { 0x01 });
            Assert.True(macros.DecodeReceivedComandBlock(block));
        }

        // Resources load from a root that holds only forms: no keyboards or themes directory is needed.
        [Fact]
        public void ResourcesInitFromARootWithoutKeyboards()
        {
            // A unique temporary root holding only forms/en, deleted recursively in finally.
            string root = Path.Combine(Path.GetTempPath(), "galvonia-res-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(Path.Combine(root, "forms", "en"));
            try
            {
                var resources = new GALVONIA.WelraNor.Hermes.Resources.ResourcesImpl();
                resources.Init(root);
                // The single language found under forms is "en".
                Assert.Equal(new[] { "en" }, resources.FromsPerLanguage.Keys.ToArray());
            }
            finally
            {
                Directory.Delete(root, true);
            }
        }

        // A Hermes data telegram without its data byte makes the serial framer's processing throw; the frame is
        // dropped all the same, so the next telegram on the line still comes through.
        [Fact]
        public void FramerDropsATelegramWhoseProcessingThrowsAndReadsTheNext()
        {
            // The bad telegram carries HERMES_DATA with no data at all; the good one follows on
            // the same framer instance.
            var bad = GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateTelegramType0(0x1234, GALVONIA.WelraNor.Utils.Type0_Instruction.HERMES_DATA_INSTR);
            bad.TelegramNumber = 1;
            bad.TelegramData = new byte[0];
            var good = GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateTelegramType0(0x1234, GALVONIA.WelraNor.Utils.Type0_Instruction.HOST_LOGIN_INSTR);
            good.TelegramNumber = 2;
            good.TelegramData = new byte[] { 0x01, 0x02 };

            var framer = new GALVONIA.WelraNor.ProtocolLayer.ProtocolFramer20("ttyNONE", 115200);
            GALVONIA.WelraNor.Utils.ITelegramType0 back = null;
            framer.ReceivedData += (sender, e) => back = e.Telegram;
            byte[] frame = bad.BuildTelegram();
            framer.ProcessReceivedData(frame, 0, frame.Length);
            frame = good.BuildTelegram();
            framer.ProcessReceivedData(frame, 0, frame.Length);

            // Non-null with number 2 shows that the good telegram came through after the bad one.
            Assert.NotNull(back);
            Assert.Equal(2, back.TelegramNumber);
            Assert.Equal(new byte[] { 0x01, 0x02 }, back.TelegramData);
        }

        // A Hermes data telegram from a radio handheld: a flags byte, then command blocks (service id, length,
        // address, data); the last block ends on the telegram's last byte.
        [Fact]
        public void HermesDataTelegramYieldsItsLastCommandBlock()
        {
            var tele = GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateTelegramType0(0x1234, GALVONIA.WelraNor.Utils.Type0_Instruction.HERMES_DATA_INSTR);
            // After the flags byte 0x00 come service 0x21 with length 3, covering the address
            // bytes 01 00 and the data 41, then service 0x22 with length 4, covering address 34
            // 12, read as 0x1234, and data AA BB, which ends the telegram.
            tele.TelegramData = new byte[] { 0x00, 0x21, 0x03, 0x01, 0x00, 0x41, 0x22, 0x04, 0x34, 0x12, 0xAA, 0xBB };

#pragma warning disable 618
            var blocks = GALVONIA.WelraNor.Utils.Hermes.RawCommandBlock.GetCommandBlocks(tele);
#pragma warning restore 618

            Assert.Equal(2, blocks.Count);
            Assert.Equal(0x21, blocks[0].ServiceId);
            Assert.Equal(new byte[] { 0x41 }, blocks[0].Data.ToArray());
            Assert.Equal(0x22, blocks[1].ServiceId);
            Assert.Equal(0x1234, blocks[1].Address);
            Assert.Equal(new byte[] { 0xAA, 0xBB }, blocks[1].Data.ToArray());
        }

        // A card terminal revalues cash on the card's second matching segment: the command names that index.
        [Fact]
        public void LegicRevaluateCashSearchesTheGivenSegment()
        {
            var legic = new GALVONIA.WelraNor.RalraRia.Classic.Legic.LegicCommandBuilder(new GALVONIA.WelraNor.RalraRia.Classic.CommandBuilder());
            byte[] raw = legic.RevaluateCash("0A 0B 0C 0D", 2, 250).RawData;

            // The hex text becomes four bytes at offsets 14 to 17 of the raw command, and the
            // segment index 2 lands at offset 18.
            Assert.Equal(new byte[] { 0x0A, 0x0B, 0x0C, 0x0D }, raw.Skip(14).Take(4).ToArray());
            Assert.Equal(2, raw[18]);
        }

        // The belt printer's job text in UTF-8 with accented letters: length byte and both texts as encoded bytes,
        // each ended by a zero.
        [Fact]
        public void BeltPrinterOutJobCarriesEncodedTexts()
        {
            var printer = new GALVONIA.WelraNor.RalraRia.Classic.BeltPrinter.BeltPrinterCommandBuilder(new GALVONIA.WelraNor.RalraRia.Classic.CommandBuilder());
            byte[] raw = printer.PrintOutJob("Caf\u00e9", "S\u00ed", Encoding.UTF8).RawData;

            // The byte 10 ahead of the texts counts the bytes that follow: 5 for "Café" in UTF-8,
            // its zero, 3 for "Sí", its zero; é and í become C3 A9 and C3 AD.
            Assert.Equal(new byte[] { 0x1B, 0xAF, 0x02, 10, (byte)'C', (byte)'a', (byte)'f', 0xC3, 0xA9, 0x00, (byte)'S', 0xC3, 0xAD, 0x00 }, raw);
        }

        // A line drawn with set pixels carries the same pixel-mode byte whether its points need one or two bytes each.
        [Fact]
        public void PolygonSetsPixelsAlsoBeyondCoordinate255()
        {
            var drawing = new GALVONIA.WelraNor.RalraRia.Classic.Drawing.DrawingCommandBuilder(new GALVONIA.WelraNor.RalraRia.Classic.CommandBuilder());
            // An x of 300 does not fit in one byte, but the byte at offset 2 must still be 1 for
            // set pixels.
            var points = new[] { new System.Drawing.Point(10, 10), new System.Drawing.Point(300, 10) };

            Assert.Equal(1, drawing.Polygon(true, points).RawData[2]);
        }
    }
}
