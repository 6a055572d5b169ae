/*
 * Request carrying one string, Address, as protobuf field 1; when Address is empty nothing is
 * written, so the message encodes to zero bytes.
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"UploadScreenshotsRequest")]
    internal class UploadScreenshotsRequest : IExtensible
    {
        private string _address = "";
        /// <summary>
        /// Encoded as key byte 0x0A ((1&lt;&lt;3)|2, length-delimited), then the UTF-8 length and
        /// bytes.
        /// </summary>
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"address", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Address
        {
            get { return _address; }
            set { _address = value; }
        }
        /// <summary>
        /// Unknown fields are kept here for round-tripping.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
