using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia.Classic
{
  interface ISequenceBlock : ISerialization
  {
    /// <summary>
    /// the address for the saveSequenceBlock on the terminal
    /// </summary>
    int Address
    {
      get;
      set;
    }

    /// <summary>
    /// the data which should be saved on the terminal
    /// </summary>
    ICommandList Data
    {
      get;
      set;
    }

    /// <summary>
    /// Sync number for the particular SequenceBlock.
    /// Can be used by app for identifying response.
    /// </summary>
    int SaveSyncNr
    {
      get;
      set;
    }

    bool SaveCommitted
    {
      get;
      set;
    }
  }
}
