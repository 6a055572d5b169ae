using System;
using System.Collections.Generic;
using System.IO;
using System.Xml;

namespace GALVONIA.WelraNor.Hermes.Resources
{
    public class KeyboardDefinition
    {
        #region KeyboardDefinition.xml tag names

        private const string XML_ROOT_TAG = "keyboardDefinition";
        private const string XML_LAYERS_TAG = "layers";
        private const string XML_LAYER_TAG = "layer";
        private const string XML_LAYER_ID_ATTRIB = "id";

        #endregion

        private string _name;
        private List<string> _layerNames = new List<string>();

        /// <summary>
        /// Constructor. Builds a KeyboardDefinition with the given name, and with the given layer names as keyboard layer names.
        /// </summary>
        /// <param name="name">Name of the KeyboardDefinition.</param>
        /// <param name="layerNames">List of keyboard layer names to show when using this KeyboardDefinition.</param>
        internal KeyboardDefinition(string name, IList<string> layerNames)
        {
            this._name = name;
            _layerNames = new List<string>(layerNames);
        }

        public string Name { get { return _name; } }

        internal IList<string> LayerNames { get { return _layerNames.AsReadOnly(); } }

        internal static KeyboardDefinition Load(FileInfo file)
        {
            XmlDocument doc = new XmlDocument();
            doc.XmlResolver = null;

            try
            {
                using (Stream stream = file.OpenRead())
                {
                    doc.Load(stream);

                    if (doc.DocumentElement.Name == XML_ROOT_TAG)
                    {

                        List<string> layerNames = new List<string>();

                        foreach (XmlNode node in doc.SelectNodes(String.Format("/{0}/{1}/{2}", XML_ROOT_TAG, XML_LAYERS_TAG, XML_LAYER_TAG)))
                        {
                            if (node.NodeType == XmlNodeType.Element)
                            {
                                XmlElement layerElem = (XmlElement)node;
                                string id = layerElem.GetAttribute(XML_LAYER_ID_ATTRIB);
                                if (String.IsNullOrEmpty(id))
                                    throw new InvalidOperationException(String.Format("In KeyboardDefinition at {0}: layer {1} does not contain a id attribute", file, layerElem));
                                layerNames.Add(id);
                            }
                        }

                        if (layerNames.Count > 0)
                            return new KeyboardDefinition(Path.GetFileNameWithoutExtension(file.Name), layerNames);
                    }
                }
            }
            catch
            {
                // if file is not XML or does not contain the expected elements,
                // if file can not be read (access error etc), 
                // or if elements in XML are empty (eg. <layerNames /> ):
                // will not add it to keyboard editor presented definitions
            }

            return null;
        }
    }
}
