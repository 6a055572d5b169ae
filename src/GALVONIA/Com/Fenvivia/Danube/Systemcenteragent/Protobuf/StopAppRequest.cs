/*
 * protobuf-net message naming a package to stop, carried in its only field, a string at tag 1.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"StopAppRequest")]
    internal class StopAppRequest : IExtensible
    {
        /// <summary>
        /// Matches its DefaultValue, so an unset name is omitted, and a parsed message without tag
        /// 1 keeps this initial value.
        /// </summary>
        private  string _packageName = "";
    
        [ProtoMember(1, IsRequired = false, Name = @"package_name", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string PackageName
        {
            get { return _packageName; }
            set { _packageName = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
