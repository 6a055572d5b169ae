/*
 * Bridges a host that speaks in XML strings to a comm channel. The constructor picks the channel.
 * If the Windows service named by OM_COMM_SERVER_NAME is installed and running, it uses the server
 * channel. Otherwise it uses a direct channel, and it also falls back to the direct channel when
 * the service check throws. Host XML enters through ProcessReceivedData and is dispatched by its
 * packageType: CONNECT_REQUEST opens the channel and attaches its event handlers, and
 * SEND_TELEGRAM forwards a type-0 telegram. Received telegrams and the connected event are wrapped
 * into XML packages and returned through SendDataToHost. Hermes command blocks pass both ways
 * through the IHermesComm members. Channel events reach the host only after a CONNECT_REQUEST has
 * been handled, because the handlers are attached there.
 */
using System;
using System.Collections.Generic;
using System.Timers;
using System.Xml;
using System;
using System.ServiceProcess;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Text;
using System.Reflection;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;

namespace ZenraTor
{
	// Telegrams received from host
	public delegate void SendDataToHostEventHandler(String strData);

	class OCXCommXMLandConnection : IDisposable, IHermesComm
	{
#region var and defs
		private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.DataLayer.CCWCommServerImpl");

		const string OM_COMM_SERVER_NAME = "Galvonia Comm Server";
		/// <summary>
		/// This keeps its Stopped default when the service is missing or the check fails. It is
		/// only read for the status log line in ProcessConnectRequest.
		/// </summary>
		ServiceControllerStatus _scStatus = ServiceControllerStatus.Stopped;
		private ICommChannel _commChannel;
		/// <summary>
		/// SetLogging records the last level here. ProcessConnectRequest uses it to restore logging
		/// after briefly forcing Function logging on.
		/// </summary>
		private LogType _lastLogType;

		public event SendDataToHostEventHandler SendDataToHost;
#endregion

		public OCXCommXMLandConnection()
		{
			bool serviceRunning = false;
			
			try
			{
				// The lookup compares ServiceName, not the display name.
				ServiceController comService = SearchInstalledService(OM_COMM_SERVER_NAME);
				if (comService != null)
				{
					_scStatus = comService.Status;
					if (comService.Status == ServiceControllerStatus.Running)
					{
						serviceRunning = true;
					}
				}
				else
				{
					_logger.Error("Galvonia Comm Server was not found in installed services.");
				}
			}
			catch (Exception ex)
			{
				_logger.Fatal("CCWCommServerImpl.ProcessConnectRequest - failed to check CommServer service state. Using direct connection. (ex=" + ex.ToString());
			}

			// serviceRunning stays false when the service is absent, not Running, or the check
			// threw, so all three cases use the direct channel.
			if (!serviceRunning)
				_commChannel = new ZenraTor.DirectComm.CommChannelDirect();
			else
				_commChannel = ZenraTor.CommServerComm.CommChannelServerFactory.CreateInstance();

		}
		
		public void ProcessReceivedData(string strHostXMLData)
		{
			_logger.Debug("CCWCommServerImpl.ProcessReceivedData start");

			System.Xml.XmlDocument xmlDoc=new XmlDocument();
			// With no resolver, LoadXml does not fetch external DTDs or entities named in the host
			// string.
			xmlDoc.XmlResolver = null;
			try
			{
				xmlDoc.LoadXml(strHostXMLData);
			}
			catch(XmlException ex)
			{
				if (ex.InnerException != null)
				{
					_logger.Fatal("CCWCommServerImpl.ProcessReceivedData: Not able to parse tele: msg=" + ex.Message + "; inner=" + ex.InnerException.ToString());
				}
				else
				{
					_logger.Fatal("CCWCommServerImpl.ProcessReceivedData: Not able to parse tele: " + ex.ToString());
				}
			}
			// This is reached even after a parse failure. The document is then empty,
			// GetElementsByTagName finds nothing, and the call dispatches nothing.
			ParseReceivedXMLTele(xmlDoc);
		
			_logger.Debug("CCWCommServerImpl.ProcessReceivedData end");
		}

