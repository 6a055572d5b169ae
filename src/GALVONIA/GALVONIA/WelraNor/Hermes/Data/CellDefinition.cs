/*
 * Holds the definition of one cell: its cell type, two zero-value flags and, for each gesture, up
 * to two region actions. The definition is built from a cellDefinition XML element or directly
 * from values, and Save writes it back as XML. The XML constructor parses each event element into
 * a RegionGestureAction and stores it in a per-gesture GestureAction, one slot each for regions 0
 * and 1. VerifyValue decides whether a runtime value fits the cell type, and AppendAsBytes first
 * calls it, then encodes the value into a byte list through CommandBlock. Equality compares the
 * type, both flags and the whole gesture map by value.
 */
#region Using directives




using System;
using System.Collections.Generic;
using System.Text;
using System.Xml;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Forms;
#endregion


namespace GALVONIA.WelraNor.Hermes.Data
{
    internal partial class CellDefinition
    {
        #region XML tags
        /// <summary>
        /// Element name that the XML constructor requires and that Save creates.
        /// </summary>
        private const string XML_TAG = "cellDefinition";
        /// <summary>
        /// The cellDefinition element and each event element both read and write their type through
        /// this attribute name. On a cellDefinition it holds a CellType name; on an event it holds
        /// a gesture string.
        /// </summary>
        private const string XML_TYPE_ATTR                  = "type";
        private const string XML_ZERO_VALUE_STATE_ATTR      = "zeroValueState";
        private const string XML_HIDE_ZERO_VALUES_ATTR      = "hideZeroValues";

        private const string XML_TAG_CELL_EVENT             = "event";
        /// <summary>
        /// Holds the same text as XML_TYPE_ATTR. Event parsing and saving both go through
        /// XML_TYPE_ATTR.
        /// </summary>
        private const string XML_GESTURE_TYPE_ATTR          = "type";
        /// <summary>
        /// Optional on an event element; when it is absent the parser uses region 0.
        /// </summary>
        private const string XML_ACTION_REGION_ATTR         = "region";

        /// <summary>
        /// Target-cell attribute on the action child element. It is required for AddValue, SetValue
        /// and ShowNumpad and rejected for every other action.
        /// </summary>
        private const string XML_ACTION_INDEX_ATTR          = "index";
        /// <summary>
        /// Required only for AddValue and SetValue actions, and parsed as an int.
        /// </summary>
        private const string XML_ACTION_VALUE_ATTR          = "value";


        /// <summary>
        /// These _strings_ match the form-utility's gesture-_enum_.
        /// </summary>
        private const string XML_ATTR_GESTURE_ACTION_CLICK      = "Click";
        /// <summary>
        /// GestureTypeFromXml and MakeGestureXmlText map these strings in both directions, so
        /// changing one changes both reading and writing.
        /// </summary>
        private const string XML_ATTR_GESTURE_ACTION_UP         = "DragUp";
        private const string XML_ATTR_GESTURE_ACTION_DOWN       = "DragDown";
        private const string XML_ATTR_GESTURE_ACTION_LEFT       = "DragLeft";
        private const string XML_ATTR_GESTURE_ACTION_RIGHT      = "DragRight";
        private const string XML_ATTR_GESTURE_ACTION_LONG_TOUCH = "LongTouch";


        private const string XML_TAG_HIDE_ZERO_VALUES       = "hideZeroValues";

        /**
         * id, idTextbox and idOKButton _must_ be 
         * set and > 0.
         */
        private const string XML_ATTR_NUM_PAD_ID                = "id";
        /// <summary>
        /// The parser only checks that these attributes are present. The RegionGestureAction
        /// constructor enforces the &gt; 0 rule.
        /// </summary>
        private const string XML_ATTR_NUM_PAD_ID_TEXTBOX        = "idTextbox";
        private const string XML_ATTR_NUM_PAD_ID_OK_BUTTON      = "idOKButton";
        /// <summary>
        /// idCancelButton only needs to be set if it's
        /// > 0.
        /// </summary>
        private const string XML_ATTR_NUM_PAD_ID_CANCEL_BUTTON  = "idCancelButton";
        #endregion



        /// <summary>
        /// Selects which runtime values VerifyValue accepts and how AppendAsBytes and ValueToString
        /// treat them.
        /// </summary>
        private CellType _type;
        /// <summary>
        /// Set here only by the four-argument constructor. The XML constructor leaves it false, and
        /// Save does not write it.
        /// </summary>
        private bool _hideZeroValues;
        /// <summary>
        /// Like _hideZeroValues, this flag takes part in equality and ToString but is not read from
        /// or written to XML here.
        /// </summary>
        private bool _zeroValueState;


