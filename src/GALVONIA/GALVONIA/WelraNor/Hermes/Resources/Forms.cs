/*
 * Loads all form resources for one language and indexes them by form name. While loading, it
 * switches the language of the shared IDProvider to this language so that IDs are resolved for it.
 * After the last file it sets the provider back to the previous language. A form whose loading
 * throws NotSupportedException is logged and skipped. A name that is already taken aborts loading
 * with an exception.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Forms;
using NLog;

namespace GALVONIA.WelraNor.Hermes.Resources
{
    internal class Forms
    {
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Resources.Forms");

        private ResourcesPathInfo _resInfo;
        private IResources _resources;
        private string _language;
        /// <summary>
        /// Keyed by the Name the form resource declares, not by its file path.
        /// </summary>
        private IDictionary<string, Form> _formsByName = new Dictionary<string, Form>();

        public Forms(String lanugage, ResourcesPathInfo resInfo, IResources res)
        {
            this.Init(lanugage, resInfo, res);
        }

        public String Language { get { return _language; } }

        /// <summary>
        /// Returns the live dictionary, not a copy.
        /// </summary>
        public IDictionary<string, Form> FromsByName { get { return this._formsByName; } }

        private void Init(String lanugage, ResourcesPathInfo resInfo, IResources res)
        {
            this._resources = res;
            this._language = lanugage;
            this._resInfo = resInfo;

            IEnumerable<String> formFiles = _resInfo.GetFormPaths(_language);

            // res must be a ResourcesImpl, otherwise this cast throws InvalidCastException.
            string originalLanguage = ((ResourcesImpl)_resources).IDProvider.Language;
            // we have to change the language for the ressource IDs to be right
            // when subziting layers and fields
            ((ResourcesImpl)_resources).IDProvider.Language = _language;

            foreach (string formPath in formFiles)
            {
                // A new error string is created for every form and passed by reference to the
                // loader.
                string error = String.Empty;    // reused

                Form f = null;
                try
                {
                    f = Frontend.LoadFormResource(formPath, _resources, ref error);
                }
                catch (NotSupportedException e)
                {
                    _logger.ErrorException("Error loading form resource from " + formPath, e);
                    // The failing file is skipped and the remaining files are still loaded.
                    continue;
                }

                // force building of command collection here and not at some unusual event like becoming
                // an activated form etc; this prevents unnecessary compilations
                f.GetCommands(true);
                f.GetLastCommands(true);

                // Names must be unique within one language. A duplicate throws, and the message
                // names the IDs of both forms.
                if (this._formsByName.ContainsKey(f.Name))
                    throw new Exception("Loading resources... The forms with the IDs " + f.ID + " and " + this._formsByName[f.Name].ID + " use the same name:  " + f.Name + ". Form names must be unique!");
                else
                    this._formsByName.Add(f.Name, f);
            }

            ((ResourcesImpl)_resources).IDProvider.Language = originalLanguage;

        }
    }
}
