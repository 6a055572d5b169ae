/*
 * Holds one record definition (an id, a name, a comment, cell definitions wrapped in a
 * RecordDataDefinition and an ordered list of record templates) and reads or writes it as an XML
 * file named after the id. Read loads the file and builds cells and templates from their XML
 * elements, then checks that at most one cell is a RecordSetView, that gesture targets point at
 * Word cells and that template list sizes match the cell count. The list constructor checks
 * templates against cell types instead. Save writes the same layout Read expects, and the equality
 * operators and GetHashCode cover every field, with templates taken in order.
 */
using System;
using System.Collections.Generic;
using System.Xml;
using System.IO;
using System.Windows.Forms;
using System.Text;
using System.Globalization;

namespace GALVONIA.WelraNor.Hermes.Data
{
    public sealed class RecordDefinition
    {
        /// <summary>
        /// Matching is exact and case-sensitive, so "Yes" or "YES" makes ParseYesNo throw.
        /// </summary>
        internal const string XML_YES = "yes";
        internal const string XML_NO = "no";
        private const string XML_TAG = "recordDefinition";
        private const string XML_VERSION_ATTR = "version";
        private const string XML_NAME_ATTR = "name";
        private const string XML_CURRENT_VERSION = "1";
        
        private const string elementRecordComment = "comment";
        private const string elementCellDefinitions = "cellDefinitions";
        private const string elementRecordTemplates = "recordTemplates";

        private RecordDataDefinition _dataDefinition;
        private int _id;
        /// <summary>
        /// The path constructor and the id-only constructor keep this empty list; Read adds to it.
        /// The list constructor replaces it with the caller's list.
        /// </summary>
        private IList<RecordTemplate> _recordTemplates = new System.Collections.Generic.List<RecordTemplate>(6);
        private string _name = string.Empty;
        private string _comment = string.Empty;

        /// <summary>
        /// A null value matches no case and so also throws FormatException.
        /// </summary>
        internal static bool ParseYesNo(string value)
        {
            bool bReturn = false;

            switch (value)
            {
                case XML_YES:
                    bReturn = true;
                    break;
                case XML_NO:
                    bReturn = false;
                    break;
                default:
                    throw new FormatException("Only yes or no are allowed!");
            }

            return bReturn;
        }

        internal static string CreateYesNo(bool value)
        {
            if (value)
                return XML_YES;

            return XML_NO;
        }


        /// <summary>
        /// Builds a new RecordDefinition based on an existing file in the given path.
        /// </summary>
        /// <param name="path">path to read from.</param>
        internal RecordDefinition(string path)
        {
            Read(path);
        }

        /// <summary>
        /// Builds a new RecordDefinition with the given id.
        /// </summary>
        /// <param name="id">Id of the new RecordDefinition.</param>
        internal RecordDefinition(int id, string name, string comment,
                                                 IList<CellDefinition> cellDefinitions,
                                                 IList<RecordTemplate> recordTemplates)
        {
            _id = id;
            _name = name;
            _comment = comment;
            _dataDefinition = new RecordDataDefinition(cellDefinitions);
            // The caller's template list is stored as given, so later changes to it through the
            // caller or RecordTemplates are not re-verified.
            _recordTemplates = recordTemplates;

            VerifyCellTypes(_dataDefinition);
            // Throws before construction completes when any template fails VerifyTemplate.
            VerifyTemplates(_dataDefinition, _recordTemplates);
        }

        private void VerifyCellTypes(RecordDataDefinition dataDefinition)
        {
        }

        private void VerifyTemplates(RecordDataDefinition dataDefinition, IList<RecordTemplate> templates)
        {
            foreach (RecordTemplate templat in templates)
            {
                VerifyTemplate(dataDefinition, templat);
            }
        }

