/*
 * protobuf-net message carrying one codepage string in tag 1, sent length-delimited as UTF-8.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"SetMaxEmulationCodepageRequest")]
    internal class SetMaxEmulationCodepageRequest : IExtensible
    {
        /// <summary>
        /// The initializer matches DefaultValue, so leaving the codepage untouched sends an empty
        /// message, and a missing tag reads back as that same value.
        /// </summary>
        private  string _codepage = "";
        [ProtoMember(1, IsRequired = false, Name = @"codepage", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Codepage
        {
            get { return _codepage; }
            set { _codepage = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
