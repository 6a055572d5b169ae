/*
 * Request that sets cradle data: two address strings, an int slot and two LAN strings in fields 1
 * to 5. These are the fields of GetCradleInfoResponse shifted down one tag, since no Result leads
 * here, so the same value sits under a different tag number in each class. Every field is optional
 * and left out when it equals its DefaultValue.
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"SetCradleInfoRequest")]
    internal class SetCradleInfoRequest : IExtensible
    {
        private string _ipv4address = "";
        /// <summary>
        /// Key byte 0x0A; an empty string is not written.
        /// </summary>
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"ipv4address", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Ipv4address
        {
            get { return _ipv4address; }
            set { _ipv4address = value; }
        }
        private string _ipv6address = "";
        [global::ProtoBuf.ProtoMember(2, IsRequired = false, Name=@"ipv6address", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Ipv6address
        {
            get { return _ipv6address; }
            set { _ipv6address = value; }
        }
        private int _slot = default(int);
        /// <summary>
        /// TwosComplement varint: slot 2 becomes 0x18 0x02, and slot -1 takes ten bytes; slot 0 is
        /// omitted, so a reader cannot tell 0 from unset.
        /// </summary>
        [global::ProtoBuf.ProtoMember(3, IsRequired = false, Name=@"slot", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(int))]
        public int Slot
        {
            get { return _slot; }
            set { _slot = value; }
        }
        private string _lan1 = "";
        /// <summary>
        /// The LAN strings sit at tags 4 and 5 here, against 5 and 6 in the response.
        /// </summary>
        [global::ProtoBuf.ProtoMember(4, IsRequired = false, Name=@"lan1", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Lan1
        {
            get { return _lan1; }
            set { _lan1 = value; }
        }
        private string _lan2 = "";
        [global::ProtoBuf.ProtoMember(5, IsRequired = false, Name=@"lan2", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Lan2
        {
            get { return _lan2; }
            set { _lan2 = value; }
        }
        /// <summary>
        /// Unknown fields are kept here for round-tripping.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
