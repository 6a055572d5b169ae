/*
 * Declares the Android service surface of a Hermes device: result, error and package-list
 * delegates, byte command ids, toast lengths, a package record and two interfaces.
 * IAndroidServiceMacroCommands builds up a request piece by piece. IAndroidServiceCommands adds
 * operations that return void and report only through the delegates passed to them.
 */
namespace GALVONIA.WelraNor.Hermes.Android
{
	using System;
	using System.Collections.Generic;

	public delegate void ActivityErrorDelegate(string errorDescription);
	public delegate void ActivityFinishedDelegate(int resultCode, IDictionary<string, object> extras);
	public delegate void PackageListDelegate(IList<PackageInfo> packages);

	internal enum ActivityResultCode
	{
		/// <summary>
		/// RESULT_OK is -1, not 0. Zero, the int default, is RESULT_CANCELED, so a zero code must
		/// not be read as success.
		/// </summary>
		RESULT_OK			= -1,
		RESULT_CANCELED		= 0,
		RESULT_FIRST_USER	= 1
	}

	/// <summary>
	/// Byte-sized ids running 0x01 to 0x15 with no gaps. 0x00 is not a member, so a zeroed CmdID
	/// matches no name.
	/// </summary>
	internal enum CmdID : byte
	{
		EXTRA_BOOL				= 0x01,
		EXTRA_BYTE				= 0x02,
		EXTRA_SHORT				= 0x03,
		EXTRA_INT				= 0x04,
		EXTRA_LONG				= 0x05,
		EXTRA_STRING			= 0x06,
		EXTRA_FLOAT				= 0x07,
		EXTRA_DOUBLE			= 0x08,
		EXTRA_CHAR				= 0x09,
		EXTRA_BYTEARRAY			= 0x0A,
		EXTRA_LONG_BYTEARRAY	= 0x0B,
		EXTRA_LONG_STRING		= 0x0C,
		START_ACTIVITY			= 0x0D,
		ADD_FILTER_KEY			= 0x0E,
		EXTRA_DEFINE_ARRAY		= 0x0F,
		SET_INTENT_ACTION		= 0x10,
		SET_COMPONENT_NAME		= 0x11,
		ADD_INTENT_CATEGORY		= 0x12,
		SET_DATA				= 0x13,
		SHOW_TOAST				= 0x14,
		PLAY_SOUND				= 0x15
	}

	public enum ToastDuration : byte
	{
		LENGTH_SHORT	= 0,
		LENGTH_LONG		= 1
	}

	/// <summary>
	/// A value type: assignment copies all four fields, and a default instance has null strings and
	/// VersionCode 0.
	/// </summary>
	public struct PackageInfo
	{
		public string	Name;
		public string	ApplicationLabel;
		public string	Version;
		public int		VersionCode;
	}

	public interface IAndroidServiceMacroCommands
	{
		void AddFilterKey(string key);

		/// <summary>
		/// The overload is chosen by the argument's static type. An int literal such as 5 picks the
		/// int version, (short)5 the short one, and a byte[] binds to IList&lt;byte&gt;. A bare
		/// null is ambiguous among the reference-type overloads and will not compile without a
		/// cast.
		/// </summary>
		void PutExtra(string key, bool value);
		void PutExtra(string key, byte value);
		void PutExtra(string key, short value);
		void PutExtra(string key, int value);
		void PutExtra(string key, long value);
		void PutExtra(string key, char value);
		void PutExtra(string key, float value);
		void PutExtra(string key, double value);
		void PutExtra(string key, IList<byte> value);
		void PutExtra(string key, string value);
		void PutExtra(string key, RemoteLargeString value);
		void PutExtra(string key, RemoteLargeByteArray value);
		void PutExtra(string key, IList<bool> value);
		void PutExtra(string key, IList<char> value);
		void PutExtra(string key, IList<short> value);
		void PutExtra(string key, IList<int> value);
		void PutExtra(string key, IList<long> value);
		void PutExtra(string key, IList<float> value);
		void PutExtra(string key, IList<double> value);
		void PutExtra(string key, IList<string> value);

		void SetIntentAction(string action);
		void AddIntentCategory(string category);
		void SetComponentName(ComponentName componentName);
		void SetPackage(string package);
		void SetData(Uri uri);
	}

	public interface IAndroidServiceCommands : IAndroidServiceMacroCommands
	{
		void StartActivityForResult(ActivityFinishedDelegate onFinished, ActivityErrorDelegate onError);
		void GetInstalledUserApps(PackageListDelegate handler);
		void ShowToast(string text, ToastDuration duration);
		void PlaySound();
		void PlaySound(string path);
	}
}