        /// <summary>
        /// A template is accepted only if it has exactly one cell template per cell and each cell
        /// template IsCompatibleWith the cell type at the same index. With 3 cells and 2 cell
        /// templates it fails at the count check; otherwise the loop stops at the first mismatch.
        /// </summary>
        private void VerifyTemplate(RecordDataDefinition dataDefinition, RecordTemplate template)
        {
            bool preconditionFailed = false;

            if (dataDefinition.Cells.Count != template.CellTemplates.Count)
            {
                preconditionFailed = true;
            }
            else
            {

                for (int i = 0; i < dataDefinition.Cells.Count; i++)
                {
                    if (!(template.CellTemplates[i].IsCompatibleWith(dataDefinition.Cells[i].Type)))
                    {
                        preconditionFailed = true;
                        break;
                    }
                }
            }

            if (preconditionFailed)
                throw new InvalidOperationException(string.Format("RecordTemplate {0} is not compatible with RecordDataDefinition {1} in RecordDefinition {2}", template, dataDefinition, this));
        }

        /// <summary>
        /// Builds a new RecordDefinition with the given id, no cells and no record templates.
        /// </summary>
        /// <param name="id">Id of the new RecordDefinition.</param>
        internal RecordDefinition(int id)
        {
            // Name and comment keep their string.Empty initial values, and the template list stays
            // empty.
            _id = id;
            _dataDefinition = new RecordDataDefinition(new List<CellDefinition>());
        }