		/// <summary>
		/// Syncronized call for ParseReceivedXMLTele
		/// </summary>
		/// <param name="xmlDoc"></param>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		private void ParseReceivedXMLTele(System.Xml.XmlDocument xmlDoc)
		{
			_logger.Debug("CCWCommServerImpl.ParseReceivedXMLTele start data=" + xmlDoc.InnerXml);
			
			// Only the first packageType element is read. An unknown type, or a missing one, is
			// ignored without any reply to the host.
			XmlNodeList sendNodes=xmlDoc.GetElementsByTagName("packageType");
			if(sendNodes.Count > 0)
			{
				switch(sendNodes[0].InnerText)
				{
					case "CONNECT_REQUEST":
						//Conenct to OM Server
						ProcessConnectRequest(xmlDoc);
						break;
					case "SEND_TELEGRAM":
						// Only the first telegram element in the package is sent.
						sendNodes=xmlDoc.GetElementsByTagName("telegram");
						if(sendNodes.Count > 0)
						{
							var teleTypeAttr = sendNodes[0].Attributes["teleType"];
							// The attribute must be exactly the string "0". Any other value, a
							// missing attribute, or a non-element node drops the telegram without
							// logging.
							if (teleTypeAttr != null && (teleTypeAttr.InnerText) == "0" && (sendNodes[0]) is XmlElement)
							{
								// Before the channel has an OM connection, telegrams are
								// discarded.
								if (_commChannel.OMComm != null)
								{
									ITelegram tele = GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateTelegramType0();
									tele.InitFromXmlNode((XmlElement)sendNodes[0]);

									_commChannel.OMComm.Send(tele);
								}
							}
						}
						break;
				}
			}
			
			_logger.Debug("CCWCommServerImpl.ParseReceivedXMLTele end");
		}

		
		/// <summary>
		/// Scans every installed service with a case-sensitive exact match on ServiceName and
		/// returns null when none matches.
		/// </summary>
		private ServiceController SearchInstalledService(string serviceName)
		{
			ServiceController[] services = ServiceController.GetServices();
			foreach (ServiceController svc in services)
				if (svc.ServiceName == serviceName)
					return svc;

			return null;
		}
				
		protected void ProcessConnectRequest(XmlDocument conenctRequest)
		{
			_logger.Debug("CCWCommServerImpl.ProcessConnectRequest start", conenctRequest);

			// rs232Port and baudRate are required. If either element is missing, the indexer
			// yields null and reading InnerText throws out of ProcessReceivedData.
			XmlNodeList conenctNodes=conenctRequest.GetElementsByTagName("rs232Port");
			string rs232Port = conenctNodes[0].InnerText;
			conenctNodes=conenctRequest.GetElementsByTagName("baudRate");
			// The baud rate is passed on as unparsed text.
			string baudRate=conenctNodes[0].InnerText;

			XmlNodeList hermesPortNode = conenctRequest.GetElementsByTagName("hermesPort");
			// TryParse writes 0 on failure, so a missing element and text such as "abc" both give
			// 0.
			int hermesPort = 0;
			if (hermesPortNode.Count > 0) {
				int.TryParse(hermesPortNode[0].InnerText, out hermesPort);
			}


			XmlNodeList enableNet175Node = conenctRequest.GetElementsByTagName("enableNet175");
			// Only the exact text "1" enables it. For example, "true" or "yes" leaves it false.
			bool enableNet175 = enableNet175Node.Count > 0 && enableNet175Node[0].InnerText=="1";
			
			XmlNodeList omb4PortNode = conenctRequest.GetElementsByTagName("omb4Port");
			int omb4Port = 0;
			if (omb4PortNode.Count > 0)
			{
				int.TryParse(omb4PortNode[0].InnerText, out omb4Port);
			}
				
			// Open must run before the checks below, because OMComm and HermesComm are read
			// afterwards.
			_commChannel.Open(rs232Port, baudRate, hermesPort, enableNet175, omb4Port);

			if (_commChannel.OMComm != null)
			{
				_commChannel.OMComm.Connected += new EventHandler(_omComm_Connected);
			_commChannel.OMComm.ReceivedTelegram += new EventHandler<ReceivedTelegramEventArgs>(_omComm_ReceivedTelegram);
			}

			if (_commChannel.HermesComm != null)
			{
				_commChannel.HermesComm.Received += new EventHandler<CommandBlocksReceivedEventArgs>(HermesComm_Received);
			}

			// If the saved log type lacks Function, Function logging is switched on without
			// saving, so the diagnostic lines below are written. The check at the end then
			// restores _lastLogType. With Function already set, both checks are skipped.
			if ((_lastLogType & LogType.Function) == 0)
				SetLoggingNoSave(LogType.Function);


			_logger.Error("**** OCX: ProcessConnectRequest - rs323Port: "+rs232Port+", baudRate: "+ baudRate + ", port: "+hermesPort);
			_logger.Error("**** OCX: Galvonia Comm Server is " + _scStatus.ToString());
			_logger.Error("**** OCX: Referenced Galvonia Assemblies by executing assembly: " + GetReferencedGalvoniaAssemblyInfos());
			_logger.Error("**** OCX: Loaded Galvonia Assemblies: " + GetLoadedGalvoniaAssemblyInfos());

			if ((_lastLogType & LogType.Function) == 0)
				SetLoggingNoSave(_lastLogType);
			
			_logger.Debug("CCWCommServerImpl.ProcessConnectRequest end");
		}

