/*
 * String pair used as the element type of the repeated kvp field in SendGenericRequest and
 * SendGenericResponse. Key is field 1 and Value is field 2; both default to "" and are left out
 * when empty, so a pair with both strings empty encodes to zero bytes yet still counts as one list
 * entry.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"KeyValuePair")]
    internal class KeyValuePair : IExtensible
    {
        private string _key = "";
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"key", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Key
        {
            get { return _key; }
            set { _key = value; }
        }
        private string _value = "";
        [global::ProtoBuf.ProtoMember(2, IsRequired = false, Name=@"value", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Value
        {
            get { return _value; }
            set { _value = value; }
        }
        /// <summary>
        /// Unknown fields are kept here for round-tripping.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
