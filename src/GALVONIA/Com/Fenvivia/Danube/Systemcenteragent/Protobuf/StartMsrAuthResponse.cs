/*
 * protobuf-net message returning a Result and four byte arrays, SnrHht, RandomA, RandomB and
 * HashHht, in tags 2 to 5. RandomA is at tag 3 here but at tag 2 in StartMsrAuthRequest, and
 * RandomB is at tag 4 here but at tag 2 in StartHostAuthRequest, so values move between these
 * messages by property, not by tag number. Every array is null until it is set or parsed from a
 * tag that is present.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"StartMsrAuthResponse")]
    internal class StartMsrAuthResponse : IExtensible
    {
        /// <summary>
        /// Its zero value is the default, so a reply with a zero Result carries only whichever
        /// arrays are non-null.
        /// </summary>
        private  Result _result;
        private  byte[] _snrHht;
        private  byte[] _randomA;
        private  byte[] _randomB;
        private  byte[] _hashHht;
    
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(Result))]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }

        [ProtoMember(2, IsRequired = false, Name = @"snr_hht", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(byte[]))]
        public byte[] SnrHht
        {
            get { return _snrHht; }
            set { _snrHht = value; }
        }

        [ProtoMember(3, IsRequired = false, Name = @"random_a", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(byte[]))]
        public byte[] RandomA
        {
            get { return _randomA; }
            set { _randomA = value; }
        }

        [ProtoMember(4, IsRequired = false, Name = @"random_b", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(byte[]))]
        public byte[] RandomB
        {
            get { return _randomB; }
            set { _randomB = value; }
        }

        [ProtoMember(5, IsRequired = false, Name = @"hash_hht", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(byte[]))]
        public byte[] HashHht
        {
            get { return _hashHht; }
            set { _hashHht = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
