using System.Collections.Generic;
using System.IO;

namespace GALVONIA.WelraNor.Hermes.Resources
{
    public class KeyboardDefinitions
    {
        internal KeyboardDefinitions(ResourcesPathInfo resInfo)
        {
            _resInfo = resInfo;
            this.Init();
        }

        private Dictionary<string, KeyboardDefinition> _byName = new Dictionary<string, KeyboardDefinition>(16);

        private ResourcesPathInfo _resInfo;


        private void Init()
        {
            foreach (FileInfo f in _resInfo.GetKeyboardDefinitionFiles(false)) // inner files only
            {
                if (f.Extension == ".xml")
                {
                    KeyboardDefinition kbDef = KeyboardDefinition.Load(f);
                    if (kbDef != null)
                        _byName.Add(kbDef.Name, kbDef);
                }
            }
        }

        /// <summary>
        /// Gets the KeyboardDefinition of the given name. Throws a KeyNotFoundException if the name is not contained in this KeyboardDefinitions collection.
        /// </summary>
        /// <param name="name">The name to look for.</param>
        /// <returns>An instance of KeyboardDefinition with the given name.</returns>
        public KeyboardDefinition this[string name]
        {
            get
            {
                // note: will throw an exception if name does not exist!
                return _byName[name];
            }
        }

    }
}
