/*
 * Reply carrying a Result and four address strings in fields 1 to 5, each optional. Every string
 * defaults to "", and protobuf-net skips a value equal to its DefaultValue, so an empty address is
 * absent on the wire and reads back as "". The strings are carried as they are: neither side of
 * this class checks their format.
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"GetMacAddressesResponse")]
    internal class GetMacAddressesResponse : IExtensible
    {
        private Result _result = default(Result);
        /// <summary>
        /// Field 1, not written while Result equals default(Result).
        /// </summary>
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(null)]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }
        private string _macUsbnet = "";
        /// <summary>
        /// Key byte 0x12: tag 2 with wire type 2 for length-delimited text.
        /// </summary>
        [global::ProtoBuf.ProtoMember(2, IsRequired = false, Name=@"mac_usbnet", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string MacUsbnet
        {
            get { return _macUsbnet; }
            set { _macUsbnet = value; }
        }
        private string _macOsr = "";
        /// <summary>
        /// Key byte 0x1A for tag 3; the strings at tags 4 and 5 follow as 0x22 and 0x2A.
        /// </summary>
        [global::ProtoBuf.ProtoMember(3, IsRequired = false, Name=@"mac_osr", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string MacOsr
        {
            get { return _macOsr; }
            set { _macOsr = value; }
        }
        private string _macWifi = "";
        [global::ProtoBuf.ProtoMember(4, IsRequired = false, Name=@"mac_wifi", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string MacWifi
        {
            get { return _macWifi; }
            set { _macWifi = value; }
        }
        private string _macBluetooth = "";
        [global::ProtoBuf.ProtoMember(5, IsRequired = false, Name=@"mac_bluetooth", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string MacBluetooth
        {
            get { return _macBluetooth; }
            set { _macBluetooth = value; }
        }
        /// <summary>
        /// Unknown fields are stored here, created lazily by Extensible.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
