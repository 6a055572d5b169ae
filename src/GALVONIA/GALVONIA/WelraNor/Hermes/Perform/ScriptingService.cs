/*
 * Scripting service that passes received command blocks with ID 1 to its HermesLua instance and
 * exposes that instance so callers can send Lua data. It subscribes to its own
 * ReceivedCommandBlock event in the constructor and unsubscribes again in Dispose.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Protocol;
using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Perform
{
    internal class ScriptingService : ServiceBase, IScripting
    {
        #region [ Constructor / Init]

        public ScriptingService(IHermesDevice target)
            : base(target, HermesService.SCRIPTING)
        {
            this.ReceivedCommandBlock += new EventHandler<ReceivedCommandBlockEventArgs>(ScriptingService_ReceivedCommandBlock);
            _hermesLua = new HermesLua(target);
        }

        public HermesLua Lua { get { return _hermesLua; } }

        void ScriptingService_ReceivedCommandBlock(object sender, ReceivedCommandBlockEventArgs e)
        {
            switch (e.Block.ID)
            {
                // Blocks with any other ID are ignored.
                case 01:
                    _hermesLua.HandleSubsystemCommand(e.Block.CommandData);
                    break;
            }
        }

        private HermesLua _hermesLua;
        #endregion
        #region [ Public interface of Scripting handlers ]

        internal void TurnOffScripting()
        {
            List<byte> data = new List<byte>(2);
            // Sends the single command byte 3. The list capacity of 2 is only a size hint.
            data.Add((byte)3);
            AddCommand(data);
        }

        #endregion

        #region IDisposable Members

        public override void Dispose()
        {
            base.Dispose();
            // Removing a newly created delegate works because delegate equality compares target
            // and method, so it matches the handler added in the constructor.
            this.ReceivedCommandBlock -= new EventHandler<ReceivedCommandBlockEventArgs>(ScriptingService_ReceivedCommandBlock);
        }

        #endregion

    }
}
