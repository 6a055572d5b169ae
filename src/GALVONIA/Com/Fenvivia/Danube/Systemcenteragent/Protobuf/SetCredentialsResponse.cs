/*
 * Protobuf reply carrying a single Result as field 1, plus any unknown fields kept so that
 * re-serializing does not drop them.
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"SetCredentialsResponse")]
    internal class SetCredentialsResponse : IExtensible
    {
        private Result _result = default(Result);
        /// <summary>
        /// Field 1 is optional; while Result equals default(Result), protobuf-net omits it, and a
        /// reader that finds no field 1 keeps the initializer.
        /// </summary>
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(null)]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }
        /// <summary>
        /// Unknown fields are stored here, created lazily by Extensible.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
