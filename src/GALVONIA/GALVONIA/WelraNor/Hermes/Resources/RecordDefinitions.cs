/*
 * Loads every record definition file from a ResourcesPathInfo. It indexes the resulting
 * definitions both by ID and by name, and both dictionaries hold the same objects. A repeated ID
 * or name makes Add throw and aborts construction.
 */
using System;
using System.Collections.Generic;
using System.IO;
using GALVONIA.WelraNor.Hermes.Data;

namespace GALVONIA.WelraNor.Hermes.Resources
{
    public class RecordDefinitions
    {
        private ResourcesPathInfo _resInfo;

        private IDictionary<int, RecordDefinition> _byID = new Dictionary<int, RecordDefinition>(16);
        private IDictionary<string, RecordDefinition> _byName = new Dictionary<string, RecordDefinition>(16);

        internal RecordDefinitions(ResourcesPathInfo resInfo)
        {
            _resInfo = resInfo;

            this.Init();
        }

        private void Init()
        {
            foreach (FileInfo f in _resInfo.GetRecordDefinitionFiles())
            {
                RecordDefinition r = new RecordDefinition(f.FullName);
                this._byID.Add(r.ID, r);
                this._byName.Add(r.Name, r);
            }
        }

        /// <summary>
        /// Returns the live dictionary, not a copy.
        /// </summary>
        internal IDictionary<int, RecordDefinition> ByID { get { return this._byID; } }

        public RecordDefinition this[String name]
        {
            // Throws KeyNotFoundException for an unknown name; use ContainsKey to test first.
            get { return _byName[name]; }
        }

        public bool ContainsKey(String name)
        {
            return this._byName.ContainsKey(name);
        }
    }
}
