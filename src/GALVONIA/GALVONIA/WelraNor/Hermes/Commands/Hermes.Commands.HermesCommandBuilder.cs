/*
 * Turns commands into command blocks addressed by service and target ID and passes them to
 * CommandCreated. The static CreateCMDBlock overloads wrap raw bytes or a single command into a
 * list, then call the list overload. That overload returns one CommandBlock when the list fits
 * MAX_DATA_LENGTH, and otherwise a list of blocks filled in order. The AddCMDBlock overloads build
 * through CreateCMDBlock, set Sensitive, and then hand on the result.
 */
using System;

using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;
using System.Collections.Generic;
using GALVONIA.WelraNor.RalraRia;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    internal class HermesCommandBuilder : CommandBuilderBase, IHermes
    {
        public HermesCommandBuilder()
        {
        }


        #region CommandBlock assembling

        public static ICommand CreateCMDBlock(HermesService serviceID, int targetID,
            IList<byte> data)
        {
            ICommand cmd = ProtocolFactory.CreateCommand(data);
            return CreateCMDBlock(serviceID, targetID, cmd);
        }

        public static ICommand CreateCMDBlock(HermesService serviceID, int targetID,
            ICommand cmd)
        {
            ICommandList list = ProtocolFactory.CreateCommandList();
            list.Add(cmd);
            return CreateCMDBlock((int)serviceID, targetID, list);
        }

        public static ICommand CreateCMDBlock(int serviceID, int targetID,
            ICommand cmd)
        {
            ICommandList list = ProtocolFactory.CreateCommandList();
            list.Add(cmd);
            return CreateCMDBlock(serviceID, targetID, list);
        }

        public static ICommand CreateCMDBlock(int serviceID, int targetID,
            ICommandList commands)
        {
            // Lists that fit go into a single block; larger ones are flattened and packed
            // greedily. With three 100-byte commands the first block takes 200 bytes; adding the
            // third would reach 300, so it starts a second block.
            if (commands.RawDataLength > CommandBlock.MAX_DATA_LENGTH)
            {
                ICommandList retVal = ProtocolFactory.CreateCommandList();
                CommandBlock block = new CommandBlock();
                block.ServiceByVal = serviceID;
                block.ID = targetID;
                // The first block is added before packing, so the result holds at least one block.
                retVal.Add(block);

                //now copy commands to list and make sure it is possible
                //to add Widget Create and Widget Set as one command
                //this is important because of timing issues in the forms class
                ICommandList flattenlist = CommandListImpl.FlattenCommandList(commands);

                for (int i = 0; i < flattenlist.Count; ++i)
                {
                    ICommand next = flattenlist[i];
                    // A single command larger than a block can never fit, so it throws instead of
                    // being split.
                    if (next.RawDataLength > 233)
                        throw new ArgumentOutOfRangeException("The max. command length in the commandlist is "
                                + CommandBlock.MAX_DATA_LENGTH + "!");

                    if ((block.Commands.RawDataLength + next.RawDataLength) > 233)
                    {
                        block = new CommandBlock();
                        block.ServiceByVal = serviceID;
                        block.ID = targetID;
                        retVal.Add(block);
                    }
                    // Commands keep their order, and every block gets the same service and target
                    // ID.
                    block.Commands.Add(next);
                }

                return retVal;
            }
            else
            {
                return new CommandBlock(serviceID, targetID, commands);
            }
        }
        #endregion

        public ICommand AddCMDBlock(HermesService serviceID, int targetID,
            ICommand data)
        {
            return AddCMDBlock((int)serviceID, targetID, false, data);
        }

        public ICommand AddCMDBlock(int serviceID, int targetID, bool sensitive,
            ICommand data)
        {
            ICommand command = null;

            // Lists go straight to the splitting overload; a single command is first wrapped in a
            // one-entry list.
            if (data is ICommandList)
            {
                command = CreateCMDBlock(serviceID, targetID, (ICommandList)data);
            }
            else
            {
                command = CreateCMDBlock(serviceID, targetID, data);
            }

            // Sensitive goes on the returned object, which is either a block or the list of
            // blocks.
            command.Sensitive = sensitive;

            CommandCreated(command);
            return command;
        }

        public ICommand AddCMDBlock(int serviceID, int targetID, ICommand data)
        {
            return AddCMDBlock(serviceID, targetID, false, data);
        }

        /// <summary>
        /// Blocks that are already built are passed on unchanged, one at a time in list order.
        /// </summary>
        public void AddCMDBlock(IList<ICommandBlock> blocks)
        {
            foreach (ICommandBlock block in blocks)
            {
                CommandCreated(block);
            }
        }
    }
}
