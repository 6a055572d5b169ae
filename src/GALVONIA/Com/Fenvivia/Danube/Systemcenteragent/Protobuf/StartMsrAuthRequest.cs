/*
 * protobuf-net message carrying an int session id (tag 1) and a RandomA byte array (tag 2), both
 * optional.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"StartMsrAuthRequest")]
    internal class StartMsrAuthRequest : IExtensible
    {
        private  int _sessionId;
        /// <summary>
        /// Null by default. A null array writes nothing, and parsing a message without tag 2 leaves
        /// this field null rather than empty.
        /// </summary>
        private  byte[] _randomA;
    
        /// <summary>
        /// Zero is the default and is not sent.
        /// </summary>
        [ProtoMember(1, IsRequired = false, Name = @"session_id", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(int))]
        public int SessionId
        {
            get { return _sessionId; }
            set { _sessionId = value; }
        }

        [ProtoMember(2, IsRequired = false, Name = @"random_a", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(byte[]))]
        public byte[] RandomA
        {
            get { return _randomA; }
            set { _randomA = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