        /// <summary>
        /// Matches the attribute text exactly and case-sensitively against the gesture strings, so
        /// "click" is rejected. Any unknown text throws, which means the CLICK default is never
        /// returned for bad input.
        /// </summary>
        private GestureType GestureTypeFromXml(string xmlGessture)
        {
            GestureType result = GestureType.CLICK;

            if (xmlGessture == XML_ATTR_GESTURE_ACTION_CLICK)
            {
                result = GestureType.CLICK;
            }
            else if (xmlGessture == XML_ATTR_GESTURE_ACTION_UP)
            {
                result = GestureType.UP;
            }
            else if (xmlGessture == XML_ATTR_GESTURE_ACTION_DOWN)
            {
                result = GestureType.DOWN;
            }
            else if (xmlGessture == XML_ATTR_GESTURE_ACTION_LEFT)
            {
                result = GestureType.LEFT;
            }
            else if (xmlGessture == XML_ATTR_GESTURE_ACTION_RIGHT)
            {
                result = GestureType.RIGHT;
            }
            else if (xmlGessture == XML_ATTR_GESTURE_ACTION_LONG_TOUCH)
            {
                result = GestureType.LONG_TOUCH;
            }
            else
            {
                // Throwing rather than falling back to CLICK keeps a misspelled gesture from
                // silently becoming a click.
                throw new FormatException("");
            }

            return result;
        }


        /// <summary>
        /// Maps each gesture to its per-region actions. The XML constructor creates entries on
        /// first use, and the GestureActions property hands out this same instance.
        /// </summary>
        private Dictionary<GestureType, GestureAction> _gestureActions = new Dictionary<GestureType, GestureAction>();


        #region GestureAction
        /// <summary>
        /// Because we only have 2 regions max and there is
        /// only one action per region and gesture this class
        /// is closely tied to the RegionGestureAction-class.
        /// </summary>
        internal class GestureAction
        {
            /// <summary>
            /// The array index is the region number, and null means that region has no action for
            /// this gesture.
            /// </summary>
            private RegionGestureAction[] _gestureActions = new RegionGestureAction[2];


            public GestureAction()
            {
                // Both regions start empty. The indexer returns null for an empty region, and Save
                // skips such regions.
                _gestureActions[0] = null;
                _gestureActions[1] = null;
            }



            /// <summary>
            /// Rejects region 2 and above, and rejects a second action for a region that is already
            /// filled. A negative region is not caught by this test and fails at the array access
            /// with IndexOutOfRangeException.
            /// </summary>
            public void Add(int region, CellAction action)
            {
                if (region > 1 || _gestureActions[region] != null)
                {
                    throw new InvalidOperationException("Only 1 gesture-action for a cell-region 0 and 1 is allowed!");
                }
                // Stores an action with no target cell, leaving its index at -1 and its value at
                // 0.
                _gestureActions[region] = new RegionGestureAction(action);
            }
            
            /// <summary>
            /// Used for AddValue and SetValue. The RegionGestureAction constructor rejects other
            /// actions and negative cell indexes.
            /// </summary>
            public void Add(int region, CellAction action, int cellIndex, int value)
            {
                if (region > 1 || _gestureActions[region] != null)
                {
                    throw new InvalidOperationException("Only 1 gesture-action for a cell-region 0 and 1 is allowed!");
                }
                _gestureActions[region] = new RegionGestureAction(action, cellIndex, value);
            }

            /// <summary>
            /// Used for ShowNumpad. The RegionGestureAction constructor validates the index and the
            /// four ids.
            /// </summary>
            public void Add(int region, int cellIndex, int numpadId, int textboxId, int oKId, int cancelId)
            {
                if (region > 1 || _gestureActions[region] != null)
                {
                    throw new InvalidOperationException("Only 1 gesture-action for a cell-region 0 and 1 is allowed!");
                }
                _gestureActions[region] = new RegionGestureAction(cellIndex, numpadId, textboxId, oKId, cancelId);
            }

            /// <summary>
            /// Clearing a slot lets a later Add fill it again. A region outside 0..1 raises
            /// IndexOutOfRangeException from the array access.
            /// </summary>
            public void Remove(int region)
            {
                _gestureActions[region] = null;
            }
            


            /// <summary>
            /// Returns null for an empty region. Out-of-range access raises ArgumentException here
            /// rather than an array exception.
            /// </summary>
            public RegionGestureAction this[int i]
            {
                get
                {
                    if (i < 0 || i > 1)
                    {
                        throw new ArgumentException("Only 2 regions!");
                    }
                    return _gestureActions[i];
                }
            }


			public static bool operator == (GestureAction ga1, GestureAction ga2)
			{
				// The casts to object make these comparisons use reference equality, so they do
				// not call this operator again and recurse.
				if ((object)ga1 == (object)ga2)
				{
					return true;
				}
				if ((object)ga1 == null || (object)ga2 == null)
				{
					return false;
				}

                // Compares slot by slot with RegionGestureAction's value equality. Two nulls
                // match, and a null against a filled slot does not.
                return (ga1._gestureActions[0] == ga2._gestureActions[0] && ga1._gestureActions[1] == ga2._gestureActions[1]);
			}			

            public static bool operator != (GestureAction ga1, GestureAction ga2)
			{
                return !(ga1 == ga2);
			}


			public override bool Equals(object obj)
			{
				return ((obj is GestureAction) && this == ((GestureAction)obj));
			}


			/// <summary>
			/// The base hash is based on object identity, so it matches == only for the very same
			/// instance.
			/// </summary>
			public override int GetHashCode()
			{
				// Should not be needed.
				return base.GetHashCode();
			}


