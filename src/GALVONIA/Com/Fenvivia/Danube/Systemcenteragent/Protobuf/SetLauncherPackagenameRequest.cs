/*
 * Request with one string, the package name, in field 1; GetLauncherPackagenameResponse returns
 * the same kind of name as its field 2.
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"SetLauncherPackagenameRequest")]
    internal class SetLauncherPackagenameRequest : IExtensible
    {
        private string _packageName = "";
        /// <summary>
        /// Key byte 0x0A; an empty name is not written, which leaves a zero-byte message.
        /// </summary>
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"package_name", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string PackageName
        {
            get { return _packageName; }
            set { _packageName = value; }
        }
        /// <summary>
        /// Unknown fields are kept here for round-tripping.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
