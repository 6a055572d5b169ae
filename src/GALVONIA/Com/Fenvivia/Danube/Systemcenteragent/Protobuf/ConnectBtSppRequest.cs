/*
 * protobuf-net message with one optional string field, tag 1, holding the Bluetooth address for an
 * SPP connect request.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"ConnectBtSppRequest")]
    internal class ConnectBtSppRequest : IExtensible
    {
        private  string _btAddr = "";
    
        /// <summary>
        /// Tag 1 is the wire key, and the field initializer matches DefaultValue, so an address
        /// left unset is not written at all.
        /// </summary>
        [ProtoMember(1, IsRequired = false, Name = @"bt_addr", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string BtAddr
        {
            get { return _btAddr; }
            set { _btAddr = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
