/*
 * protobuf-net message returning a Result, a serial number string and a DonEmulated flag in tags 1
 * to 3. Each field starts at the value named in its DefaultValue attribute, so a freshly built
 * instance serializes to nothing. A parsed instance keeps those starting values for any tag that
 * was absent.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"GetClassicDeviceInformationResponse")]
    internal class GetClassicDeviceInformationResponse : IExtensible
    {
        private  Result _result;

        private  string _serialNumber = "";
        private  bool _donEmulated;
    
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(Result))]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }

        [ProtoMember(2, IsRequired = false, Name = @"serial_number", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string SerialNumber
        {
            get { return _serialNumber; }
            set { _serialNumber = value; }
        }

        /// <summary>
        /// A false flag equals the default and is not written; only true appears on the wire.
        /// </summary>
        [ProtoMember(3, IsRequired = false, Name = @"don_emulated", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(bool))]
        public bool DonEmulated
        {
            get { return _donEmulated; }
            set { _donEmulated = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