		/// <summary>
		/// Collects the full names of assemblies referenced by the executing assembly whose names
		/// contain either of the two fragments. The match is case-sensitive, and each entry starts
		/// on a new line.
		/// </summary>
		private string GetReferencedGalvoniaAssemblyInfos()
		{
			StringBuilder result = new StringBuilder();
			Assembly asmExecuting = Assembly.GetExecutingAssembly();
			AssemblyName[] asmRefs = asmExecuting.GetReferencedAssemblies();
			foreach (AssemblyName a in asmRefs)
			{
				if (a.Name.Contains("GALVONIA") || a.Name.Contains("EldaTor"))
				{
					result.Append(Environment.NewLine + "\tFullName = " + a.FullName);
				}
			}
			return result.ToString();
		}

		/// <summary>
		/// Applies the same name filter to assemblies currently loaded in the AppDomain, and also
		/// adds each one's Location.
		/// </summary>
		private string GetLoadedGalvoniaAssemblyInfos()
		{
			StringBuilder result = new StringBuilder();
			foreach (Assembly asm in AppDomain.CurrentDomain.GetAssemblies())
			{
				AssemblyName an = asm.GetName();
				if (an.Name.Contains("GALVONIA") || an.Name.Contains("EldaTor"))
				{
					result.Append(Environment.NewLine + "\tFullName = " + an.FullName);
					result.Append("\tLocation = " + asm.Location);
				}
			}
			return result.ToString();
		}

		/// <summary>
		/// When the OM connection is established, the host receives a CONNECT_RESPONSE with status
		/// "accepted" and empty port and baud values.
		/// </summary>
		private void _omComm_Connected(object sender, EventArgs e)
		{
			//notify host that commServer established connection
			SendConnectResponseToHost("accepted", "", "");
		}


		/// <summary>
		/// Fills a fixed CONNECT_RESPONSE template. Setting InnerText escapes the values as text,
		/// so markup characters in them cannot change the package structure. Exceptions are logged
		/// and not passed to the caller. If nobody subscribes to SendDataToHost, the package is
		/// built and then dropped.
		/// </summary>
		public void SendConnectResponseToHost(string status, string rs232Port, string baudRate)
		{
			#region messageBody
			string messageData="<?xml version=\"1.0\" encoding=\"utf-8\" ?>\n"+
				"<GALVONIA_COMM_Server_Package version=\"1.0\"\n"+
				">\t<packageType typeID=\"81\">CONNECT_RESPONSE</packageType>\n"+
				"\t<packageData>\n"+
				"\t\t<status></status>\n"+
				"\t\t<rs232Port></rs232Port>\n"+
				"\t\t<baudRate></baudRate>\n"+
				"\t</packageData>\n"+
				"</GALVONIA_COMM_Server_Package>\n";
			#endregion
			
			try
			{
				_logger.Debug("CCWCommServerImpl.SendConnectResponse start, status={0}, rs232Port={1}, baudRate={2}", status, rs232Port, baudRate);
				
				XmlDocument messageContent=new System.Xml.XmlDocument();
				messageContent.LoadXml(messageData);

				//Create node list
				XmlNodeList newData=messageContent.GetElementsByTagName("status");
				//Add text to newData element
				newData[0].InnerText=status;
				
				newData=messageContent.GetElementsByTagName("rs232Port");
				newData[0].InnerText=rs232Port;
				newData=messageContent.GetElementsByTagName("baudRate");
				newData[0].InnerText=baudRate;

				if(SendDataToHost != null)
					SendDataToHost(messageContent.InnerXml);

				_logger.Debug("CCWCommServerImpl.SendConnectResponse end");
			}
			catch(Exception ex)
			{
				_logger.Fatal("CCWCommServerImpl.SendConnectResponse {0}", ex);
			}
			
		}
				
