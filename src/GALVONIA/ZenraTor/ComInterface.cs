namespace ZenraTor
{
	using System;
	using System.Runtime.InteropServices;

	#region dokumentation
	/// <summary>
	/// delegate für Event (ausgelöst vom ZenraTor wenn ein CMC
	/// Status Block inkl. ggf. ein CMC Hermes Status Block vom GALVONIA Server empfangen wird)
	/// </summary>
	/// <param name="strData">empfangene Daten im HEX Format</param>
	#endregion
	[ComVisible(false)]
	public delegate void	ReceivedDataDelegate(string strData);

	[ComVisible(false)]
	public delegate void	RS232ReceivedDataDelegate(string strData);

	[ComVisible(false)]
	public delegate void	OnReceivedCMDBlockDelegate(int serialNo, int service, int id, string data);

	[ComVisible(false)]
	public delegate void	OnValueChangedDelegat(string type, string elementID, string value);

	public delegate void	SendDataToHostEventHandler(string strData);


	/// <summary>
	/// LogType Flags zum Setzen was geprotokolliert werden soll
	/// </summary>
	[
	ComVisible (true),
	Flags
	]
	public enum LogType
	{
		/// <summary>bedeutet kein Protokoll</summary>
		None,
		/// <summary>protokolliert jeden übertragenen Kommunikationstelegramm</summary>
		Communication =   1,
		/// <summary>protokolliert jede Methodenausführung</summary>
		Function =  1 << 1
	}

	
	[
	Guid("1ED342D7-45D3-4330-B629-94456A479B90"),
	InterfaceType(ComInterfaceType.InterfaceIsIDispatch)
	]
	public interface	IWin32DataExchange
	{
		#region Interface-Methoden

		#region basic

		/// <summary>
		/// Sendet einen Byte-Block an alle verbundenen Clients.
		/// </summary>
		/// <param name="strInitData">Byte-Block in Hexadezimaler Notation</param>
		[ DispId (1) ]
		bool	Send(string strInitData);

		[ DispId (2) ]
		void	 DisconnectAll();

		#endregion

		#region hermes
		/// <summary>
		/// Lädt alle Hermes Resources aus dem angegebenen Ordner auf das angegebene Gerät (benötigt vorhandensein
		/// der Datei res_table.bin im Ordner).
		/// </summary>
		/// <param name="serialNo">Seriennummer des Geräts auf das geladen werden soll</param>
		/// <param name="resourcePath">Pfad zu den Resourcen</param>
		[ DispId (3) ]
		void DownloadResources(int serialNo, string resourcePath);

		/// <summary>
		/// sendet ein Hermes Daten Telegramm mit command service (bidirektional) an den Sol
		/// </summary>
		/// <param name="serialNo">Die gewünschte Seriennummer in Hex</param>
		/// <param name="service">Der benötigte Service Bereich</param>
		/// <param name="data">Das Datenpaket welches versendet werden soll in Hex.</param>
		[ DispId (4) ]
		void SendHermesServiceData(int serialNo, int service, string data);

		/// <summary>
		/// fügt dem entsprechenden Telegramm eine CommandBlock hinzu
		/// </summary>
		/// <param name="serialNo">Serialnummer des anzusprechenden Gerätes (Sol/Solo)</param>
		/// <param name="service">Service</param>
		/// <param name="ctrlID">Command ID / beim Befehl zur ausführung des Macros die MacroID</param>
		/// <param name="data">In Hexstring umgewandelte Daten</param>
		[ DispId (5) ]
		void SendHermesData(int serialNo, int service, int ctrlID, string data);

		/// <summary>
		/// löst das versenden der CommandBlocks aus (kann nur zusammen mit SendHermesData(...) und
		/// nur am HermesMultiManager (seriennr = 0x5000 > 0xF000) angewendet werden).
		/// </summary>
		[ DispId (7) ]
		void TransmitHermesData(int serialNo);

		[ DispId (8) ]
		void HermesEnableAutomaticStartSessionResponse(int enable);
		#endregion
	
		#region logging
		/// <summary>
		/// legt die Art der Protkollierung fest (basierend auf dem Flags-attributierten Enum LogType)
		/// </summary>
		[ DispId (9) ]
		void SetLogging(LogType logType);

		/// <summary>
		/// setzt das Verzeichnis der Protokolldatei relativ zum CWD
		/// </summary>
		[ DispId (10) ]
		string	LogDirectory
		{
			get;
			set;
		}

		/// <summary>
		/// protokolliert die angegebene Nachricht in die Protokolldatei
		/// </summary>
		[ DispId (11) ]
		void Log(string message);
		
		#endregion

		#endregion
		
		
		#region Ereignisse

		event ReceivedDataDelegate						OnReceivedData;
		event HermesPowerOnDelegate						OnHermesPowerOn;
		event OnReceivedCMDBlockDelegate				OnReceivedCMDBlock;
		event OnValueChangedDelegat						OnValueChanged;

		#endregion
	}
}
