/*
 * protobuf-net message carrying a session id and two byte arrays, RandomB and HashHost, in tags 1
 * to 3. The arrays start null and stay null after parsing when their tags are absent, so consumers
 * must null-check them. The int session id is written as a plain varint and omitted when it is
 * zero.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"StartHostAuthRequest")]
    internal class StartHostAuthRequest : IExtensible
    {
        private  int _sessionId;
        private  byte[] _randomB;
        private  byte[] _hashHost;
    
        /// <summary>
        /// A negative id costs ten bytes on the wire, because TwosComplement sign-extends it to 64
        /// bits.
        /// </summary>
        [ProtoMember(1, IsRequired = false, Name = @"session_id", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(int))]
        public int SessionId
        {
            get { return _sessionId; }
            set { _sessionId = value; }
        }

        [ProtoMember(2, IsRequired = false, Name = @"random_b", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(byte[]))]
        public byte[] RandomB
        {
            get { return _randomB; }
            set { _randomB = value; }
        }

        [ProtoMember(3, IsRequired = false, Name = @"hash_host", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(byte[]))]
        public byte[] HashHost
        {
            get { return _hashHost; }
            set { _hashHost = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
