/*
 * protobuf-net message for one paired Bluetooth device, holding its address and friendly name as
 * optional strings. GetPairedBtDevicesResponse nests a list of these under its tag 1.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"PairedBtDevice")]
    internal class PairedBtDevice : IExtensible
    {
        private  string _btAddr = "";
        private  string _friendlyName = "";
    
        [ProtoMember(1, IsRequired = false, Name = @"bt_addr", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string BtAddr
        {
            get { return _btAddr; }
            set { _btAddr = value; }
        }

        /// <summary>
        /// A name equal to its DefaultValue is skipped on write, and a message with no tag 2 leaves
        /// the initializer's value in place.
        /// </summary>
        [ProtoMember(2, IsRequired = false, Name = @"friendly_name", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string FriendlyName
        {
            get { return _friendlyName; }
            set { _friendlyName = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
