namespace GALVONIA.Ethernet
{
	using System;

	using GALVONIA.WelraNor.Utils;

	/// <summary>
	/// Command (Kommando) als Byte.
	/// </summary>
	internal enum Command : byte
	{
		/// <summary>
		/// Kommando von oder an ein Hermes Gerät.
		/// </summary>
		HERMES_DATA = 0x01,
		/// <summary>
		/// Kommando von oder an ein Classic Gerät.
		/// </summary>
		HERMES_CLASSICINSTR = 0x02
	}
}
