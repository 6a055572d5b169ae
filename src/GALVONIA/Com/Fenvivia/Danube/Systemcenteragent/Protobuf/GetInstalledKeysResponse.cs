/*
 * Reply holding a Result in field 1 and a repeated string field 2 of key names; unknown fields are
 * kept through IExtensible.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"GetInstalledKeysResponse")]
    internal class GetInstalledKeysResponse : IExtensible
    {
        private Result _result = default(Result);
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(null)]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }
        /// <summary>
        /// Readonly with a getter only: protobuf-net fills this existing list while reading,
        /// appending one entry for each occurrence of field 2 in wire order and keeping duplicates.
        /// An empty list writes nothing.
        /// </summary>
        private readonly List<string> _keyNames = new List<string>();
        [global::ProtoBuf.ProtoMember(2, Name=@"key_names", DataFormat = global::ProtoBuf.DataFormat.Default)]
        public List<string> KeyNames
        {
            get { return _keyNames; }
        }
        /// <summary>
        /// Unknown fields, created on demand.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
