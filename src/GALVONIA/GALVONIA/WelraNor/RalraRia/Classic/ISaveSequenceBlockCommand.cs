using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia.Classic
{
  interface ISaveSequenceBlockCommand : ICommand, ISerialization
  {
    ISequenceBlock [] Sequences
    {
      get;
      set;
    }

    /// <summary>
    /// this number is returned in the open screen command when the barcode
    /// scanning is finished from the terminal back to the host
    /// </summary>
    byte SyncNumber
    {
      get;
      set;
    }

    /// <summary>
    /// after the sequence blocks were saved the sequence is automatically
    /// executed on the terminal
    /// </summary>
    bool ExecuteAfterSave
    {
      get;
      set;
    }
  }
}