            public override string ToString()
            {
                StringBuilder sb = new StringBuilder();
                // Region 0 prints as Rg1 and region 1 as Rg2; an empty slot prints as NONE.
                sb.Append("{ Rg1: " +
                            ((_gestureActions[0] == null) ? "NONE" : _gestureActions[0].ToString()) +
                            ",  Rg2: " +
                            ((_gestureActions[1] == null) ? "NONE" : _gestureActions[1].ToString()));

                return sb.ToString();
            }
        }
        #endregion


        #region RegionGestureAction
        /// <summary>
        /// This class is mainly a helper class for the 
        /// GestureAction-class that holds informations
        /// about the gesture-action in a region.
        /// </summary>
        internal class RegionGestureAction
        {            
            /// <summary>
            /// The action kind decides which of the fields below carry meaning and which property
            /// getters throw.
            /// </summary>
            private CellAction _action;

            /// <summary>
            /// -1 means the action has no target cell. The constructors that take an index require
            /// it to be non-negative.
            /// </summary>
            private int _cellIndex = -1;
            /// <summary>
            /// Meaningful only for AddValue and SetValue; it stays 0 for every other action.
            /// </summary>
            private int _value;
            /// <summary>
            /// These four ids are set only for ShowNumpad.
            /// </summary>
            private int _numpadId;
            private int _textboxId;
            private int _oKId;
            private int _cancelId;


            /// <summary>
            /// Performs no validation. The other two constructors chain to this one so _action is
            /// set before they run their checks.
            /// </summary>
            public RegionGestureAction(CellAction action)
            {
                _action = action;
            }
            

            public RegionGestureAction(CellAction action, 
                                        int cellIndex,
                                        int value) : this(action)
            {
                if (cellIndex < 0)
                {
                    throw new ArgumentException("Index of target-cell must be non-negative!");
                }
                // Only AddValue and SetValue carry a value. Any other action with a value is
                // rejected even when its index is valid.
                if (action != CellAction.AddValue && action != CellAction.SetValue)
                {
                    throw new ArgumentException("Action " + action.ToString() +
                        " cannot have a value!");
                }

                _value = value;

                _cellIndex = cellIndex;
            }


            /// <summary>
            /// Chaining fixes the action to ShowNumpad, so this constructor can only build numpad
            /// actions.
            /// </summary>
            public RegionGestureAction(int cellIndex, int numpadId, int textboxId,
                                        int oKId, int cancelId) :
                                        this(CellAction.ShowNumpad)
            {
                if (cellIndex < 0)
                {
                    throw new ArgumentException("Index of target-cell must be non-negative!");
                }

                // The numpad, textbox and OK ids must be at least 1. The cancel id may be 0, and
                // the XML constructor passes 0 when idCancelButton is absent.
                if (numpadId < 1 || textboxId < 1 || oKId < 1)
                {
                    throw new ArgumentException("Numpad, Textbox and OK-Button must " +
                        "have an id > 0!");
                }

                if (cancelId < 0)
                {
                    throw new ArgumentException("Cancel-Button must be non-negative!");
                }


                _cellIndex = cellIndex;
                _numpadId = numpadId;
                _textboxId = textboxId;
                _oKId = oKId;
                _cancelId = cancelId;
            }


            #region Properties
            public CellAction Action
            {
                get
                {
                    return _action;
                }
            }


            public int CellIndex
            {
                get
                {
                    return _cellIndex;
                }
                // Unlike the constructors, this setter does not check for negative values.
                set
                {
                    _cellIndex = value;
                }
            }

            public int Value
            {
                get
                {
                    // Only ShowNumpad throws here. Actions without a value, such as None, return
                    // 0.
                    if (_action == CellAction.ShowNumpad)
                    {
                        throw new InvalidOperationException("Have no <value> " +
                                                    "for numpad!");
                    }
                    else
                    {
                        return _value;
                    }
                }
            }


            public int NumpadId
            {
                get
                {
                    /* may throw exception */
                    if (_action != CellAction.ShowNumpad)
                    {
                        throw new InvalidOperationException("Action " +
                                                     Action.ToString() +
                                                     " has no numpad!");
                    }
                    return _numpadId;
                }
            }
            
            public int TextboxId
            {
                get
                {
                    if (_action != CellAction.ShowNumpad)
                    {
                        throw new InvalidOperationException("Action " +
                                                     Action.ToString() +
                                                     " has no numpad!");
                    }
                    return _textboxId;
                }
            }
            
            public int OKId
            {
                get
                {
                    if (_action != CellAction.ShowNumpad)
                    {
                        throw new InvalidOperationException("Action " +
                                                     Action.ToString() +
                                                     " has no numpad!");
                    }
                    return _oKId;
                }
            }
            
            public int CancelId
            {
                get
                {
                    if (_action != CellAction.ShowNumpad)
                    {
                        throw new InvalidOperationException("Action " +
                                                     Action.ToString() +
                                                     " has no numpad!");
                    }
                    return _cancelId;
                }
            }

            public bool NeedsCellIndex
            {
                get
                {
                    // Lists the same three actions for which the parser demands an index attribute
                    // and Save writes one.
                    return (_action == CellAction.AddValue ||
                        _action == CellAction.ShowNumpad ||
                        _action == CellAction.SetValue);
                }
            }
            #endregion


