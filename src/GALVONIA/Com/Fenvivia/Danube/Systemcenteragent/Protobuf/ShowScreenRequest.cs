/*
 * Request with a text string and a header string (fields 1 and 2) and two flags (fields 3 and 4).
 * All four are optional and left out when at their defaults, so a message with only CloseScreen
 * set to true encodes as the two bytes 0x20 0x01.
 */
using System;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"ShowScreenRequest")]
    internal class ShowScreenRequest : IExtensible
    {
        private string _text = "";
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"text", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Text
        {
            get { return _text; }
            set { _text = value; }
        }
        private string _header = "";
        [global::ProtoBuf.ProtoMember(2, IsRequired = false, Name=@"header", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Header
        {
            get { return _header; }
            set { _header = value; }
        }
        private bool _disableSpinner = default(bool);
        /// <summary>
        /// A bool is written as a varint, so true becomes key 0x18 then 0x01; false is not written,
        /// and an absent field reads as false.
        /// </summary>
        [global::ProtoBuf.ProtoMember(3, IsRequired = false, Name=@"disable_spinner", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(bool))]
        public bool DisableSpinner
        {
            get { return _disableSpinner; }
            set { _disableSpinner = value; }
        }
        private bool _closeScreen = default(bool);
        /// <summary>
        /// The same bool rules apply at tag 4.
        /// </summary>
        [global::ProtoBuf.ProtoMember(4, IsRequired = false, Name=@"close_screen", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue(default(bool))]
        public bool CloseScreen
        {
            get { return _closeScreen; }
            set { _closeScreen = value; }
        }
        /// <summary>
        /// Unknown fields are kept here for round-tripping.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
