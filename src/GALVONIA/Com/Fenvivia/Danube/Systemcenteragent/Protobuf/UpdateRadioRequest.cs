/*
 * Request carrying one Mode value as field 1, plus any unknown fields.
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"UpdateRadioRequest")]
    internal class UpdateRadioRequest : IExtensible
    {
        /// <summary>
        /// Starts at Mode.OSR, which is also the DefaultValue: protobuf-net writes nothing for OSR,
        /// and a reader that finds no field 1 keeps OSR, so the value still round-trips. Other
        /// values go out as a varint.
        /// </summary>
        private Mode _mode = Mode.OSR;
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"mode", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(Mode.OSR)]
        public Mode Mode
        {
            get { return _mode; }
            set { _mode = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