        private void Read(string path)
        {
            if (!File.Exists(path))
            {
                throw new Exception("The file " + path + " is not available.");
            }
            FileInfo info = new FileInfo(path);
            // The whole file name, extension included, must be at most four characters; "00A3"
            // passes and parses as hex 163, while "00A3.xml" is rejected.
            if (info.Name.Length > 4)
            {
                throw new FormatException("The filename of RecordDefinition can only have 4 digits which represent a hexadecimal value.");
            }
            // A name that is not hexadecimal makes int.Parse throw FormatException.
            _id = int.Parse(info.Name, NumberStyles.HexNumber);
            XmlDocument xDoc = new XmlDocument();
            xDoc.Load(path);
            XmlNode recordDef = xDoc.DocumentElement;
            if (recordDef.Name != XML_TAG)
            {
                throw new FormatException("A RecordDefinition can only be built based on a recordDefinition node.");
            }
            XmlAttribute verAttr = recordDef.Attributes[XML_VERSION_ATTR];
            if (verAttr == null)
            {
                throw new FormatException();
            }
            // Only the exact string "1" is accepted; any other version throws.
            if (verAttr.Value != XML_CURRENT_VERSION)
            {
                throw new Exception("Ony RecordDefinitions with version " + XML_CURRENT_VERSION + " are allowed.");
            }
            XmlAttribute recordNameAttr = recordDef.Attributes[XML_NAME_ATTR];

            // A missing name attribute leaves the name null rather than empty; Save omits the
            // attribute for both, so a definition saved with an empty name reads back with a null
            // one, and == treats them as different.
            if (recordNameAttr != null)
                 _name = recordNameAttr.Value;
            else
                _name = null;

            // GetElementsByTagName searches all descendants, so this takes the first "comment"
            // element at any depth; with none, the comment stays string.Empty.
            XmlNodeList commentElements = xDoc.DocumentElement.GetElementsByTagName(elementRecordComment);

            if (commentElements.Count > 0)
                _comment = commentElements[0].InnerText;

            // The indexer yields null when an element is absent, so both cellDefinitions and
            // recordTemplates must be present for the loops below to run.
            XmlNode xCells = xDoc.DocumentElement.GetElementsByTagName(elementCellDefinitions)[0];
            XmlNode xTemplates = xDoc.DocumentElement.GetElementsByTagName(elementRecordTemplates)[0];

            int numberOfRecordSetView = 0;
            List<CellDefinition> cdefs = new List<CellDefinition>();
            // Only element children become cells, skipping whitespace, comments and text nodes;
            // document order sets each cell's index.
            foreach (XmlNode xChildNode in xCells.ChildNodes)
            {
                if (xChildNode is XmlElement)
                {
                    CellDefinition cDef = new CellDefinition((XmlElement)xChildNode);
                    if (cDef.Type == CellType.RecordSetView)
                    {
                        numberOfRecordSetView++;
                    }
                    cdefs.Add(cDef);
                }
            }
            // Two or more RecordSetView cells throw; the count runs over all cells before the
            // check.
            if (numberOfRecordSetView > 1)
            {
                throw new FormatException("Cannot have more than 1 RecordSetView-cell in a RecordDefinition!");
            }
            // The data definition is built before gestures are checked, because gesture targets
            // are validated against its Cells.
            _dataDefinition = new RecordDataDefinition(cdefs);

            foreach (XmlNode xChildNode in xTemplates.ChildNodes)
            {
                if (xChildNode is XmlElement)
                {
                    RecordTemplate rTemplate = new RecordTemplate((XmlElement)xChildNode);
                    _recordTemplates.Add(rTemplate);
                }
            }
            // check cell gestures
            foreach (CellDefinition recordDefinition in _dataDefinition.Cells)
            {
                foreach (KeyValuePair<Forms.GestureType, CellDefinition.GestureAction> gesturePair in recordDefinition.GestureActions)
                {
                    // For each gesture, a Left or Right action that exists and NeedsCellIndex must
                    // point to an index from 0 to Cells.Count - 1 whose cell is of type Word. With
                    // 4 cells, a CellIndex of 4 throws, as does an index pointing to a non-Word
                    // cell.
                    if ((gesturePair.Value[CellDefinition.RegionType.Left] != null && gesturePair.Value[CellDefinition.RegionType.Left].NeedsCellIndex
                        && (gesturePair.Value[CellDefinition.RegionType.Left].CellIndex < 0 
                        || gesturePair.Value[CellDefinition.RegionType.Left].CellIndex >= _dataDefinition.Cells.Count 
                        || _dataDefinition.Cells[gesturePair.Value[CellDefinition.RegionType.Left].CellIndex].Type != CellType.Word))
                        || (gesturePair.Value[CellDefinition.RegionType.Right] != null && gesturePair.Value[CellDefinition.RegionType.Right].NeedsCellIndex
                       && (gesturePair.Value[CellDefinition.RegionType.Right].CellIndex < 0
                       || gesturePair.Value[CellDefinition.RegionType.Right].CellIndex >= _dataDefinition.Cells.Count
                       || _dataDefinition.Cells[gesturePair.Value[CellDefinition.RegionType.Right].CellIndex].Type != CellType.Word)))
                    {
                        throw new FormatException("Found a target-cell-index either beyond the range of cells or to a cell which is not type Word!");
                    }
                }
            }
            // check templates
            foreach (RecordTemplate template in _recordTemplates)
            {
                // Every template needs one cell template per cell; the Selected, ZeroValue and
                // ZeroValueSelected lists may be empty, and otherwise must also match the count.
                // With 5 cells, an empty Selected list passes but one of 3 throws.
                if (template.CellTemplates.Count != _dataDefinition.Cells.Count
                    || (template.CellTemplatesSelected.Count > 0 && template.CellTemplatesSelected.Count != _dataDefinition.Cells.Count)
                    || (template.CellTemplatesZeroValue.Count > 0 && template.CellTemplatesZeroValue.Count != _dataDefinition.Cells.Count)
                    || (template.CellTemplatesZeroValueSelected.Count > 0 && template.CellTemplatesZeroValueSelected.Count != _dataDefinition.Cells.Count))
                {
                    throw new FormatException("Different number of cell-definitions and cell-templates!");
                }
            }

        }
        /// <summary>
        /// Writes the same layout that Read parses, to a file named by FileName with no extension,
        /// so a saved definition can be read back by the path constructor.
        /// </summary>
        internal void Save(string pathDir)
        {
            if (!Directory.Exists(pathDir))
            {
                throw new Exception("The directory " + pathDir + " doesn't exist.");
            }

            string documentPath = Path.Combine(pathDir, FileName);
            // Marks whether the target file may already have been deleted or partly written, so
            // the catch block only removes it in that case.
            bool fileTouched = false;
            try
            {
                XmlDocument xDoc = new XmlDocument();
                
                // Document element
                XmlElement recordDef = xDoc.CreateElement(XML_TAG);
                XmlAttribute version = xDoc.CreateAttribute(XML_VERSION_ATTR);
                version.Value = XML_CURRENT_VERSION;
                recordDef.Attributes.Append(version);
                // The name attribute is written only when the name is non-empty.
                if (!string.IsNullOrEmpty(_name))
                {
                    XmlAttribute recordName = xDoc.CreateAttribute(XML_NAME_ATTR);
                    recordName.Value = _name;
                    recordDef.Attributes.Append(recordName);   
                }
                xDoc.AppendChild(recordDef);

                XmlElement recordComment = xDoc.CreateElement(elementRecordComment);
                recordComment.InnerText = _comment;
                xDoc.DocumentElement.AppendChild(recordComment);

                // Cell-definitions
                XmlElement cellDefinitions = xDoc.CreateElement(elementCellDefinitions);
                // Cells and templates are written in list order, which Read relies on to restore
                // cell indices and template order.
                foreach (CellDefinition cellDefinition in _dataDefinition.Cells)
                {
                    cellDefinitions.AppendChild(cellDefinition.Save(xDoc));
                }
                xDoc.DocumentElement.AppendChild(cellDefinitions);

                // Templates
                XmlElement recordTemplates = xDoc.CreateElement(elementRecordTemplates);
                foreach (RecordTemplate template in _recordTemplates)
                {
                    recordTemplates.AppendChild(template.Save(xDoc));
                }
                xDoc.DocumentElement.AppendChild(recordTemplates);
                
                XmlDeclaration xmldecl = xDoc.CreateXmlDeclaration("1.0", "utf-8", string.Empty);

                // Inserting before the root makes the declaration the first node of the document.
                xDoc.InsertBefore(xmldecl, recordDef);
                fileTouched = true;

                // Any existing file is deleted before saving so the new document replaces it.
                if (File.Exists(documentPath))
                {
                    File.Delete(documentPath);
                }
                xDoc.Save(documentPath);
            }
            catch (Exception ex)
            {
                // Errors are shown to the user and not rethrown, so callers cannot tell that Save
                // failed. A failure while building the document leaves an existing file untouched;
                // a failure during delete or save removes whatever is at the path.
                MessageBox.Show(ex.Message);
                if (fileTouched)
                    File.Delete(documentPath);
            }

        }
        internal int ID
        {
            get { return _id; }
        }
        internal string FileName
        {
            // Four uppercase hex digits, padded with zeros: id 163 gives "00A3", the same name
            // Read parses back.
            get { return ID.ToString("X4"); }
        }

