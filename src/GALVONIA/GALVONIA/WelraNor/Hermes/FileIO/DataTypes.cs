using System;

namespace GALVONIA.WelraNor.Hermes.FileIO
{
	/// <summary>
	/// One entry in the directory-enries list.
	/// </summary>
	internal struct DirectoryEntry
	{
		/// <summary>
		/// File/directoy name.
		/// </summary>
		public string Name;

		/// <summary>
		/// Type of the entry.
		/// </summary>
		public DirEntryType Type;

		/// <summary>
		/// Size of the file. 0 for directories.
		/// </summary>
		public int Size;

		/// <summary>
		/// A Checksum on the contents of the file (not on the meta-data). Only for files.
		/// </summary>
		public int CheckSum;

		/// <summary>
		/// Rights of the user who has created the file/direcoty.
		/// </summary>
		public DirEntryAccessRights OwnerRights;

		internal DirectoryEntry(string name, DirEntryType type)
		{
			Name = name;
			Type = type;
			Size = 0;
			CheckSum = 0;
			OwnerRights = DirEntryAccessRights.None;
		}
	}

	/// <summary>
	/// Structure representing one <see cref="Key"/>-<see cref="Value"/> value pair of the Hermes status.
	/// </summary>
	internal struct StatusEntry
	{
		/// <summary>
		/// Key/Name of the status value.
		/// </summary>
		public string Key;

		/// <summary>
		/// Value of the status value.
		/// </summary>
		public string Value;

		internal StatusEntry(string key, string value)
		{
			Key = key;
			Value = value;
		}
	}


}
