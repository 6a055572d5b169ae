/*
 * protobuf-net message setting the clock from a signed 64-bit Unix timestamp in tag 1 and a time
 * zone code string in tag 2; both are optional.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"SetDateTimeRequest")]
    internal class SetDateTimeRequest : IExtensible
    {

        /// <summary>
        /// Written as a plain varint. A zero timestamp equals the default and is left off, so it
        /// cannot be told apart from a time that was never set.
        /// </summary>
        private  long _unixTimestamp;
        private  string _timezoneCode = "";
    
        [ProtoMember(1, IsRequired = false, Name = @"unix_timestamp", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(long))]
        public long UnixTimestamp
        {
            get { return _unixTimestamp; }
            set { _unixTimestamp = value; }
        }

        [ProtoMember(2, IsRequired = false, Name = @"timezone_code", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string TimezoneCode
        {
            get { return _timezoneCode; }
            set { _timezoneCode = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
