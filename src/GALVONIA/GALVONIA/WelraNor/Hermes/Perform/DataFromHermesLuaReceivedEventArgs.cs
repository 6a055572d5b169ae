/*
 * Carries a fully reassembled Lua data stream, together with the device it came from, to
 * DataReceived handlers. Both values are set once in the constructor and exposed only through
 * getters.
 */
using System;
using GALVONIA.WelraNor.Utils.Hermes;

namespace GALVONIA.WelraNor.Hermes.Perform
{
    internal class DataFromHermesLuaReceivedEventArgs : EventArgs
    {
        private HermesDataStream _data;
        private readonly IHermesDevice _device;

        public IHermesDevice Device { get { return this._device; } }
        public HermesDataStream Data { get { return this._data; } }

        public DataFromHermesLuaReceivedEventArgs(IHermesDevice device, HermesDataStream data)
        {
            this._device = device;
            this._data = data;
        }

    }
}
