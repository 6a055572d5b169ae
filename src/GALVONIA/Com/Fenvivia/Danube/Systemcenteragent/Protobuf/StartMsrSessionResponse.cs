/*
 * protobuf-net message returning a Result and an int session id in tags 1 and 2; each is dropped
 * from the encoding when it is zero.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"StartMsrSessionResponse")]
    internal class StartMsrSessionResponse : IExtensible
    {
        private  Result _result;
        private  int _sessionId;
    
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(Result))]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }

        /// <summary>
        /// Uses the same int type and TwosComplement varint format as the SessionId fields in
        /// StartMsrAuthRequest and StartHostAuthRequest, but it is tag 2 here and tag 1 in both of
        /// those.
        /// </summary>
        [ProtoMember(2, IsRequired = false, Name = @"session_id", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(int))]
        public int SessionId
        {
            get { return _sessionId; }
            set { _sessionId = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
