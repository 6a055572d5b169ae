/*
 * protobuf-net message opening a session with a start time, an encrypted flag and a timeout, in
 * tags 1 to 3. All three start at zero or false, which match their DefaultValue attributes, so
 * each one is written only when it holds a non-default value.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"StartMsrSessionRequest")]
    internal class StartMsrSessionRequest : IExtensible
    {
        private  int _sessionStartTime;
        private  bool _encrypted;
        private  int _timeout;
    
        [ProtoMember(1, IsRequired = false, Name = @"session_start_time", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(int))]
        public int SessionStartTime
        {
            get { return _sessionStartTime; }
            set { _sessionStartTime = value; }
        }

        [ProtoMember(2, IsRequired = false, Name = @"encrypted", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(bool))]
        public bool Encrypted
        {
            get { return _encrypted; }
            set { _encrypted = value; }
        }

        /// <summary>
        /// A zero timeout is omitted on the wire, so a receiver sees zero whether it was set to
        /// zero or never set.
        /// </summary>
        [ProtoMember(3, IsRequired = false, Name = @"timeout", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(int))]
        public int Timeout
        {
            get { return _timeout; }
            set { _timeout = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