			/// <summary>
			/// Value equality: the action and cell index must match first. After that, numpad
			/// actions compare their four ids and all other actions compare their value. For
			/// example, AddValue on cell 2 with value 5 differs from AddValue on cell 2 with value
			/// 6.
			/// </summary>
			public static bool operator == (RegionGestureAction rga1, RegionGestureAction rga2)
			{
				if ((object)rga1 == (object)rga2)
				{
					return true;
				}
				if ((object)rga1 == null || (object)rga2 == null)
				{
					return false;
				}

                if (rga1._action != rga2._action ||
                    rga1._cellIndex != rga2._cellIndex)
                {
                    return false;
                }

                // Actions without a value keep _value at 0, so two such actions with the same cell
                // index compare equal.
                if (rga1._action != CellAction.ShowNumpad)
                {
                    return (rga1._value == rga2._value);
                }
                else
                {
                    return (rga1._numpadId == rga2._numpadId &&
                        rga1._textboxId == rga2._textboxId &&
                        rga1._oKId == rga2._oKId &&
                        rga1._cancelId == rga2._cancelId);
                }
			}


            public static bool operator != (RegionGestureAction rga1, RegionGestureAction rga2)
			{
                return !(rga1 == rga2);
			}


			public override bool Equals(object obj)
			{
				return ((obj is RegionGestureAction) && this == ((RegionGestureAction)obj));
			}


			/// <summary>
			/// Uses the identity hash, so instances that are == can still have different hash
			/// codes.
			/// </summary>
			public override int GetHashCode()
			{
				// Should not be needed.
				return base.GetHashCode();
			}


            public override string ToString()
            {
                StringBuilder sb = new StringBuilder();

                // For example, an AddValue on cell 3 with value 5 prints as "{ AddValue, Cell 3,
                // Value: 5}".
                sb.Append("{ " + _action + ", Cell " + _cellIndex + ", ");
                if (_action != CellAction.ShowNumpad)
                {
                    sb.Append("Value: " + _value);
                }
                else
                {
                    sb.Append("Numpad: " +
                                _numpadId + "," +
                                _textboxId + "," +
                                _oKId + "," +
                                _cancelId);
                }
                sb.Append("}");

                return sb.ToString();
            }
        }
        #endregion





