/*
 * Declares the Galvonia7 upload contract. A call starts an upload, events report its progress and
 * completion, and AbortUpdate stops it. Firmware and beltprinter image uploads exist only on the
 * internal interface. IRubiconChannel supplies separate request and response streams.
 */
namespace GALVONIA.WelraNor.Devices.Galvonia7
{
	using System;
	using System.IO;
	using GALVONIA.WelraNor.Utils;

	internal enum RubiconUpgradeType
	{
		Firmware,
		BeltprinterImages,
		Menucard
	}

	internal enum Galvonia7UploaderResult
	{
		Okay,
		Timeout,
		Abort,
		Error
	}


	internal interface IGalvonia7Uploader
	{
		event EventHandler<UploaderEventArgs> ActionFinished;
		event EventHandler<UploaderInProgressEventArgs> ActionProgressUpdated;

		void UpdateMenucard(byte[] pngBytes, byte[] blyBytes, string menucardName);
		void UpdateMenucard(byte[] memBytes);
		void AbortUpdate();
	}

	internal interface IGalvonia7UploaderInternal : IGalvonia7Uploader
	{
		void UpdateFirmware(byte[] firmwareBytes);
		void UpdateBeltprinterImages(byte[] fileImageABytes, byte[] fileImageBBytes);
	}


	internal interface IRubiconChannel
	{
		Stream		GetRequestStream();

		Stream		GetResponseStream();
	}
}
