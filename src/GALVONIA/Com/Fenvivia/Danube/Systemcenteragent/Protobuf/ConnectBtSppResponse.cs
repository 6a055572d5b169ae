/*
 * protobuf-net message returning a Result and a uint connection id for an SPP connect. Both fields
 * are optional and are left off the wire when they hold their defaults, so a reader gets default
 * values for anything absent.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"ConnectBtSppResponse")]
    internal class ConnectBtSppResponse : IExtensible
    {
        private  Result _result;
        private  uint _connId;
    
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(Result))]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }

        /// <summary>
        /// TwosComplement on a uint writes a plain varint, so ids below 128 take a single byte
        /// after the tag.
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