		#region _commXMLandConnection event handlers
		private void _omComm_ReceivedTelegram(object sender, ReceivedTelegramEventArgs e)
		{
			// Every telegram from the OM channel is forwarded to the host unchanged.
			SendTeleToHost(e.Telegram);
		}
		
		/// <summary>
		/// Builds a TELEGRAM_RECEIVED package and places the telegram's own XML inside packageData.
		/// Errors are logged and swallowed like in SendConnectResponseToHost.
		/// </summary>
		private void SendTeleToHost(ITelegram tele)
		{
			try
			{
				_logger.Debug("CCWCommServerImpl.SendTeleToRemoteClients start");
				
				string messageData="<?xml version=\"1.0\" encoding=\"utf-8\" ?>\r\n"+
					"<GALVONIA_COMM_Server_Package version=\"1.0\"\r\n"+
					">\t<packageType typeID=\"82\">TELEGRAM_RECEIVED</packageType>\r\n"+
					"\t<packageData>\r\n"+
					"\t</packageData>\r\n"+
					"</GALVONIA_COMM_Server_Package>\r\n";
				
				XmlDocument messageContent=new System.Xml.XmlDocument();
				messageContent.LoadXml(messageData);
				//Create node list
				XmlNodeList newData=messageContent.GetElementsByTagName("packageData");

				XmlElement NewElement=tele.ToXmlNode(true);

				// ImportNode is required because NewElement belongs to a different XmlDocument,
				// and AppendChild rejects a node from another document.
				newData[0].AppendChild(messageContent.ImportNode(NewElement, true));

				if(SendDataToHost!=null)
					SendDataToHost(messageContent.InnerXml);
			}
			catch(Exception ex)
			{
				_logger.Fatal("CCWCommServerImpl.SendTeleToRemoteClients {0}", ex);
			}			
		}
		#endregion

		#region IDisposable Members

		/// <summary>
		/// Disposes the channel once and clears the field, so repeated calls do nothing. After
		/// that, Send throws "CommChannel not initialized".
		/// </summary>
		public virtual void Dispose()
		{
			if (_commChannel != null)
			{
				_commChannel.Dispose();
				_commChannel = null;
			}
		}

		#endregion


		#region IHermesComm Members

		public event EventHandler<CommandBlocksReceivedEventArgs> Received;

		/// <summary>
		/// Re-raises Hermes blocks from the channel with this object as sender, so
		/// Win32DataExchange can subscribe here instead of on the channel.
		/// </summary>
		void HermesComm_Received(object sender, CommandBlocksReceivedEventArgs e)
		{
			if (Received != null)
				Received(this, e);
		}

		/// <summary>
		/// Throws a plain Exception when there is no channel, or when the opened channel has no
		/// Hermes part.
		/// </summary>
		public void Send(int receiverId, IEnumerable<RawCommandBlock> commandBlocks)
		{
			if (_commChannel == null)
				throw new Exception("CommChannel not initialized");

			if (_commChannel.HermesComm == null)
				throw new Exception("No Hermes communication channel available.");

			_commChannel.HermesComm.Send(receiverId, commandBlocks);
		}

		#endregion

		#region Log methods
		/// <summary>
		/// SetLogging saves the level and then applies it. SetLoggingNoSave only applies it, which
		/// lets ProcessConnectRequest restore the saved value later.
		/// </summary>
		public void SetLogging(LogType logType)
		{
			_lastLogType = logType;
			_commChannel.SetLogging(logType);
		}

		private void SetLoggingNoSave(LogType logType)
		{
			_commChannel.SetLogging(logType);
		}

		/// <summary>
		/// Log members forward straight to the channel, so they need a channel that has not been
		/// disposed.
		/// </summary>
		public string LogDirectory
		{
			get	{ return _commChannel.LogDirectory; }
			set { _commChannel.LogDirectory = value; }
		}

		public void Log(string message)
		{
			_commChannel.Log(message);
		}

		#endregion

		/// <summary>
		/// No address is ever provided. This always returns null.
		/// </summary>
		System.Net.IPAddress IHermesComm.GetIPAddress(int receiverId)
		{
			return null;
		}
	}
}
