/*
 * Describes the layout of one list record: a height, an optional name and style, and an ordered
 * list of cell templates. Three more cell lists are kept for selected, zero-value and
 * zero-value-selected states. It is built from arguments or from a recordTemplate XML element, and
 * Save writes height, name, style and the main cell list back in the same form. SaveState writes
 * one state element with yes/no flags and its own cell list. Equality compares all four lists cell
 * by cell, using CellTemplate value equality.
 */
using System;
using System.Text;
using System.Collections.Generic;
using System.Xml;
using GALVONIA.WelraNor.Hermes.Forms;

namespace GALVONIA.WelraNor.Hermes.Data
{
    class RecordTemplate
    {
        private const string XML_TAG = "recordTemplate";
        private const string XML_HEIGHT_ATTR = "height";
        private const string XML_NAME_ATTR = "name";
        private const string XML_STYLE_ATTR = "style";
        private const string XML_TAG_CELL_TEMPLATES = "cellTemplates";
        private const string XML_TAG_STATE = "state";
        private const string XML_SELECTED_ATTR = "selected";
        private const string XML_ZERO_VALUE_ATTR = "zerovalue";

        public const string DefaultName = "Default";
        string _name;
        string _style;
        int _height = 20;
        
        /// <summary>
        /// One entry per cell in display order; the three lists below start empty and are reached
        /// through their internal properties.
        /// </summary>
        IList<CellTemplate> _cellTemplates = new System.Collections.Generic.List<CellTemplate>(6);
        IList<CellTemplate> _cellTemplatesZeroValue = new System.Collections.Generic.List<CellTemplate>();
        IList<CellTemplate> _cellTemplatesSelected = new System.Collections.Generic.List<CellTemplate>();
        IList<CellTemplate> _cellTemplatesZeroValueSelected = new System.Collections.Generic.List<CellTemplate>();

        /// <summary>
        /// Keeps the caller's list object itself, so later changes to that list show in this
        /// template; name and style stay null.
        /// </summary>
        internal RecordTemplate(int height, IList<CellTemplate> cellTemplates)
        {
            _height = height;
            _cellTemplates = cellTemplates;
        }
        /// <summary>
        /// Like the two-argument constructor, plus name and style; the three state lists stay
        /// empty.
        /// </summary>
        internal RecordTemplate(string name, int height, string style, IList<CellTemplate> cellTemplates)
        {
            _name = name;
            _height = height;
            _style = style;
            _cellTemplates = cellTemplates;
            _cellTemplatesSelected.Clear();
            _cellTemplatesZeroValue.Clear();
            _cellTemplatesZeroValueSelected.Clear();
        }

