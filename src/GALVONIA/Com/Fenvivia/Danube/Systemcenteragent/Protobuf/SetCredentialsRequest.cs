/*
 * Request carrying three strings: a username (field 1), a password (field 2) and an old password
 * hash (field 3). Each is optional and dropped from the encoding when empty. protobuf-net writes
 * each value as the text it holds, and this class applies no hashing or encoding.
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"SetCredentialsRequest")]
    internal class SetCredentialsRequest : IExtensible
    {
        private string _username = "";
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"username", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Username
        {
            get { return _username; }
            set { _username = value; }
        }
        private string _password = "";
        /// <summary>
        /// Tag 2, key byte 0x12; the value goes out as plain UTF-8 text.
        /// </summary>
        [global::ProtoBuf.ProtoMember(2, IsRequired = false, Name=@"password", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Password
        {
            get { return _password; }
            set { _password = value; }
        }
        private string _oldPasswordHash = "";
        /// <summary>
        /// Tag 3, key byte 0x1A; an empty value means the field is absent.
        /// </summary>
        [global::ProtoBuf.ProtoMember(3, IsRequired = false, Name=@"old_password_hash", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string OldPasswordHash
        {
            get { return _oldPasswordHash; }
            set { _oldPasswordHash = value; }
        }
        /// <summary>
        /// Unknown fields, created on demand.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