        public string Name
        {
            get { return _name; }
            internal set { _name = value; }
        }

        public System.Collections.Generic.IList<string> TemplateNames
        {
            get 
            {
                // Builds a new read-only snapshot on each call, listing names in template order,
                // duplicates included.
                System.Collections.Generic.List<string> templateNames = new System.Collections.Generic.List<string>(_recordTemplates.Count);
                foreach (RecordTemplate template in _recordTemplates)
                {
                    templateNames.Add(template.Name);
                }
                return templateNames.AsReadOnly();
            }
        }

        internal string Comment
        {
            get { return _comment; }
            set { _comment = value; }
        }

        /// <summary>
        /// Gives callers the data definition's Cells collection, which Save and GetHashCode read.
        /// </summary>
        internal IList<CellDefinition> ModifyableCells
        {
            get { return _dataDefinition.Cells; }
        }

        internal IList<RecordTemplate> RecordTemplates
        {
            get { return _recordTemplates; }
        }

        /// <summary>
        /// Two nulls are equal, and one null is unequal to any instance. Otherwise id, name and
        /// comment are compared ordinally, then template counts, then the data definitions through
        /// RecordDataDefinition's ==, then templates pairwise by index, so the same templates in a
        /// different order compare unequal.
        /// </summary>
        public static bool operator ==(RecordDefinition left, RecordDefinition right)
        {
            if (object.ReferenceEquals(left, right))
                return true;
            if (object.ReferenceEquals(left, null) || object.ReferenceEquals(right, null))
                return false;

            if (left._id != right._id ||
                left._name != right._name ||
                left._comment != right._comment)
            {
                return false;
            }

            if (left._recordTemplates.Count != right._recordTemplates.Count)
            {
                return false;
            }

            if (left._dataDefinition != right._dataDefinition)
            {
                return false;
            }

            for (int i = 0; i < left._recordTemplates.Count; i++)
            {
                if (left._recordTemplates[i] != right._recordTemplates[i])
                {
                    return false;
                }
            }

            return true;
        }

