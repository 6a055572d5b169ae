namespace GALVONIA.Ethernet
{
	using System;
	/// <summary>
	/// Übergreifendes Ethernet Protokoll
	/// </summary>
	[Flags]
	internal enum Protocol
	{
		/// <summary>
		/// Kein Protokoll
		/// </summary>
		NONE = 0,
		
		/// <summary>
		/// Hermes Protokoll (basiert auf TCP/IP)
		/// </summary>
		HERMES_TCP = 0x0001,

		/// <summary>
		/// GALVONIA Classic Protokoll (basiert auf TCP/IP)
		/// </summary>
		HERMES_CLASSIC_TCP = 0x0002
	}

}
