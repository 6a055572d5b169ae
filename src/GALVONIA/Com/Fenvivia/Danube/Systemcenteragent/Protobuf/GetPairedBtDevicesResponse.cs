/*
 * protobuf-net message carrying a repeated list of PairedBtDevice entries under tag 1.
 */
using System;
using System.Collections.Generic;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"GetPairedBtDevicesResponse")]
    internal class GetPairedBtDevicesResponse : IExtensible
    {
        /// <summary>
        /// The list is created once and has no setter, so it is not null. protobuf-net adds parsed
        /// entries to it, and an empty list writes nothing.
        /// </summary>
        private readonly List<PairedBtDevice> _btDevice = new List<PairedBtDevice>();
        [ProtoMember(1, Name = @"bt_device", DataFormat = global::ProtoBuf.DataFormat.Default)]
        public List<PairedBtDevice> BtDevice
        {
            get { return _btDevice; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