        /// <summary>
        /// It is possible to pass in XmlElements that are not typical
        /// cellDefinition elements but I don't see at the moment if there
        /// is an advantage... so currently I throw an exception if it isn't.
        /// </summary>
        /// <param name="node"></param>
        internal CellDefinition(XmlElement node)
        {
            // The name comparison is exact and case-sensitive, so any other element name is
            // rejected.
            if (node.Name != XML_TAG)
            {
                throw new FormatException("A CellDefinition can only be built " +
                                            "based on a cellDefinition node.");
            }

            XmlAttribute attribute;
            // The type attribute is required. Enum.Parse ignores case here, so "rawtext" becomes
            // CellType.Rawtext, and an unknown name makes Enum.Parse throw ArgumentException.
            attribute = node.Attributes[XML_TYPE_ATTR];
            if (attribute == null)
            {
                throw new FormatException();
            }
            this._type = (CellType) Enum.Parse(typeof(CellType),
                                                attribute.Value, true);

            // GetElementsByTagName returns every descendant named event, not just the direct
            // children, in document order.
            XmlNodeList cellEventNodes = node.GetElementsByTagName(XML_TAG_CELL_EVENT);
            for (int i = 0; i != cellEventNodes.Count; ++i)
            {
                /*
                 * For each event in the xml-text
                 *  - find gesture-type
                 *  - find action (if any)
                 *  - find targetCell (if any)
                 */
                XmlNode cellEventNode = cellEventNodes.Item(i);
                
                XmlAttribute attr = cellEventNode.Attributes[XML_TYPE_ATTR];
                if (attr == null)
                {
                    throw new FormatException();
                }
                // An unknown gesture string raises FormatException from GestureTypeFromXml.
                GestureType gestureType = GestureTypeFromXml(attr.Value);
                attr = cellEventNode.Attributes[XML_ACTION_REGION_ATTR];
                int region = 0;
                if (attr != null)
                {
                    // int.Parse accepts any integer. Region 2 and above is rejected later by
                    // GestureAction.Add, and a negative region fails there at the array access.
                    region = int.Parse(attr.Value);
                }

                // ChildNodes counts every child node, not only elements, so an XML comment or
                // preserved whitespace beside the action also counts toward this limit.
                if (cellEventNode.ChildNodes.Count > 1)
                {
                    throw new FormatException();
                }

                // These defaults describe an event with no child, which is stored as
                // CellAction.None with no target cell.
                int cellIndex = -1;
                CellAction cellAction = CellAction.None;
                int value = 0;

                int numpadId = 0;
                int textboxId = 0;
                int oKId = 0;
                int cancelId = 0;

                if (cellEventNode.ChildNodes.Count == 1)
                {
                    XmlNode action = cellEventNode.ChildNodes[0];
                    // The action element's name is matched to a CellAction name ignoring case, so
                    // "addValue" from Save becomes AddValue again.
                    cellAction = (CellAction) Enum.Parse(typeof(CellAction),
                                                    action.Name, true);
    
                    // The index rule works both ways: the three target actions must have an index,
                    // and every other action must not.
                    attr = action.Attributes[XML_ACTION_INDEX_ATTR];
                    if (attr == null)
                    {
                        if (cellAction == CellAction.AddValue ||
                            cellAction == CellAction.SetValue ||
                            cellAction == CellAction.ShowNumpad)
                        {
                            throw new FormatException("Action " + cellAction.ToString() + 
                                " has no target-cell!");
                        }
                    }
                    else
                    {
                        if (cellAction != CellAction.AddValue &&
                            cellAction != CellAction.SetValue &&
                            cellAction != CellAction.ShowNumpad)
                        {
                            throw new FormatException("Action " + cellAction.ToString() + 
                                " has a target-cell!");
                        }
                        // A non-numeric or overflowing index makes int.Parse throw before the sign
                        // check below runs.
                        cellIndex = int.Parse(attr.Value);
                        if (cellIndex < 0)
                        {
                            throw new FormatException("Cell-index must be non-negative!");
                        }
                    }


                    if (cellAction == CellAction.AddValue ||
                        cellAction == CellAction.SetValue)
                    {
                        attr = action.Attributes[XML_ACTION_VALUE_ATTR];
                        if (attr == null)
                        {
                            throw new FormatException("Found no value for action " +
                                                        cellAction);
                        }
                                        
                        // AddValue and SetValue with a missing value attribute throw above, so a
                        // stored value always comes from the XML.
                        value = int.Parse(attr.Value);
                    }
                    else if (cellAction == CellAction.ShowNumpad)
                    {
                        // This code checks only that the numpad attributes exist. The > 0 and
                        // non-negative rules are enforced when the RegionGestureAction is built.
                        attr = action.Attributes[XML_ATTR_NUM_PAD_ID];
                        if (attr == null)
                        {
                            throw new FormatException();
                        }
                        numpadId = int.Parse(attr.Value);

                        attr = action.Attributes[XML_ATTR_NUM_PAD_ID_TEXTBOX];
                        if (attr == null)
                        {
                            throw new FormatException();
                        }
                        textboxId = int.Parse(attr.Value);

                        attr = action.Attributes[XML_ATTR_NUM_PAD_ID_OK_BUTTON];
                        if (attr == null)
                        {
                            throw new FormatException();
                        }
                        oKId = int.Parse(attr.Value);

                        attr = action.Attributes[XML_ATTR_NUM_PAD_ID_CANCEL_BUTTON];
                        // The cancel button is optional; without the attribute, cancelId stays 0.
                        if(attr != null)
                        {
                            cancelId = int.Parse(attr.Value);
                        }
                    }
                }


                // Events that share a gesture share one GestureAction. For example, two Click
                // events in regions 0 and 1 are both stored, while two Click events both in region
                // 0 make Add throw InvalidOperationException on the second.
                if (!_gestureActions.ContainsKey(gestureType))
                {
                    _gestureActions.Add(gestureType, new GestureAction());
                }


                // Chooses the Add overload that matches the action, so the RegionGestureAction
                // constructor validates the fields that action needs.
                if (cellAction == CellAction.AddValue ||
                    cellAction == CellAction.SetValue)
                {
                    _gestureActions[gestureType].Add(region, cellAction, cellIndex, value);
                }
                else if (cellAction == CellAction.ShowNumpad)
                {
                    _gestureActions[gestureType].Add(region, cellIndex, numpadId,
                                                        textboxId, oKId, cancelId);
                }
                else
                {
                    // Covers None and any action without a target; cellIndex is still -1 here.
                    _gestureActions[gestureType].Add(region, cellAction);
                }
            }
        }


        /// <summary>
        /// Starts with no gestures, and both zero-value flags are false.
        /// </summary>
        internal CellDefinition(CellType type)
        {
            _type = type;
        }

        internal CellDefinition(CellType type, bool zeroValueState, bool hideZeroValues,
                                Dictionary<GestureType, GestureAction> gestureActions)
        {
            _type = type;
            _zeroValueState = zeroValueState;
            _hideZeroValues = hideZeroValues;
            // Keeps the caller's dictionary object itself, so later changes the caller makes to it
            // show up in this definition.
            _gestureActions = gestureActions;
        }



        internal XmlElement Save(XmlDocument xDoc)
        {
            /*
             * This function only saves the definition of a cell
             * but not the state of a cell - means only that 
             * information will be saved that the programmer
             * specified.
             */
            XmlElement result = xDoc.CreateElement(CellDefinition.XML_TAG);
            // Only the cell type attribute is written on the cellDefinition element. The
            // zero-value flags are not written here.
            XmlAttribute attribute = xDoc.CreateAttribute(XML_TYPE_ATTR);
            attribute.Value = _type.ToString();
            result.Attributes.Append(attribute);


            /**
             * Save the cell-events. Currently there are a maximum of 2
             * regions, 1 gesture per region and therefore only 1 action 
             * per gesture-region.
             */
            foreach (KeyValuePair<GestureType, GestureAction> item in _gestureActions)
            {
                // Each gesture yields up to two event elements, one per filled region. A gesture
                // whose two slots are both empty yields none, so reloading the XML would not
                // recreate that key.
                SaveEventActionXml(xDoc, result, 0, item.Key, item.Value[0]);
                SaveEventActionXml(xDoc, result, 1, item.Key, item.Value[1]);
            }

            return result;
        }
        

