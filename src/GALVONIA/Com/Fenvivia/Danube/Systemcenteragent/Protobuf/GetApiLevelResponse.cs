/*
 * protobuf-net message returning a Result and a signed int API level. Both tags are optional and
 * are dropped from the encoding when they equal their defaults.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"GetApiLevelResponse")]
    internal class GetApiLevelResponse : IExtensible
    {
        private  Result _result;
        private int _apiLevel;
    
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(Result))]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }

        /// <summary>
        /// TwosComplement writes the int as a plain varint, so a negative level costs ten bytes;
        /// zero is not sent and reads back as zero.
        /// </summary>
        [ProtoMember(2, IsRequired = false, Name = @"api_level", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(int))]
        public int ApiLevel
        {
            get { return _apiLevel; }
            set { _apiLevel = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