        public static bool operator !=(RecordDefinition left, RecordDefinition right)
        {
            return !(left == right);
        }

        public override bool Equals(object obj)
        {
            if (!(obj is RecordDefinition))
                return false;

            return (this == (RecordDefinition)obj);
        }

        /// <summary>
        /// Sums the hashes of id, name, comment and data definition, then folds in each template's
        /// hash after shifting the running value both ways, so template order changes the result,
        /// as it does for ==.
        /// </summary>
        public override int GetHashCode()
        {
            int result = _id.GetHashCode() 
                       + (_name == null ? 0 : _name.GetHashCode())
                       + (_comment == null ? 0 : _comment.GetHashCode())
                       + _dataDefinition.GetHashCode();

            foreach (RecordTemplate template in _recordTemplates)
            {
                result = ((result << 2) | (result >> 30)) ^ template.GetHashCode();
            }

            return result;
        }

        public RecordDataDefinition DataDefinition
        {
            get { return _dataDefinition; }
        }

        /// <summary>
        /// Compatibility is RecordDataDefinition's == against this definition's data definition.
        /// </summary>
        internal bool IsCompatible(RecordDataDefinition recordDataDefinition)
        {
            return recordDataDefinition == _dataDefinition;
        }

        /// <summary>
        /// Returns the first template with a matching name, or null when there is none.
        /// </summary>
        internal RecordTemplate GetTemplate(string name)
        {
            foreach (RecordTemplate template in _recordTemplates)
            {
                if (template.Name == name)
                    return template;
            }

            return null;
        }

        /// <summary>
        /// Returns the index of the first template with a matching name, or -1, the same match
        /// GetTemplate uses.
        /// </summary>
        internal int GetTemplateIndex(string name)
        {
            for (int i = 0; i < _recordTemplates.Count; i++)
            {
                if (_recordTemplates[i].Name == name)
                    return i;
            }

            return -1;
        }

        public override string ToString()
        {
            StringBuilder strBld = new StringBuilder();

            strBld.Append("Id=");
            strBld.Append(_id);
            strBld.Append("; Name=\"");
            strBld.Append(_name);
            strBld.Append("; Comment=\"");
            strBld.Append(_comment);
            strBld.Append("\"; DataDefinition=");
            strBld.Append(_dataDefinition);
            strBld.Append("; Templates: { ");

            // The flag puts ", " between templates but not before the first, so three templates
            // print as "{ a, b, c }" and none print as "{  }".
            bool cNotFirst = false;
            foreach (RecordTemplate template in _recordTemplates)
            {
                if (cNotFirst)
                    strBld.Append(", ");

                strBld.Append(template);
                cNotFirst = true;
            }

            strBld.Append(" }");

            return strBld.ToString();
        }
    }
}