        /*
         * The event is gesture-type-depended (<select>, <dragUp>, ...),
         * the value of the region-attribute is 0 or 1! and depending on 
         * the action of the event a cell-index might be needed
         * (in fact most if not all mehtods will have one).
         * <event type="Click">
         *  <select target="2" val="1"/>
         *  </event>
         */
        private string MakeGestureXmlText(string gestureString)
        {
            // Reverses GestureTypeFromXml using the enum's ToString name; for example
            // GestureType.UP.ToString() gives "DragUp". A name without a match throws
            // FormatException.
            string result = string.Empty;

            if (gestureString == GestureType.CLICK.ToString())
            {
                result = XML_ATTR_GESTURE_ACTION_CLICK;
            }
            else if (gestureString == GestureType.UP.ToString())
            {
                result = XML_ATTR_GESTURE_ACTION_UP;
            }
            else if (gestureString == GestureType.DOWN.ToString())
            {
                result = XML_ATTR_GESTURE_ACTION_DOWN;
            }
            else if (gestureString == GestureType.LEFT.ToString())
            {
                result = XML_ATTR_GESTURE_ACTION_LEFT;
            }
            else if (gestureString == GestureType.RIGHT.ToString())
            {
                result = XML_ATTR_GESTURE_ACTION_RIGHT;
            }
            else if (gestureString == GestureType.LONG_TOUCH.ToString())
            {
                result = XML_ATTR_GESTURE_ACTION_LONG_TOUCH;
            }
            else
            {
                throw new FormatException("");
            }

            return result;
        }

        private void SaveEventActionXml(XmlDocument xDoc, XmlElement cellNode,
                                    int region, Object gestureType,
                                    RegionGestureAction rga)
        {
            // Empty regions produce no event element.
            if (rga == null)
            {
                return;
            }



            /*
             * <event type="...">
             *  ...
             *  </event>
             */
            XmlElement gestureNode = xDoc.CreateElement(XML_TAG_CELL_EVENT);
            XmlAttribute attribute = xDoc.CreateAttribute(XML_TYPE_ATTR);
            // The gesture comes in as an Object and is matched by its ToString text in
            // MakeGestureXmlText.
            attribute.Value = MakeGestureXmlText(gestureType.ToString());
            gestureNode.Attributes.Append(attribute);

            attribute = xDoc.CreateAttribute(XML_ACTION_REGION_ATTR);
            // The region written here is the slot index, 0 or 1, that Save passes in.
            attribute.Value = region.ToString();
            gestureNode.Attributes.Append(attribute);


            /*
             * Construct <action .../>
             */
            string targetString = rga.Action.ToString();
            // Lowercases the first letter, so AddValue becomes the element name addValue. The
            // parser reads it back ignoring case.
            targetString = targetString.ToLower()[0].ToString() +
                            targetString.Substring(1);

            XmlElement actionTypeNode = xDoc.CreateElement(targetString);
            /** Index is only needed in certain situations **/
            if (rga.Action == CellAction.AddValue ||
                rga.Action == CellAction.SetValue ||
                rga.Action == CellAction.ShowNumpad)
            {
                // Written for exactly the actions whose index the parser requires, so the output
                // passes the parser's index rule.
                attribute = xDoc.CreateAttribute(XML_ACTION_INDEX_ATTR);
                attribute.Value = rga.CellIndex.ToString();
                actionTypeNode.Attributes.Append(attribute);
            }

            if (rga.Action == CellAction.AddValue ||
                rga.Action == CellAction.SetValue)
            {
                attribute = xDoc.CreateAttribute(XML_ACTION_VALUE_ATTR);
                // rga.Value is read only for AddValue and SetValue, where its getter cannot throw.
                attribute.Value = rga.Value.ToString();
                actionTypeNode.Attributes.Append(attribute);
            }            

            if (rga.Action == CellAction.ShowNumpad)
            {
                attribute = xDoc.CreateAttribute(XML_ATTR_NUM_PAD_ID);
                attribute.Value = rga.NumpadId.ToString();
                actionTypeNode.Attributes.Append(attribute);

                attribute = xDoc.CreateAttribute(XML_ATTR_NUM_PAD_ID_TEXTBOX);
                attribute.Value = rga.TextboxId.ToString();
                actionTypeNode.Attributes.Append(attribute);

                attribute = xDoc.CreateAttribute(XML_ATTR_NUM_PAD_ID_OK_BUTTON);
                attribute.Value = rga.OKId.ToString();
                actionTypeNode.Attributes.Append(attribute);

                attribute = xDoc.CreateAttribute(XML_ATTR_NUM_PAD_ID_CANCEL_BUTTON);
                // The cancel id is always written, even when it is 0. Reading it back gives 0
                // either way.
                attribute.Value = rga.CancelId.ToString();
                actionTypeNode.Attributes.Append(attribute);
            }

            gestureNode.AppendChild(actionTypeNode);



            // The action element is attached to the event first, then the event is appended to the
            // cell element.
            cellNode.AppendChild(gestureNode);
        }
        #region Properties
        public CellType Type
        {
            get { return _type; }
        }