        /// <summary>
        /// Reads only height, name, style and the main cell list; the state lists stay empty.
        /// </summary>
        internal RecordTemplate(XmlElement node)
        {
            if (node.Name != XML_TAG)
            {
                throw new FormatException("A RecordTemplate can only be built based on a recordTemplate node.");
            }

            // Height is required; name and style are optional and become null when absent, and
            // Save then leaves them out.
            XmlAttribute heightAttr = node.Attributes[XML_HEIGHT_ATTR];
            if (heightAttr == null)
            {
                throw new FormatException();
            }

            XmlAttribute templateNameAttr = node.Attributes[XML_NAME_ATTR];
            if (templateNameAttr != null)
                _name = templateNameAttr.Value;
            else
                _name = null;

            XmlAttribute templateStyleAttr = node.Attributes[XML_STYLE_ATTR];
            if (templateStyleAttr != null)
                _style = templateStyleAttr.Value;
            else
                _style = null;

            _height = int.Parse(heightAttr.Value);
            // Clears the list made by the field initialiser, so it holds only cells read from this
            // node.
            _cellTemplates.Clear();
            // GetElementsByTagName searches all descendants, so the loop keeps the first
            // cellTemplates element that is a direct child of this node and skips nested ones.
            XmlNodeList cTemplates = node.GetElementsByTagName(XML_TAG_CELL_TEMPLATES);
            XmlElement cTemplate = null;
            foreach (XmlNode testNode in cTemplates)
            {
                if (testNode.ParentNode.Equals(node))
                {
                    cTemplate = (XmlElement)testNode;
                    break;
                }
            }
            if (cTemplate == null)
            {
                throw new FormatException();
            }
            // Every descendant named cellTemplate under that element becomes a CellTemplate in
            // document order; a malformed entry throws from the CellTemplate constructor and
            // aborts the whole record.
            foreach (XmlNode cellTemplateNode in cTemplate.GetElementsByTagName("cellTemplate"))
            {
                CellTemplate cTemp = new CellTemplate(cellTemplateNode);
                _cellTemplates.Add(cTemp);
            }
        }
        /// <summary>
        /// Writes height, then name and style only when non-empty, then a cellTemplates child
        /// holding the main list; the state lists are not part of this element.
        /// </summary>
        internal XmlElement Save(XmlDocument xDoc)
        {
            XmlElement xEle = xDoc.CreateElement(XML_TAG);
            XmlAttribute heightAttr = xDoc.CreateAttribute(XML_HEIGHT_ATTR);
            heightAttr.Value = _height.ToString();
            xEle.Attributes.Append(heightAttr);

            // Null and empty names are both left out, so an empty name reads back as null.
            if (!string.IsNullOrEmpty(_name))
            {
                XmlAttribute templateName = xDoc.CreateAttribute(XML_NAME_ATTR);
                templateName.Value = _name;
                xEle.Attributes.Append(templateName);
            }

            if (!string.IsNullOrEmpty(_style))
            {
                XmlAttribute templateStyle = xDoc.CreateAttribute(XML_STYLE_ATTR);
                templateStyle.Value = _style;
                xEle.Attributes.Append(templateStyle);
            }
            
            XmlElement cellTemplates = xDoc.CreateElement(XML_TAG_CELL_TEMPLATES);
            foreach (CellTemplate cTemplate in _cellTemplates)
            {
                cellTemplates.AppendChild(cTemplate.Save(xDoc));
            }
            xEle.AppendChild(cellTemplates);

            return xEle;
        }

        /// <summary>
        /// Builds a state element whose selected and zerovalue attributes come from
        /// RecordDefinition.CreateYesNo, with the given cells saved under a cellTemplates child in
        /// the same format as Save.
        /// </summary>
        private XmlNode SaveState(XmlDocument xDoc, IList<CellTemplate> cellTemplates, bool selected, bool zeroValue)
        {
            XmlElement retNode = xDoc.CreateElement(XML_TAG_STATE);
            XmlAttribute selectedAttr = xDoc.CreateAttribute(XML_SELECTED_ATTR);
            selectedAttr.Value = RecordDefinition.CreateYesNo(selected);
            retNode.Attributes.Append(selectedAttr);
            XmlAttribute zeroValueAttr = xDoc.CreateAttribute(XML_ZERO_VALUE_ATTR);
            zeroValueAttr.Value = RecordDefinition.CreateYesNo(zeroValue);
            retNode.Attributes.Append(zeroValueAttr);

            XmlNode cellTemplatesNode = xDoc.CreateElement(XML_TAG_CELL_TEMPLATES);
            foreach (CellTemplate cTemp in cellTemplates)
            {
                cellTemplatesNode.AppendChild(cTemp.Save(xDoc));
            }
            retNode.AppendChild(cellTemplatesNode);

            return retNode;
        }

        public int Height
        {
            get { return _height; }
        }

        internal IList<CellTemplate> CellTemplates
        {
            get { return  _cellTemplates; }
        }

        internal IList<CellTemplate> CellTemplatesSelected
        {
            get { return _cellTemplatesSelected; }
        }

        internal IList<CellTemplate> CellTemplatesZeroValue
        {
            get { return _cellTemplatesZeroValue; }
        }

        internal IList<CellTemplate> CellTemplatesZeroValueSelected
        {
            get { return _cellTemplatesZeroValueSelected; }
        }

        public string Name
        {
            get { return _name; }
        }

        public string Style
        {
            get { return _style; }
        }

