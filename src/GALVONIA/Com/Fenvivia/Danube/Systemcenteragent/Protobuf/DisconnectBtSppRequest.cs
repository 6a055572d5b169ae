/*
 * protobuf-net message naming an SPP connection to close by Bluetooth address (tag 1) and uint
 * connection id (tag 2). The id uses the same type and varint format as
 * ConnectBtSppResponse.ConnId, although it sits at a different tag there.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"DisconnectBtSppRequest")]
    internal class DisconnectBtSppRequest : IExtensible
    {
        private  string _btAddr = "";
        private  uint _connId;
    
        [ProtoMember(1, IsRequired = false, Name = @"bt_addr", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string BtAddr
        {
            get { return _btAddr; }
            set { _btAddr = value; }
        }

        /// <summary>
        /// Zero equals the default and is not written, so a receiver cannot tell an id of zero from
        /// a missing id.
        /// </summary>
        [ProtoMember(2, IsRequired = false, Name = @"conn_id", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(uint))]
        public uint ConnId
        {
            get { return _connId; }
            set { _connId = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