        public bool HideZeroValues
        {
            get { return _hideZeroValues; }
        }


        public bool ZeroValueState
        {
            get { return _zeroValueState; }
        }


        /// <summary>
        /// Returns the live dictionary, so changes made through it alter this definition and affect
        /// its equality.
        /// </summary>
        public Dictionary<GestureType, GestureAction> GestureActions
        {
            get { return _gestureActions; }
        }
        #endregion


        internal void AppendAsBytes(Object data, List<byte> target)
        {
            // Encoding only runs for values that VerifyValue accepts. A rejected value raises
            // ArgumentException whose message includes ToString of this definition.
            if (!VerifyValue(data))
            {
                throw new ArgumentException("Can not assigne value " + data +
                    " to the cell with the definition " + this.ToString());
            }

            switch (Type)
            {
                case CellType.Rawtext:
                    if (data == null)
                    {
                        // A null raw text is encoded as empty text.
                        CommandBlock.AddText(target, "");
                    }
                    else
                    {
                        CommandBlock.AddText(target, (string)data);
                    }
                    break;
                case CellType.Image:
                    if (data == null)
                    {
                        // A null image is written as id 0. VerifyValue rejects images whose ID is
                        // 0, so a 0 here comes only from null.
                        CommandBlock.AddShort((ushort)0, target);
                    }
                    else
                    {
                        CommandBlock.AddShort((ushort)((GALVONIA.WelraNor.Hermes.Resources.Image)data).ID, target);
                    }
                    break;
                case CellType.Word:
                    // VerifyValue lets any of the eight integer types through. Convert.ToUInt16
                    // turns null into 0 and throws OverflowException for values outside 0..65535,
                    // such as 70000 or -1.
                    CommandBlock.AddShort(Convert.ToUInt16(data), target);
                    break;
                // TextOrId writes a mode byte first: 0 followed by text, or 1 followed by a 16-bit
                // id. For example, "abc" gives byte 0 and then the text, and 42 gives byte 1 and
                // then the short 42.
                case CellType.TextOrId:
                    if (data == null)
                    {
                        CommandBlock.AddByte(0, target);
                        CommandBlock.AddText(target, "");
                    }
                    else if (data is string)
                    {
                        CommandBlock.AddByte(0, target);
                        CommandBlock.AddText(target, (string)data);
                    }
                    else if (IsAcceptableIxverenlType(data.GetType()))
                    {
                        // Widening to Int64 lets one range test cover every accepted integer type.
                        // A ulong above Int64.MaxValue makes Convert.ToInt64 throw
                        // OverflowException.
                        Int64 idx = Convert.ToInt64(data);
                        if (idx >= 0L && idx <= 65535L)
                        {
                            CommandBlock.AddByte(1, target);
                            CommandBlock.AddShort((UInt16)idx, target);
                        }
                        else
                        {
                            // For example, 70000 or -5 lands here and nothing for this value is
                            // appended to target.
                            throw new ArgumentOutOfRangeException("Index of target-cell must be in <0, 65535> range");
                        }
                    }
                    break;
                case CellType.RecordSetView:
                    if (data == null)
                    {
                        // A null record set view is encoded as a single short 0, while a real
                        // value writes two shorts.
                        CommandBlock.AddShort((ushort)0, target);
                    }
                    else if (data is RecordSetViewData)
                    {
                        RecordSetViewData rs = (RecordSetViewData)data;
                        // The record set id is written first and the record definition id second.
                        CommandBlock.AddShort((ushort)rs.RecordSet.Id, target);
                        CommandBlock.AddShort((ushort)rs.RecordDefinition.ID, target);
                    }
                    else
                    {
                        throw new ArgumentException("Value for RecordSetView cell is not of type RecordSetViewData!");
                    }
                    break;
                default:
                    // For a CellType not listed in this switch, VerifyValue returns false, so the
                    // ArgumentException above is thrown before this case is reached.
                    throw new Exception("UNKNOWN ERROR 0x32342aef3; please call your support center.");
            }
        }


        /// <summary>
        /// Null is accepted for every listed type. Image values must have a nonzero ID, and Word
        /// and TextOrId accept only the eight integer types from IsAcceptableIxverenlType, so
        /// floating-point, decimal, char and bool values fail.
        /// </summary>
        internal bool VerifyValue(Object value)
        {
            switch (Type)
            {
                case CellType.Rawtext:
                    return (value is string || value == null);
                case CellType.Image:
                    if (value is Resources.Image)
                    {
                        // An image with ID 0 is refused because AppendAsBytes uses id 0 to encode
                        // a null image.
                        if (((Resources.Image)value).ID == 0)
                        {
                            return false;
                        }
                        else
                        {
                            return true;
                        }
                    }
                    else
                    {
                        return value == null;
                    }
                case CellType.Word:
                    // The type check does not test the range, so out-of-range integers pass here
                    // and fail during encoding.
                    return (value == null || IsAcceptableIxverenlType(value.GetType()));
                case CellType.TextOrId:
                    return (value == null || value is string || IsAcceptableIxverenlType(value.GetType()));
                case CellType.RecordSetView:
                    return (value is RecordSetViewData || value == null);
                default:
                    return false;
            }
        }


