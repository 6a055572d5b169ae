/*
 * A fixed frontend command made of one constant byte. RawData returns that single-byte array,
 * RawDataLength is always 1, and the command is never marked sensitive.
 */
using GALVONIA.WelraNor.Utils;
using System;
using System.Xml;
using GALVONIA.WelraNor.Serialization;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    internal class PostbackCompleteCommand : ICommand, ISerialization
    {
        const byte _postbackCompleteCmd = 0x50; // 80

        /// <summary>
        /// Set once per instance and never replaced.
        /// </summary>
        byte[] _rawData = new byte[] { _postbackCompleteCmd };

        #region ICommand Members
        public bool Sensitive
        {
            // Always false, and the setter ignores assignments.
            get { return false; }
            set { }
        }
        
        public byte[] RawData
        {
            get { return _rawData; }
            // The bytes are fixed, so replacing them throws NotSupportedException.
            set { throw new NotSupportedException(); }
        }
        
        public int RawDataLength
        {
            get { return _rawData.Length; }
        }
        
        #endregion

        #region ISerilization Members

        public bool InitFromXmlNode(XmlElement node)
        {
            throw new Exception("The method or operation is not implemented.");
        }

        public XmlElement ToXmlNode(bool bEncodeBinToBase64)
        {
            throw new Exception("The method or operation is not implemented.");
        }

        #endregion
    }
}
