/*
 * protobuf-net message sending raw bytes over an SPP link chosen by connection id. The bytes go
 * under tag 1 and the uint id under tag 2, and both are optional.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"SendBtSppDataRequest")]
    internal class SendBtSppDataRequest : IExtensible
    {

        /// <summary>
        /// Starts null, matching its DefaultValue, so a request with no Cmds set writes at most the
        /// id. A parsed request missing tag 1 leaves this field null.
        /// </summary>
        private  byte[] _cmds;
        private  uint _connId;
    
        [ProtoMember(1, IsRequired = false, Name = @"cmds", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(byte[]))]
        public byte[] Cmds
        {
            get { return _cmds; }
            set { _cmds = value; }
        }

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