        #region Object overrides
        public static bool operator == (CellDefinition def1, CellDefinition def2)
        {
            if (Object.ReferenceEquals(def1, def2))
            {
                return true;
            }
            if (((Object) def1 == null) || (((Object) def2) == null))
            {
                return false;
            }



            // Checking the counts first means that when every key of def1 is found in def2, the
            // two key sets are identical.
            bool actionsEqual = (def1._gestureActions.Count == def2._gestureActions.Count);

            if (actionsEqual)
            {
                foreach (GestureType key in def1._gestureActions.Keys)
                {
                    // def1 and def2 have to have the _same_ _gestures_.
                    if (!def2._gestureActions.ContainsKey(key))
                    {
                        actionsEqual = false;
                        break;
                    }

                    GestureAction tmp1;
                    // This lookup always succeeds, because the key comes from def1's own key
                    // collection.
                    def1._gestureActions.TryGetValue(key, out tmp1);
                    GestureAction tmp2;
                    if (!def2._gestureActions.TryGetValue(key, out tmp2))
                    {
                        actionsEqual = false;
                        break;
                    }

                    // Uses GestureAction's value comparison, so separately built but equal actions
                    // count as equal.
                    if (tmp1 != tmp2)
                    {
                        actionsEqual = false;
                        break;
                    }
                }
            }


            // All four conditions must hold, so two definitions with the same gestures but a
            // different type or flag compare unequal.
            return ((def1._type == def2._type) &
                    (def1._zeroValueState == def2._zeroValueState) &
                    (def1._hideZeroValues == def2._hideZeroValues) &
                    actionsEqual);
        }
        

        public static bool operator != (CellDefinition def1, CellDefinition def2)
        {
            return !(def1 == def2);
        }


        public override bool Equals(object obj)
        {
            return ((obj is CellDefinition) && (this == ((CellDefinition)obj)));
        }


        public override int GetHashCode()
        {
            // Equal definitions always share a type, so hashing the type alone stays consistent
            // with ==, though definitions of the same type all collide.
            return _type.GetHashCode();
        }
        #endregion


        internal string ValueToString(Object value)
        {
            switch (_type)
            {
                case CellType.Rawtext:
                    // A non-string value throws InvalidCastException at this cast, and a null
                    // shows as empty quotes.
                    return ("Rawtext: \"" + (string) value + "\"");
                case CellType.Image:
                    if (value == null)
                    {
                        return ("Image: (null)");
                    }
                    return ("Image: \"" + value.ToString() + "\"");
                case CellType.Word:
                    if (value == null)
                    {
                        return ("Word: (null)");
                    }
                    return ("Word: \"" + value.ToString() + "\"");
                case CellType.TextOrId:
                    if (value == null)
                    {
                        return ("TextOrId: (null)");
                    }
                    if (value is string)
                    {
                        // The Mode numbers 0 and 1 shown here match the mode byte that
                        // AppendAsBytes writes for text and for ids.
                        return ("TextOrId Mode: \"0\" Text: \"" + value + "\"");
                    }
                    if (IsAcceptableIxverenlType(value.GetType()))
                    {
                        return ("TextOrId Mode: \"1\" Id: \"" + value + "\"");
                    }
                    // Any other value type breaks out of the switch and reaches the exception
                    // below.
                    break;
                case CellType.RecordSetView:
                    if (value == null)
                    {
                        return ("RecordSetView: (null)");
                    }
                    return ("RecordSetView: \"" + value.ToString() + "\"");
            }

            
            throw new Exception(String.Format("CellDefintion.ValueToString(): Unknwon type for the cell: {0}", _type));
        }


        static private bool IsAcceptableIxverenlType(Type type)
        {
            // Compares exact runtime types, so a boxed enum or char is not accepted even when its
            // value is an integer.
            return ((type == typeof(byte)) || (type == typeof(sbyte)) ||
                (type == typeof(ushort)) || (type == typeof(short)) ||
                (type == typeof(uint)) || (type == typeof(int)) ||
                (type == typeof(ulong)) || (type == typeof(long)));
        }


        #region ToString
        public override string ToString()
        {
            StringBuilder sb = new StringBuilder();
            // Gesture keys print by their enum names. For example, the output begins "Rawtext:
            // Gestures: { CLICK: " followed by that gesture's region text.
            sb.Append(_type.ToString() + ": Gestures: { ");

            bool first = true;
            foreach(KeyValuePair<GestureType, GestureAction> kvp in _gestureActions)
            {
                if (!first)
                {
                    sb.Append(", ");
                }
                sb.Append(kvp.Key + ": " + kvp.Value);
                first = false;
            }

            // AppendAsBytes includes this text in its error message when a value is rejected.
            sb.Append("} ZeroValueState: " + _zeroValueState.ToString() +
                        ", HideZeroValue: " + _hideZeroValues.ToString());

            return sb.ToString();
        }
        #endregion
    }
}
