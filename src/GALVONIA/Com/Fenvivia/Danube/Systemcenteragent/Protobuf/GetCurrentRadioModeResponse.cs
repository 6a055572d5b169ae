/*
 * protobuf-net message returning a Result and the current radio Mode, each optional and omitted
 * from the encoding when it holds its default value.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    [Serializable, ProtoContract(Name = @"GetCurrentRadioModeResponse")]
    internal class GetCurrentRadioModeResponse : IExtensible
    {
        private  Result _result;
        /// <summary>
        /// The initializer and DefaultValue both use Mode.OSR, so OSR is never sent and a missing
        /// tag 2 reads back as OSR; if the two drifted apart, an unsent mode would decode to a
        /// different value.
        /// </summary>
        private  Mode _currentMode = Mode.OSR;
    
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(Result))]
        public Result Result
        {
            get { return _result; }
            set { _result = value; }
        }

        [ProtoMember(2, IsRequired = false, Name = @"current_mode", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(Mode.OSR)]
        public Mode CurrentMode
        {
            get { return _currentMode; }
            set { _currentMode = value; }
        }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
