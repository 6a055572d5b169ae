/*
 * Indexes the script files of a ResourcesPathInfo by their full path. The files are read once, at
 * construction. A repeated path would make Add throw.
 */
using System.Collections.Generic;
using System.IO;

namespace GALVONIA.WelraNor.Hermes.Resources
{
    internal class Scripts
    {
        internal Scripts(ResourcesPathInfo resInfo)
        {
            _resInfo = resInfo;
            this.Init();
        }

        private Dictionary<string,FileInfo> _scripts = new Dictionary<string,FileInfo>();

        ResourcesPathInfo _resInfo;


        private void Init()
        {
            _scripts.Clear();

            foreach (FileInfo f in _resInfo.GetScriptFiles())
            {
                _scripts.Add(f.FullName, f);
            }
        }

    }
}
