using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer.Compression;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Serialization;
using System.Xml;
using System.Collections;
using System.Runtime.CompilerServices;
using NLog;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    /// <summary>
    /// A list of commands.
    /// </summary>
    internal class CommandListImpl : System.Collections.CollectionBase, ICommandList
    {
        private static Logger _logger = LogManager.GetLogger(typeof(CommandListImpl).FullName);
        internal CommandListImpl()
        {
        }

        bool _sensitive;

        /// <summary>
        /// Returns true if this command shall be sent sensitive (= encrypted and informations and responses must be encrypted).
        /// </summary>
        public bool Sensitive
        {
            get
            {
                if (_sensitive)
                {
                    return true;
                }
                foreach (ICommand command in this.List)
                {
                    if (command.Sensitive)
                    {
                        return true;
                    }
                }
                return false;
            }
            set
            {
                _sensitive = value;
            }
        }

        /// <summary>
        /// Create a new instance and set the capacity to maxDataSize
        /// </summary>
        /// <param name="maxDataSize"></param>
        internal CommandListImpl(int maxDataSize)
        {
            _maxDataSize = maxDataSize;
            InnerList.Capacity = maxDataSize;
        }

        private int? _maxDataSize;

        /// <summary>
        /// Get Max datasize if available. <c>null</c> if no restriction given.
        /// </summary>
        /// <value>The maxDataSize.</value>
        public int? MaxDataSize
        {
            get
            {
                return this._maxDataSize;
            }
        }

        private bool _isModified;

        /// <summary>
        /// Gets or sets whether the list has been modified.
        /// </summary>
        public bool IsModified
        {
            get
            {
                return this._isModified;
            }
            set
            {
                this._isModified = value;
            }
        }

        /// <summary>
        /// Indexer Property to access all <see cref="ICommand">ICommands</see> in this <see cref="CommandListImpl">CommandList</see>
        /// </summary>
        public ICommand this[int index]
        {
            get
            {
                return (ICommand)this.List[index];
            }
            set
            {
                if (this.List[index] != value)
                {
                    this.List[index] = value;
                    this._isModified = true;
                }
            }
        }

        /// <summary>
        /// Adds the specified command at the specified position
        /// </summary>
        public virtual void Insert(int index, ICommand value)
        {
            // Null value are not allowed
            if (value == null) 
            {
                throw new ArgumentNullException("value");
            }
            lock (this.InnerList.SyncRoot)
            {
                this._isModified = true;
                this.List.Insert(index, value);
            }
        }
        
        /// <summary>
        /// Adds the specified command at the end of the command list.
        /// </summary>
        /// <returns>The new index where the Item is stored.</returns>
        public virtual int Add(ICommand value)
        {
            // Null value are not allowed
            if (value == null)
            {
                throw new ArgumentNullException("value");
            }
            lock (this.InnerList.SyncRoot)
            {
                this._isModified = true;
                return this.List.Add(value);
            }
        }

        /// <summary>
        /// Add the given CommandList to our current CommandList
        /// </summary>
        /// <param name="commands"></param>
        public void Add(ICommandList commands)
        {
            if (commands.Count > 0)
            {
                lock (this.InnerList.SyncRoot)
                {
                    this._isModified = true;
                    this.InnerList.AddRange(commands);
                }
            }
        }

        /// <summary>
        /// Add the given CommandList to our current CommandList
        /// </summary>
        /// <param name="commands"></param>
        public void Add(System.Collections.Generic.IEnumerable<ICommand> commands)
        {
            lock (this.InnerList.SyncRoot)
            {
                this._isModified = true;
                foreach (ICommand command in commands)
                {
                    this.InnerList.Add(command);
                }
            }
        }

        /// <summary>
        /// Flatten a commanlist. This means, put all the single commands into one resulting commandlist.
        /// The resulting commandlist consists only of ICommands, which are no CommandLists.
        /// </summary>
        internal static ICommandList FlattenCommandList(ICommandList source)
        {
            ICommandList target = ProtocolFactory.CreateCommandList();
            foreach (ICommand command in source)
            {
                if (command is ICommandList)
                {
                    target.Add(FlattenCommandList((ICommandList)command));
                }
                else
                {
                    target.Add(command);
                }
            }
            return target;
        }

        /// <summary>
        /// Removes the specified command of the collection
        /// </summary>
        public virtual void Remove(ICommand value)
        {
            if (value == null) // Null value are not allowed
            {
                throw new ArgumentNullException("value");
            }
            lock (this.InnerList.SyncRoot)
            {
                if (this.List.Contains(value))
                {
                    this._isModified = true;
                    this.List.Remove(value);
                }
            }
        }

        /// <summary>
        /// Check if value is from the correct type. Only ICommands are allowed.
        /// </summary>
        protected override void OnInsert(int index, object value)
        {
            if (!(value is ICommand))
            {
                throw new ArgumentException("value must be of type ICommand.", "value");
            }
        }

        /// <summary>
        /// Check if value is from the correct type. Only ICommands are allowed.
        /// </summary>
        protected override void OnRemove(int index, object value)
        {
            if (!(value is ICommand))
            {
                throw new ArgumentException("value must be of type ICommand.", "value");
            }
        }

        /// <summary>
        /// Check if value is from the correct type. Only ICommands are allowed.
        /// </summary>
        protected override void OnSet(int index, object oldValue, object newValue)
        {
            if (!(newValue is ICommand))
            {
                throw new ArgumentException("value must be of type ICommand.", "value");
            }
        }

        /// <summary>
        /// Check if value is not null and it is from the correct type. Only ICommands are allowed.
        /// </summary>
        protected override void OnValidate(object value)
        {
            if (value == null)
            {
                throw new ArgumentNullException("value must not be null.", "value");
            }
            if (!(value is ICommand))
            {
                throw new ArgumentException("value must be of type ICommand.", "value");
            }
        }

        /// <summary>
        /// Compares the given object to the current instance and determines if they are equal
        /// </summary>
        /// <param name="obj">object to compare</param>
        /// <returns>true if the objects are equal otherwise false</returns>
        public override bool Equals(object obj)
        {
            try
            {
                if (obj == null || !(obj is ICommand || obj is ICommandList))
                {
                    return false;
                }
                ICommand command2 = (ICommand)obj;
                if (this.RawDataLength == command2.RawDataLength)
                {
                    bool flag = true;
                    byte[] buffer = this.RawData;
                    byte[] buffer2 = command2.RawData;
                    for (int i = 0; i < buffer.Length; i++)
                    {
                        if (buffer[i] != buffer2[i])
                        {
                            flag = false;
                            break;
                        }
                    }
                    return flag;
                }
                return false;
            }
            catch (Exception)
            {
                return false; // obj is not a command instance
            }
        }

        /// <summary>
        /// Get hashvode for a CommandList
        /// </summary>
        /// <returns>hashcode for the commandlist</returns>
        public override int GetHashCode()
        {
            int hash = 0;
            for (int i = 0; i < this.Count; i++)
            {
                hash = hash ^ this[i].GetHashCode();
            }
            return (hash);
        }

        /// <summary>
        /// Method to set communication internal variables from XML element
        /// </summary>
        /// <param name="node">an XmlElement representing the Command's properties</param>
        /// <returns>True in case of success</returns>
        public bool InitFromXmlNode(XmlElement node)
        {
            try
            {
                if (node != null)
                {
                    IEnumerator commandList = node.GetEnumerator();
                    XmlElement element;
                    XmlNodeList types = null;
                    string[] typesStr = null;

                    while (commandList.MoveNext())
                    {
                        // get command by command and deserialize telegrams from xmlNode
                        element = ((XmlElement)commandList.Current);
                        if (element != null)
                        {
                            if (element.Name == "usedCommandTypes")
                            {
                                types = element.ChildNodes;
                                if (types != null)
                                {
                                    typesStr = new String[types.Count];
                                    for (int x = 0; x < types.Count; x++)
                                    {
                                        typesStr[x] = types[x].Attributes["type"].Value;
                                    }
                                }
                            }
                            else if (element.Name == "cmd" || element.Name == "cmdList")
                            {
                                // telegram found
                                if (element.Attributes != null)
                                {
                                    int typeIndex = Int32.Parse(element.Attributes["typeIndex"].Value);
                                    String omType = typesStr[typeIndex].Replace(" ", "");

                                    Type type = GetTypeToDeserialize(omType);
                                    if (type != null)
                                    {
                                        ISerialization serialization = (ISerialization)Activator.CreateInstance(type);
                                        serialization.InitFromXmlNode(element);
                                        Add((ICommand)serialization);
                                    }
                                    else
                                    {
                                        _logger.Warn("CommandListImpl.InitFromXmlNode client tried to use unknown deserialization type: " + omType);
                                    }
                                }
                            }
                        }
                    }
                    return true;
                }
                else
                {
                    throw new ArgumentNullException("node", "CommandListImpl.InitFromXmlNode: node must not be null.");
                }
            }
            catch (Exception ex)
            {
                _logger.Fatal(String.Format("CommandListImpl.InitFromXmlNode node={0} Exception={1}", node != null ? node.InnerXml : "null", ex));
                return false;
            }
        }

        private Type GetTypeToDeserialize(String omType)
        {
            Type type = null;
            int posComma = omType.IndexOf(',');
            if (posComma != -1)
            {
                type = Type.GetType(omType.Substring(0, posComma));
            }
            if (type == null)
            {
                type = Type.GetType(omType);
            }
            if (type != null
                && (!typeof(ISerialization).IsAssignableFrom(type) || !typeof(ICommand).IsAssignableFrom(type)))
            {
                type = null;
            }
            return type;
        }

        /// <summary>
        /// Method to convert communication internal variables to XML element
        /// </summary>
        /// <returns>an XmlElement representing the Commands properties</returns>
        public XmlElement ToXmlNode(Boolean bEncodeBinToBase64)
        {
            XmlDocument xmlDoc = new XmlDocument();
            XmlElement tsXmlNode = xmlDoc.CreateElement("cmdList");

            XmlElement usedTypeList = xmlDoc.CreateElement("usedCommandTypes");
            tsXmlNode.AppendChild(usedTypeList);

            XmlElement tsCMDNode, tsTypeElement;

            string[] usedTypes = new string[this.Count];
            int usedTypesIndex = 0;
            int singleUsedType = 0;
            string assemblyName = "";
            for (int i = 0; i < this.Count; i++)
            {
                tsTypeElement = this[i].ToXmlNode(bEncodeBinToBase64);

                assemblyName = this[i].GetType().Assembly.GetName().Name;
                String omType = this[i].GetType().FullName + ", " + assemblyName;

                Boolean typeEntryFound = false;
                for (int j = 0; j < usedTypesIndex; j++)
                {
                    if (usedTypes[j] == omType)
                    {
                        //Type with this name already available
                        typeEntryFound = true;
                        singleUsedType = j;
                        break;
                    }
                }
                if (!typeEntryFound)
                {
                    usedTypes[usedTypesIndex] = omType;
                    tsCMDNode = xmlDoc.CreateElement("cmdType");
                    tsCMDNode.SetAttribute("typeIndex", usedTypesIndex.ToString());
                    tsCMDNode.SetAttribute("type", omType);

                    singleUsedType = usedTypesIndex;

                    usedTypesIndex++;
                    usedTypeList.AppendChild(tsCMDNode);
                }

                tsTypeElement.SetAttribute("typeIndex", singleUsedType.ToString());
                tsXmlNode.AppendChild(xmlDoc.ImportNode(tsTypeElement, true));
            }

            return tsXmlNode;
        }

        /// <summary>
        /// Create a "CallDown" command of the given command data and add this command to the end of. Egal which subcommand exists in the commandList.
        /// The "CallDown" command ("Non Boot KLA configuration: Call down" cmd= 0x3 0x7) references to a DRV program (usually stored in low priority memory) which shall be executed on the OM device.
        /// </summary>
        /// <returns>The index of inserted "CallDown" command</returns>
        public int Add(IList<byte> commandData)
        {
            ICommand _CALL_DOWN_KLA_CMD = ProtocolFactory.CreateCommand(commandData);
            return Add(_CALL_DOWN_KLA_CMD);
        }

        /// <summary>
        /// Gets or sets the raw data of the instance.
        /// </summary>
        public byte[] RawData
        {
            get
            {
                try
                {
                    byte[] rawdata = new byte[this.RawDataLength];
                    int actualPosition = 0;
                    for (int i = 0; i < this.Count; i++)
                    {
                        ICommand singleCmd = this[i];
                        Buffer.BlockCopy(singleCmd.RawData, 0, rawdata, actualPosition, singleCmd.RawDataLength);
                        actualPosition += singleCmd.RawDataLength;
                    }

                    return rawdata;
                }
                catch (Exception ex)
                {
                    _logger.Fatal("CommandListImpl.get_RawData Exception: " + ex.ToString());
                    return null;
                }
            }
            set
            {
                this.InnerList.Clear();
                this.Add(ProtocolFactory.CreateCommand(value));
            }
        }
        /// <summary>
        /// Returns the length of the raw data.
        /// </summary>
        public int RawDataLength
        {
            get
            {
                int length = 0;
                for (int i = 0; i < this.Count; i++)
                {
                    length += this[i].RawDataLength;
                }
                return length;
            }
        }
    }
}
