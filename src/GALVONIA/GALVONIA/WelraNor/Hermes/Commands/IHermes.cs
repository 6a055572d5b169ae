using System;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.RalraRia;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    /// <summary>
    /// Encapsulates an Hermes command pipe.
    /// </summary>
    public interface IHermes: ICommands
    {
        /// <summary>
        /// Adds a <em>ICommand</em> to the command pipe.
        /// </summary>
        /// <param name="data">the command</param>
        /// <returns>the input parameter <em>data</em></returns>
        ICommand AddCMDBlock(int serviceID, int targetID, ICommand data);

        ICommand AddCMDBlock(int serviceID, int targetID, Boolean sensitive, ICommand data);

        void AddCMDBlock(System.Collections.Generic.IList<ICommandBlock> blocks);
    }
}
