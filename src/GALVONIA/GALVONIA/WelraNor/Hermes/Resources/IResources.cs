/*
 * Resource provider contract: record, keyboard and image definitions, a settable Language, Init
 * from a path, and Download reporting integer percentages through ProgressDelegate.
 */
using GALVONIA.WelraNor.Hermes.FileIO;

namespace GALVONIA.WelraNor.Hermes.Resources
{
  public delegate void ProgressDelegate(int percent);

  public interface IResources
  {
    RecordDefinitions RecordDefinitions
    {
      get;
    }

    KeyboardDefinitions KeyboardDefinitions
    {
      get;
    }

    string Language { get; set; }

    Images Images
    {
      get;
    }

    void Init(string path);
    void Download(ProgressDelegate progress);
    void GetChecksum(ChecksumCallback callback);
  }
}
