using System;
using System.Collections.Generic;
using System.Text;
using GALVONIA.WelraNor.Utils;


namespace GALVONIA.WelraNor.RalraRia.Classic.List
{
    /// <summary>
    /// Implementation of a command builder that can be used to generate
    /// commands to handle line lists for the drivers of the LEO_family.
    /// </summary>
    class ListCommandBuilder : IListCommands
    {
        private CommandBuilder _baseCmdBuilder;

        /// <summary>
        /// Initializes a new instance of the <see cref="ListCommandBuilder"/> class.
        /// </summary>
        /// <param name="baseCmdBuilder">An already created base command builder</param>
        /// <remarks>This function is internal!</remarks>
        internal ListCommandBuilder(CommandBuilder baseCmdBuilder)
        {
            _baseCmdBuilder = baseCmdBuilder;
        }

        //
        // Shortcuts to contained base command builder
        //

        /// <summary>
        /// Calls the CommandCreated function of the containing base command builder
        /// </summary>
        /// <param name="cmd">The created command to pass</param>
        protected void CommandCreated(ICommand cmd)
        {
            _baseCmdBuilder.CommandCreated(cmd);
        }

        /// <summary>
        /// Calls the SendSequence function of the containing base command builder
        /// </summary>
        /// <param name="data">The raw data bytes to send.</param>
        /// <returns>The created command received from containing base command builder</returns>
        protected ICommand SendSequence(byte[] data)
        {
            return _baseCmdBuilder.SendSequence(data);
        }

        #region IListCommands Members

        /// <summary>
        /// Creates a new line list. The list entries are added with entry AddEntry?? functions in the list interface.
        /// </summary>
        /// <param name="fileName">The file name of the line list</param>
        /// <param name="headerText">The text of the list header</param>
        /// <param name="textEncoding">The text encoding this list should use.</param>
        /// <returns>
        /// A line list instance
        /// </returns>
        public IOMList CreateList(string fileName, string headerText, Encoding textEncoding)
        {
            IOMList list = new CreateListCommandImpl(false, fileName, headerText, textEncoding);
            CommandCreated(list);
            return list;
        }

        /// <summary>
        /// Creates a new line list. The list entries are added with entry AddEntry?? functions in the list interface.
        /// </summary>
        /// <param name="fileName">The file name of the line list</param>
        /// <param name="headerText">The text of the list header</param>
        /// <param name="textEncoding">The text encoding this list should use.</param>
        /// <param name="dynamic">if set to <c>true</c> [dynamic].</param>
        /// <returns>
        /// A line list instance
        /// </returns>
        public IOMList CreateList(string fileName, string headerText, Encoding textEncoding, bool dynamic)
        {
            IOMList list = new CreateListCommandImpl(dynamic, fileName, headerText, textEncoding);
            CommandCreated(list);
            return list;
        }

        /// <summary>
        /// Creates a show a line list command.
        /// </summary>
        /// <param name="fileName">The file name (always 4 chars) of the version line list to show.</param>
        /// <param name="largeFont">
        /// if set to <c>true</c> use large font; otherwise small font will be selected.
        /// </param>
        /// <returns>A command that shows the ginven line list</returns>
        public ICommand ShowList(string fileName, bool largeFont)
        {
            byte[] data = new byte[7];
            data[0] = 0x1B;
            data[1] = 0x87;
            Buffer.BlockCopy(Encoding.ASCII.GetBytes(fileName), 0, data, 2, 4);
            data[6] = (byte)(largeFont ? 1 : 0);
            return SendSequence(data);
        }

        /// <summary>
        /// Shows a line list.
        /// </summary>
        /// <param name="listToShow">The list to show.</param>
        /// <param name="largeFont">if set to <c>true</c> [large font].</param>
        /// <returns>
        /// A command that shows the ginven line list
        /// </returns>
        public ICommand ShowList(IOMList listToShow, bool largeFont)
        {
            return ShowList(listToShow.FileName, largeFont);
        }

        /// <summary>
        /// Shows a line list.
        /// </summary>
        /// <param name="fileName">Name of the file.</param>
        /// <returns>
        /// A command that shows the ginven line list
        /// </returns>
        public ICommand ShowList(string fileName)
        {
            return ShowList(fileName, false);
        }

        /// <summary>
        /// Shows a line list.
        /// </summary>
        /// <param name="listToShow">The list to show.</param>
        /// <returns>
        /// A command that shows the ginven line list
        /// </returns>
        public ICommand ShowList(IOMList listToShow)
        {
            return ShowList(listToShow.FileName, false);
        }

        #endregion
    }
}
