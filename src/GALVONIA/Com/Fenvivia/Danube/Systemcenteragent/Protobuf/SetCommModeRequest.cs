/*
 * protobuf-net message requesting a CommMode, held in tag 1 and written as a varint of the enum's
 * value.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"SetCommModeRequest")]
    internal class SetCommModeRequest : IExtensible
    {
        /// <summary>
        /// Starts at CommMode.NONE, the same value as its DefaultValue, so NONE is never sent and a
        /// missing tag reads back as NONE.
        /// </summary>
        private  CommMode _mode = CommMode.NONE;
    
        [ProtoMember(1, IsRequired = false, Name = @"mode", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(CommMode.NONE)]
        public CommMode Mode
        {
            get { return _mode; }
            set { _mode = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