        /// <summary>
        /// Null handling matches CellTemplate; otherwise height, name and style must match, then
        /// each of the four lists must have the same length and equal cells at every index.
        /// </summary>
        public static bool operator ==(RecordTemplate template1, RecordTemplate template2)
        {
            if (object.ReferenceEquals(template1, template2))
                return true;
            if (object.ReferenceEquals(template1, null) || object.ReferenceEquals(template2, null))
                return false;

            // String == compares by ordinal value, so names that differ only in case are unequal,
            // and two null names count as equal.
            if (template1._height != template2._height ||
                template1._name != template2._name ||
                template1._style != template2._style)
                return false;

            if (template1._cellTemplates.Count != template2._cellTemplates.Count)
            {
                return false;
            }
            for (int i = 0; i < template1._cellTemplates.Count; i++)
            {
                if (template1._cellTemplates[i] != template2._cellTemplates[i])
                {
                    return false;
                }
            }
            if (template1._cellTemplatesSelected.Count != template2._cellTemplatesSelected.Count)
            {
                return false;
            }
            for (int i = 0; i < template1._cellTemplatesSelected.Count; i++)
            {
                if (template1._cellTemplatesSelected[i] != template2._cellTemplatesSelected[i])
                {
                    return false;
                }
            }
            if (template1._cellTemplatesZeroValue.Count != template2._cellTemplatesZeroValue.Count)
            {
                return false;
            }
            for (int i = 0; i < template1._cellTemplatesZeroValue.Count; i++)
            {
                if (template1._cellTemplatesZeroValue[i] != template2._cellTemplatesZeroValue[i])
                {
                    return false;
                }
            }
            if (template1._cellTemplatesZeroValueSelected.Count != template2._cellTemplatesZeroValueSelected.Count)
            {
                return false;
            }
            for (int i = 0; i < template1._cellTemplatesZeroValueSelected.Count; i++)
            {
                if (template1._cellTemplatesZeroValueSelected[i] != template2._cellTemplatesZeroValueSelected[i])
                {
                    return false;
                }
            }

            return true;
        }

        public static bool operator !=(RecordTemplate template1, RecordTemplate template2)
        {
            return !(template1 == template2);
        }

        public override bool Equals(object obj)
        {
            if (!(obj is RecordTemplate))
                return false;

            return (this == (RecordTemplate)obj);
        }

        /// <summary>
        /// Mixes height, name and main cell hashes; leaving out style and the state lists still
        /// gives equal templates equal hashes.
        /// </summary>
        public override int GetHashCode()
        {
            int result = _height.GetHashCode()
                       + (_name == null ? 0 : _name.GetHashCode());

            foreach (CellTemplate cTemplate in _cellTemplates)
            {
                // Shifts left by 2 and ORs in the top two bits before XOR with the next cell hash;
                // for example, 0x40000001 becomes 0x00000005 before the XOR.
                result = ((result << 2) | (result >> 30)) ^ cTemplate.GetHashCode();
            }

            return result;          
        }

        /// <summary>
        /// Cells in each list are joined with no separator, each in CellTemplate's braced form.
        /// </summary>
        public override string ToString()
        {
            StringBuilder strBld = new StringBuilder();

            strBld.Append("{ Height: ");
            strBld.Append(_height);
            strBld.Append(", Name: ");
            strBld.Append(_name);
            strBld.Append(", Style: ");
            strBld.Append(_style);
            strBld.Append(", CellTemplates: {");
            for (int i = 0; i < _cellTemplates.Count; i++)
                strBld.Append(_cellTemplates[i]);
            strBld.Append("} Selected: {");
            for (int i = 0; i < _cellTemplatesSelected.Count; i++)
                strBld.Append(_cellTemplatesSelected[i]);
            strBld.Append("} ZeroValue: {");
            for (int i = 0; i < _cellTemplatesZeroValue.Count; i++)
                strBld.Append(_cellTemplatesZeroValue[i]);
            strBld.Append("} ZeroValueSelected: {");
            for (int i = 0; i < _cellTemplatesZeroValueSelected.Count; i++)
                strBld.Append(_cellTemplatesZeroValueSelected[i]);
            strBld.Append("}}");

            return strBld.ToString();
        }
    }
}
