/*
 * protobuf-net reply holding just a Result in tag 1, which is dropped from the encoding when it is
 * zero.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"SetDateTimeResponse")]
    internal class SetDateTimeResponse : IExtensible
    {
        private  Result _result;
    
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(Result))]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }
        /// <summary>
        /// Reachable only through an IExtensible cast, because the member is implemented
        /// explicitly.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
