/*
 * Builds Macros service commands: one opcode byte followed by either a path or a 16-bit ID. Each
 * command goes through ServiceBase.AddCommand, which uses the device's own builder because Macros
 * does not override Commands, so commands join the device buffer under widget ID 0. The run and
 * load calls save the device's command blocks before and after adding their command. CreateMacro
 * is a factory that works only on ISol devices.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Devices.Hermes;

namespace GALVONIA.WelraNor.Hermes
{
    /// <include file='Help/help.docu' path='HELP/MACROS/CLASS/LATER' />
    internal class Macros : ServiceBase, IMacrosInternal
    {
        /// <include file='Help/help.docu' path='HELP/MACROS/CONSTRUCTOR' />
        public Macros(IHermesDevice target)
            : base(target, HermesService.MACROS)
        {
        }

        /// <include file='Help/help.docu' path='HELP/MACROS/RUN_MACRO' />
        /// <param name="path"></param>
        public void SetMacroResourcePath(string path)
        {
            // Opcode 1 followed by the path as CommandBlock.AddPath encodes it; it waits in the
            // device buffer until the next send.
            List<byte> cmd = new List<byte>();
            cmd.Add(1);//Set Macro Ressource Path
            CommandBlock.AddPath(cmd, path);

            AddCommand(cmd);
        }

        /// <include file='Help/help.docu' path='HELP/MACROS/RUN_PRINTER_MACROS' />
        /// <param name="path"></param>
        public void SetPrinterMacroResourcePath(string path)
        {
            // Same layout as SetMacroResourcePath, but with opcode 5.
            List<byte> cmd = new List<byte>();
            cmd.Add(5);//Set Printer Macro Ressource Path
            CommandBlock.AddPath(cmd, path);

            AddCommand(cmd);
        }

        /// <include file='Help/help.docu' path='HELP/MACROS/RUN_MACRO' />
        /// <param name="macroID"></param>
        public void RunMacro(int macroID)
        {
            // The ID must fit the two bytes written below, so 0 to 65535 is accepted; for example
            // 70000 is rejected.
            if (macroID > 0xFFFF || macroID < 0)
            {
                throw new ArgumentOutOfRangeException("macroID", "Macro IDs must have a range of 0 to 0xFFFF.");
            }

            ((HermesDevice)Device).SaveCommandBlocks();
            // Three bytes: opcode 2 in byte 0, then SetShort writes the ID into bytes 1 and 2. The
            // device blocks were saved just before this, and are saved again after it is queued,
            // so the run command does not end up in the same save as earlier commands.
            byte[] temp = new byte[3];
            temp[0] = 2;
            CommandBlock.SetShort((ushort)macroID, temp, 1);

            AddCommand(temp);
            ((HermesDevice)Device).SaveCommandBlocks();
        }

        /// <include file='Help/help.docu' path='HELP/MACROS/RUN_PRINTER_MACROS' />
        /// <param name="macroID"></param>
        public void RunPrinterMacro(int macroID)
        {
            // Same range rule as RunMacro: 0 to 0xFFFF.
            if (macroID > 0xFFFF || macroID < 0)
            {
                throw new ArgumentOutOfRangeException("macroID", "Printer Macro IDs must have a range of 0 to 0xFFFF.");
            }

            ((HermesDevice)Device).SaveCommandBlocks();
            // Same three-byte layout as RunMacro, but with opcode 6.
            byte[] temp = new byte[3];
            temp[0] = 6;
            CommandBlock.SetShort((ushort)macroID, temp, 1);

            AddCommand(temp);
            ((HermesDevice)Device).SaveCommandBlocks();
        }

        /// <include file='Help/help.docu' path='HELP/MACROS/SET_FORM_RESSOURCE_PATH' />
        /// <param name="path"></param>
        public void SetFormResourcePath(string path)
        {
            // Opcode 3 followed by the encoded path.
            List<byte> cmd = new List<byte>();
            cmd.Add(3);//Set Form Ressource Path
            CommandBlock.AddPath(cmd, path);

            AddCommand(cmd);
        }

        /// <include file='Help/help.docu' path='HELP/MACROS/LOAD_FORM' />
        /// <param name="formID"></param>
        public void LoadForm(int formID)
        {
            // The form ID must fit into two bytes, from 0 to 0xFFFF.
            if (formID > 0xFFFF || formID < 0)
            {
                throw new ArgumentOutOfRangeException("macroID", "Macro IDs must have a range of 0 to 0xFFFF.");
            }

            ((HermesDevice)Device).SaveCommandBlocks();

            // Opcode 4 and the 16-bit form ID; the device blocks are saved before and after it is
            // queued, as in RunMacro.
            byte[] temp = new byte[3];
            temp[0] = 4;
            CommandBlock.SetShort((ushort)formID, temp, 1);

            AddCommand(temp);
            ((HermesDevice)Device).SaveCommandBlocks();
        }

        /// <summary>
        /// Factory method
        /// </summary>
        /// <typeparam name="CMD_TYPE"></typeparam>
        /// <returns></returns>
        public IMacro<CMD_TYPE> CreateMacro<CMD_TYPE>()
        {
            // Any other device type returns null.
            if (Device is ISol)
            {
                ISol solDevice = (ISol)Device;

                IMacro<CMD_TYPE> macro = null;
                
                // Belt printer macros must come from their printer instance, so asking for that
                // type here throws.
                if (typeof(CMD_TYPE) == typeof(Bluetooth.IBeltPrinterCommands))
                {
                    throw new InvalidOperationException("The belt printer macro cannot be created directly; please create from belt printer instalce.");
                }
                else if (typeof(CMD_TYPE) == typeof(Android.IAndroidServiceMacroCommands))
                {
                    // The double cast through object is needed because C# cannot convert the
                    // concrete generic type to IMacro<CMD_TYPE> directly; the macro uses the
                    // "res/macros/" path and new Android service commands.
                    macro = (IMacro<CMD_TYPE>)(object)new Bluetooth.Macro<Android.AndroidServiceCommands, Android.IAndroidServiceMacroCommands>(solDevice, "res/macros/")
                    {
                        Commands = new Android.AndroidServiceCommands()
                    };
                }

                // Returns null for any command type other than the two checked above.
                return macro; 
            }

            return null;
        }

        /// <summary>
        /// Runs a macro object by its ID, which has to be assigned first.
        /// </summary>
        public void RunMacro(IMacro macro)
        {
            // A macro without an ID cannot be addressed; with an ID, the numeric RunMacro enforces
            // the 0 to 0xFFFF range.
            if (!macro.ID.HasValue)
            {
                throw new InvalidOperationException("The ID is not specified; macro cannot be run.");
            }

            RunMacro(macro.ID.Value);
        }
    }
}
