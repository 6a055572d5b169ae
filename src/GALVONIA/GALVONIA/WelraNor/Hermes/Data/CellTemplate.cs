/*
 * Describes one cell of a list record: width with its unit, widget type, style name and a gestures
 * flag. It can be read from and written to a cellTemplate XML element in matching formats, so a
 * saved element reads back into an equal template. Equality, hashing and text output compare and
 * show the stored values. A static table decides which widget types may display which cell types.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.Xml;
using GALVONIA.WelraNor.Hermes.Forms;

namespace GALVONIA.WelraNor.Hermes.Data
{
    internal class CellTemplate
    {
        internal const string XML_TAG = "cellTemplate";
        private const string XML_WIDTH_ATTR = "width";
        private const string XML_WIDGET_TYPE_ATTR = "widgettype";
        private const string XML_WIDGET_STYLE_ATTR = "widgetstyle";
        private const string XML_GESTURES_ATTR = "gestures";
        private const string TAGAPPENDIX_PERCENT = "%";
        private const string TAGAPPENDIX_PIXELS = "";

        /// <summary>
        /// Both constructors assign every field, so these initial values are always replaced before
        /// use.
        /// </summary>
        private int _width = 100;
        private UnitType _withType = UnitType.PERCENT;
        private ListWidgetType _type;
        private string _style = "List";
        private bool _areGesturesEnabled = false;
        
        
        /// <summary>
        /// Stores the arguments unchanged; width is interpreted in the given unit.
        /// </summary>
        internal CellTemplate(int width, UnitType widthUnit, ListWidgetType type, string style, bool enableGestures)
        {
            _width = width;
            _withType = widthUnit;
            _type = type;
            _style = style;
            _areGesturesEnabled = enableGestures;
        }

        /// <summary>
        /// The width, widgettype and widgetstyle attributes are required, and a missing one raises
        /// a FormatException without a message; gestures is optional and defaults to false.
        /// </summary>
        internal CellTemplate(XmlNode node)
        {
            if (node.Name != XML_TAG)
            {
                throw new FormatException("A CellTemplate can only be built based on a cellTemplate node.");
            }

            XmlAttribute widthAttr = node.Attributes[XML_WIDTH_ATTR];
            if (widthAttr == null)
            {
                throw new FormatException();
            }
            XmlAttribute widgetTypeAttr = node.Attributes[XML_WIDGET_TYPE_ATTR];
            if (widgetTypeAttr == null)
            {
                throw new FormatException();
            }
            XmlAttribute widgetStyleAttr = node.Attributes[XML_WIDGET_STYLE_ATTR];
            if (widgetStyleAttr == null)
            {
                throw new FormatException();
            }
            XmlAttribute gesturesAttr = node.Attributes[XML_GESTURES_ATTR];

            // A trailing percent sign selects percent units and is cut off before parsing, so
            // "50%" gives 50 percent while "120" gives 120 pixels; int.Parse throws on text such
            // as "50px".
            if (widthAttr.Value.EndsWith(TAGAPPENDIX_PERCENT))
            {
                _withType = UnitType.PERCENT;
                _width = int.Parse(widthAttr.Value.Substring(0, widthAttr.Value.Length-1));
            }
            else {
                _withType = UnitType.PIXEL;
                _width = int.Parse(widthAttr.Value);
            }

            // Enum.Parse with ignoreCase true accepts the widget type name in any letter case;
            // unknown names throw ArgumentException.
            _type = (ListWidgetType)Enum.Parse(typeof(ListWidgetType), widgetTypeAttr.Value, true);
            _style = widgetStyleAttr.Value;

            if (gesturesAttr != null)
            {
                // Only the RecordDefinition yes and no constants are accepted; any other text
                // throws a FormatException naming the node and the attribute.
                switch (gesturesAttr.Value)
                {
                    case RecordDefinition.XML_YES:
                        _areGesturesEnabled = true;
                        break;
                    case RecordDefinition.XML_NO:
                        _areGesturesEnabled = false;
                        break;
                    default:
                        throw new FormatException(string.Format("Node {0} contains invalid value for the {1} attribute: \"{2}\"\nonly \"yes\" or \"no\" are allowed", node.Name, XML_GESTURES_ATTR, gesturesAttr.Value));
                }
            }
            else
            {
                _areGesturesEnabled = false;
            }
        }

        /// <summary>
        /// Writes the same attribute names and formats that the XML constructor reads.
        /// </summary>
        internal XmlElement Save(XmlDocument xDoc)
        {
            XmlElement xEle = xDoc.CreateElement(XML_TAG);
            
            XmlAttribute width = xDoc.CreateAttribute(XML_WIDTH_ATTR);
            // Percent widths get the "%" suffix and pixel widths none, matching the suffix test in
            // the XML constructor.
            width.Value = _width.ToString() + (WithUnit == UnitType.PERCENT ? TAGAPPENDIX_PERCENT : TAGAPPENDIX_PIXELS);
            xEle.Attributes.Append(width);

            XmlAttribute widgetType = xDoc.CreateAttribute(XML_WIDGET_TYPE_ATTR);
            widgetType.Value = _type.ToString();
            xEle.Attributes.Append(widgetType);

            XmlAttribute widgetStyle = xDoc.CreateAttribute(XML_WIDGET_STYLE_ATTR);
            widgetStyle.Value = _style;
            xEle.Attributes.Append(widgetStyle);

            // The gestures attribute is written only when enabled; on reading, its absence means
            // false, so both states survive a round trip.
            if (_areGesturesEnabled == true)
            {
                XmlAttribute gestures = xDoc.CreateAttribute(XML_GESTURES_ATTR);
                gestures.Value = RecordDefinition.XML_YES;
                xEle.Attributes.Append(gestures);
            }

            return xEle;
        }

        public int Width
        {
            get { return _width; }
        }

        public UnitType WithUnit
        {
            get { return _withType; }
        }

        public ListWidgetType Type
        {
            get { return _type; }
        }

        public string Style
        {
            get { return _style; }
        }

        public bool AreGesturesEnabled
        {
            get { return _areGesturesEnabled; }
        }

        /// <summary>
        /// Value equality: the same reference, or both null, gives true; exactly one null gives
        /// false; otherwise all five fields must match.
        /// </summary>
        public static bool operator ==(CellTemplate template1, CellTemplate template2)
        {
            if (object.ReferenceEquals(template1, template2))
                return true;
            if (object.ReferenceEquals(template1, null) || object.ReferenceEquals(template2, null))
                return false;

            return (template1._style == template2._style
                && template1._type == template2._type
                && template1._width == template2._width
                && template1._withType == template2._withType
                && template1._areGesturesEnabled == template2._areGesturesEnabled);
        }

        public static bool operator !=(CellTemplate template1, CellTemplate template2)
        {
            return !(template1 == template2);
        }

        public override bool Equals(object obj)
        {
            if (!(obj is CellTemplate))
                return false;

            return (this == (CellTemplate)obj);
        }

        public override int GetHashCode()
        {
            // Sums the hashes of style, type, width and unit; leaving out the gestures flag still
            // gives equal templates equal hashes.
            return _style.GetHashCode() + _type.GetHashCode() + _width.GetHashCode() + _withType.GetHashCode();
        }

        public override string ToString()
        {
            StringBuilder strBld = new StringBuilder();
            strBld.Append("{Style: ");
            strBld.Append(_style);
            strBld.Append(", Type: ");
            strBld.Append(_type);
            strBld.Append(", Width: ");
            strBld.Append(_width);
            strBld.Append(", WidthType: ");
            strBld.Append(_withType);
            strBld.Append(", GesturesEnabled: ");
            strBld.Append(_areGesturesEnabled.ToString());
            strBld.Append("}");

            return strBld.ToString();
        }

        /// <summary>
        /// Determines whether 2 given ListWidgetType and CellType values are compatible.
        /// </summary>
        /// <param name="widgetType">widget-type to check compatibility for with the given celltype.</param>
        /// <param name="cellType">cell-type to check compatibility for.</param>
        /// <returns>true if compatible; false otherwise.</returns>
        internal static bool IsCompatibleWith(ListWidgetType widgetType, CellType cellType)
        {
            // Image cells need an ImageButton; Rawtext, TextOrId and Word cells take a TextBox or
            // DoubleRegionButton; RecordSetView cells take only a TextBox.
            switch (cellType)
            {
                case CellType.Image:
                    if (widgetType == ListWidgetType.ImageButton)
                        return true;
                    break;
                case CellType.Rawtext:
                    if (widgetType == ListWidgetType.TextBox ||
                        widgetType == ListWidgetType.DoubleRegionButton)
                        return true;
                    break;
                case CellType.TextOrId:
                    if (widgetType == ListWidgetType.TextBox ||
                        widgetType == ListWidgetType.DoubleRegionButton)
                        return true;
                    break;
                case CellType.Word:
                    if (widgetType == ListWidgetType.TextBox ||
                        widgetType == ListWidgetType.DoubleRegionButton)
                        return true;
                    break;
                case CellType.RecordSetView:
                    if (widgetType == ListWidgetType.TextBox)
                        return true;
                    break;
            }

            // Any cell type not listed, and any unlisted pairing, ends here as incompatible; Word
            // with ImageButton, for example, returns false.
            return false;
        }

        /// <summary>
        /// Checks whether the given type is compatible with this template.
        /// </summary>
        /// <param name="cellType"></param>
        /// <returns></returns>
        internal bool IsCompatibleWith(CellType cellType)
        {
            // Applies the static table to this template's own widget type.
            return IsCompatibleWith(this._type, cellType);
        }
    }
}
