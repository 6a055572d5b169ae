/*
 * Base of the Classic command interfaces: SendSequence wraps raw bytes, from a list or a params
 * array, as an ICommand.
 */
using System.Collections.Generic;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia
{
  public interface ICommands
  {
    GALVONIA.WelraNor.Utils.ICommand SendSequence(IList<byte> data);
    
    GALVONIA.WelraNor.Utils.ICommand SendSequence(params byte[] data);
    GALVONIA.WelraNor.Utils.ICommandList CommandList
    {
      get;
      set;
    }
  }
}
