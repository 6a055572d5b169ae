using GALVONIA.WelraNor.ProtocolLayer;

using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Serialization;
using GALVONIA.WelraNor.RalraRia.Classic.BasicCommands;
using GALVONIA.WelraNor.RalraRia.Classic.List;
using GALVONIA.WelraNor.RalraRia.Classic.Drawing;
using GALVONIA.WelraNor.RalraRia.Classic.Legic;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.RalraRia.Classic.Files;
using GALVONIA.WelraNor.RalraRia.Classic.IsoTXP;
using GALVONIA.WelraNor.RalraRia.Classic.BeltPrinter;


namespace GALVONIA.WelraNor.RalraRia.Classic
{
    /// <summary>
    /// A standard implementation for a factory to create command builders
    /// </summary>
    class StdCommandSequenceFactory
    {
        /// <summary>
        /// Creates the DON command builder.
        /// </summary>
        /// <returns>A ready to use DON command builder</returns>
        public virtual IDonCommands CreateDONCommandBuilder()
        {
            return new CommandBuilder();
        }

        /// <summary>
        /// Creates the LEO command builder. This buidler contains DON commands.
        /// </summary>
        /// <returns>A ready to use LEO command builder</returns>
        public virtual ILeoCommands CreateLEOCommandBuilder()
        {
            return new CommandBuilder();
        }

        /// <summary>
        /// Creates the LEO2 Command Builder. This builder contains LEO and DON commands.
        /// </summary>
        /// <returns>A ready to use LEO2 command builder</returns>
        public virtual ILeo2Commands CreateLEO2CommandBuilder()
        {
            return new CommandBuilder();
        }

        /// <summary>
        /// Creates the MAX command builder.
        /// </summary>
        /// <returns>A ready to use MAX command builder</returns>
        public virtual IMaxCommands CreateMAXCommandBuilder()
        {
            return new CommandBuilder();
        }

        /// <summary>
        /// Creates the OMT command builder.
        /// </summary>
        /// <returns>A ready to use OMT command builder</returns>
        public virtual IOmtCommands CreateOMTCommandBuilder()
        {
            return new CommandBuilder();
        }

        /// <summary>
        /// Creates the Sol command builder.
        /// </summary>
        /// <returns>A ready to use Sol command builder</returns>
        public virtual IHermes CreateSolCommandBuilder()
        {
            return new HermesCommandBuilder();
        }

        //
        // Internal command builder
        //

        /// <summary>
        /// Creates a builder for the file commands.
        /// </summary>
        /// <param name="baseCmdBuilder">An already created full command builder</param>
        /// <returns>A ready to use file command builder</returns>
        /// <remarks>This builder is for internal commands only!</remarks>
        public virtual IFileCommands CreateFileCommands(CommandBuilder baseCmdBuilder)
        {
            return new FileCommandBuilder(baseCmdBuilder);
        }
        
        /// <summary>
        /// Creates a builder for the drawing commands.
        /// </summary>
        /// <param name="baseCmdBuilder">An already created full command builder</param>
        /// <returns>A ready to use drawing command builder</returns>
        /// <remarks>This builder is for internal commands only!</remarks>
        public virtual IDrawingCommands CreateDrawingCommands(CommandBuilder baseCmdBuilder)
        {
            return new DrawingCommandBuilder(baseCmdBuilder);
        }

        /// <summary>
        /// Creates a builder for the list commands.
        /// </summary>
        /// <param name="baseCmdBuilder">An already created full command builder</param>
        /// <returns>A ready to use list command builder</returns>
        /// <remarks>This builder is for internal commands only!</remarks>
        public virtual IListCommands CreateListCommands(CommandBuilder baseCmdBuilder)
        {
            return new ListCommandBuilder(baseCmdBuilder);
        }

        /// <summary>
        /// Creates a builder for the legic commands.
        /// </summary>
        /// <param name="baseCmdBuilder">An already created full command builder</param>
        /// <returns>A ready to use legic command builder</returns>
        /// <remarks>This builder is for internal commands only!</remarks>
        public virtual ILegicCommands CreateLegicCommands(CommandBuilder baseCmdBuilder)
        {
            return new LegicCommandBuilder(baseCmdBuilder);
        }

        /// <summary>
        /// Creates a builder for the Isotxp commands.
        /// </summary>
        /// <param name="baseCmdBuilder">An already created full command builder</param>
        /// <returns>A ready to use Isotxp command builder</returns>
        /// <remarks>This builder is for internal commands only!</remarks>
        public virtual IIsoTxpCommands CreateIsoTxpCommands(CommandBuilder baseCmdBuilder)
        {
            return new IsoTxpCommandBuilder(baseCmdBuilder);
        }

        /// <summary>
        /// Create a builder for the beltprinter commands
        /// </summary>
        /// <param name="baseCmdBuilder">An already create full command builder</param>
        /// <returns>A read to use beltprinter command builder</returns>
        /// <remarks>This builder is for internal commands only!</remarks>
        public virtual IBeltPrinterCommands CreateBeltPrinterCommands(CommandBuilder baseCmdBuilder)
        {
            return new BeltPrinterCommandBuilder(baseCmdBuilder);
        }
    }
}
