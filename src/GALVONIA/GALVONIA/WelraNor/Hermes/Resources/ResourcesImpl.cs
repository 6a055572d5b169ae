/*
 * Keeps one resource set per device. The set holds the record, keyboard, image and script
 * definitions and the per-language forms read from a local resource directory, plus an ID provider
 * shared with the loaded forms. Init sets the directory and Reset reloads everything from it. Init
 * and language changes are refused while the device's frontend has forms loaded. Download copies
 * all resource files to the device under res/. LoadForm parses one form file again and tells the
 * device to load it. GetChecksum delegates to a ClientChecksum that is created on first use.
 */
using System;
using System.Collections.Generic;
using System.IO;
using GALVONIA.WelraNor.Hermes.FileIO;
using GALVONIA.WelraNor.Hermes.Forms;
using NLog;

namespace GALVONIA.WelraNor.Hermes.Resources
{
    internal class ResourcesImpl : IResources, IDisposable
    {
        #region [ Static ]

        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Resources.ResourceImpl");

        /// <summary>
        /// The path under which all resources are located on the Hermes device.
        /// </summary>
        internal const String RESSOURCE_PATH_ON_DEVICE = "res/";
        /// <summary>
        /// The path under which all ressources for forms are located on the Hermes device.
        /// Except for images, which are located 1 level deeper.
        /// </summary>
        internal const String RESSOURCE_FORMS_PATH_ON_DEVICE = RESSOURCE_PATH_ON_DEVICE + "forms/";

        public const string DEFAULT_LANGUAGE = "(default)";

        /// <summary>
        /// Cache keyed by device. GetRessources returns the same instance for a device on every
        /// call.
        /// </summary>
        private static IDictionary<IHermesDevice, ResourcesImpl> _resources = new Dictionary<IHermesDevice, ResourcesImpl>(4);

        public static IResources GetRessources(IHermesDevice device)
        {
            if (_resources.ContainsKey(device))
                return _resources[device];
            else
            {
                // A new instance has no resource path yet, so Init must be called before its
                // resources are used.
                ResourcesImpl res = new ResourcesImpl();
                res.Device = device;
                _resources.Add(device, res);
                return res;
            }
        }
        #endregion
        #region [ Temporary implementation for loading form resources to become operational ]
        /// <summary>
        /// Minimal IResources that LoadForm hands to Frontend.LoadFormResource. It supplies its own
        /// ID provider plus the record and keyboard definitions of the owning instance. Init does
        /// nothing, and Language, Images, Download, GetChecksum and Scripts throw when used.
        /// </summary>
        internal class TempResources : IResources
        {
            #region IResources Members

            public void Init(string resPath)
            {
            }

            public IIDProvider IDProvider
            {
                get { return _idProvider; }
            }

            /// <summary>
            /// Separate from the owner's provider. LoadForm assigns the owner's shared provider to
            /// the form after parsing.
            /// </summary>
            private IIDProvider _idProvider = new HermesFrontendIDProvider();

            #region IResources replacement members

            private RecordDefinitions _recDefs;
            public RecordDefinitions RecordDefinitions
            {
                get { return _recDefs; }
                internal set { _recDefs = value; }
            }

            public string Language
            {
                get { throw new Exception("The method or operation is not implemented."); }
                set { throw new Exception("The method or operation is not implemented."); }
            }

            public Images Images
            {
                get { throw new Exception("The method or operation is not implemented."); }
            }

            public void Download(ProgressDelegate progress)
            {
                throw new Exception("The method or operation is not implemented.");
            }

            private KeyboardDefinitions _kbDefs;
            public KeyboardDefinitions KeyboardDefinitions
            {
                get { return _kbDefs; }
                internal set { this._kbDefs = value; }
            }

            public void GetChecksum(ChecksumCallback callback)
            {
                throw new Exception("The method or operation is not implemented.");
            }

            public Scripts Scripts
            {
                get
                {
                    throw new Exception("The method or operation is not implemented.");
                }
            }
            #endregion
            #endregion
        }

        #endregion

        #region [ Local vars ]

        /// <summary>
        /// Shared ID provider. Reset replaces it with a new instance, and the Language setter keeps
        /// its language in step with _curLanguage.
        /// </summary>
        private IIDProvider _idProvider = new HermesFrontendIDProvider();
        private IDictionary<string, Forms> _formsPerLanguage = new Dictionary<string, Forms>();
        /// <summary>
        /// Starts at "(default)" and Reset returns to it. The setter accepts only keys that exist
        /// in FromsPerLanguage.
        /// </summary>
        private string _curLanguage = DEFAULT_LANGUAGE;

        private ClientChecksum _checksum;

        private IHermesDevice _device;

        #endregion

        #region [ Constructor ]

        internal ResourcesImpl()
        {
        }

        #endregion

        #region IResources Members

        public IIDProvider IDProvider
        {
            get { return _idProvider; }
        }

        /// <summary>
        /// The path info is set before Reset because Reset loads resources only when a path is
        /// present.
        /// </summary>
        public void Init(string resPath)
        {
            _logger.Debug("ResourcesImpl.Init start - resPath=" + resPath);

            // When Device is null this check is skipped. Otherwise Device must be a HermesDevice
            // whose Frontend is a Frontend, or the casts throw.
            if (this.Device != null && ((Frontend)((Devices.Hermes.HermesDevice)this.Device).Frontend).Forms.Count > 0)
                throw new Exception("Resources.Init is only allowed to be called if no Form / Widget is currently running / instantiated! It is best done via WelraNor.Hermes.DevicePowerOn event.");
            this._resPathInfo = new ResourcesPathInfo(resPath);
            this.Reset();

            _logger.Debug("ResourcesImpl.Init end");
        }

        public IHermesDevice Device
        {
            get
            {
                return this._device;
            }
            set
            {
                this._device = value;
            }
        }

        internal void Reset()
        {
            _logger.Debug("ResourcesImpl.Reset");

            // reset shared ID provider
            _idProvider = new HermesFrontendIDProvider();

            // The per-language forms are rebuilt below, so they pick up the new ID provider.
            _formsPerLanguage.Clear();

            // reset de-init others
            if (_checksum != null)
                _checksum.Dispose();
            // Disposing and clearing the checksum makes the next GetChecksum call create a fresh
            // one.
            _checksum = null;

            // load again 
            _curLanguage = DEFAULT_LANGUAGE;

            // Without a path, only the state above is reset and the resource collections are not
            // rebuilt.
            if (_resPathInfo != null)
            {
                _records = new RecordDefinitions(this.RessourcesInfo);
                _images = new Images(this.RessourcesInfo);
                _keyboards = new KeyboardDefinitions(this.RessourcesInfo);
                _scripts = new Scripts(this.RessourcesInfo);

                // Passing this lets each Forms constructor cast it back and temporarily set the
                // language of the new ID provider while it parses.
                foreach (string curFormLang in this.RessourcesInfo.FormLanguages)
                {
                    Forms forms = new Forms(curFormLang, this.RessourcesInfo, this);
                    _formsPerLanguage.Add(curFormLang, forms);
                }
            }
        }

        /// <summary>
        /// Throws until Init has set a path. RecordDefinitions, KeyboardDefinitions, Images and
        /// Scripts do not check this and return null before Init.
        /// </summary>
        public ResourcesPathInfo RessourcesInfo
        {
            get
            {
                if (_resPathInfo == null)
                    throw new Exception("Before using resources they must be initialized by using .Init(...)");
                return _resPathInfo;
            }
        }

        ResourcesPathInfo _resPathInfo;

        public RecordDefinitions RecordDefinitions
        {
            get
            {
                return this._records;
            }
        }
        private RecordDefinitions _records;

        public KeyboardDefinitions KeyboardDefinitions
        {
            get
            {
                return this._keyboards;
            }
        }
        private KeyboardDefinitions _keyboards;

        public Images Images
        {
            get
            {
                return this._images;
            }
        }
        private Images _images;

        public Scripts Scripts { get { return _scripts; } }
        Scripts _scripts;

        /// <summary>
        /// Guards on the path field directly, so it throws InvalidOperationException rather than
        /// the generic exception RessourcesInfo throws.
        /// </summary>
        public IDictionary<string, Forms> FromsPerLanguage
        {
            get
            {
                if (_resPathInfo == null)
                    throw new InvalidOperationException("Resources must be initialized before they are useable.");
                return _formsPerLanguage;
            }
        }


        ResDownloader _resDownloader;

        /// <summary>
        /// Files are queued in a fixed order: forms for every language, record definitions,
        /// keyboard definitions, themes, images, scripts, then string tables per language. The
        /// downloader copies them in that order.
        /// </summary>
        public void Download(ProgressDelegate progress)
        {
            _logger.Debug("ResourcesImpl.Download start - progress is " + (progress == null ? "null" : "not null"));

            if (_resPathInfo == null)
                throw new InvalidOperationException("Not able to download resources because these are not initialized. See IResources.Init(...) for details.");

            // collect all files in project to download in queue 
            Queue<String> filesToDownload = new Queue<string>();

            // Forms
            foreach (string fLang in RessourcesInfo.FormLanguages)
            {
                foreach (string path in RessourcesInfo.GetFormPaths(fLang))
                {
                    filesToDownload.Enqueue(path);
                }
            }

            // Record definitions
            foreach (FileInfo f in RessourcesInfo.GetRecordDefinitionFiles())
            {
                filesToDownload.Enqueue(f.FullName);
            }

            // Keyboard definitions
            foreach (FileInfo f in RessourcesInfo.GetKeyboardDefinitionFiles(true))
            {
                filesToDownload.Enqueue(f.FullName);
            }

            // Themes
            foreach (FileInfo f in RessourcesInfo.GetThemeFiles())
            {
                filesToDownload.Enqueue(f.FullName);
            }

            // Images
            foreach (FileInfo f in RessourcesInfo.GetImageFiles())
            {
                filesToDownload.Enqueue(f.FullName);
            }

            // Scripts
            foreach (FileInfo f in RessourcesInfo.GetScriptFiles())
            {
                filesToDownload.Enqueue(f.FullName);
            }

            // String tables
            foreach (string fLang in RessourcesInfo.StringLanguages)
            {
                foreach (string path in RessourcesInfo.GetStringPaths(fLang))
                {
                    filesToDownload.Enqueue(path);
                }
            }

            // Runs synchronously: DoDownload returns after all copies and the final transmit.
            // While it runs, the downloader is kept in a field so Dispose can reach it.
            _resDownloader = new ResDownloader(this.Device, progress, this.RessourcesInfo);
            _resDownloader.DoDownload(filesToDownload);
            _resDownloader.Dispose();
            _resDownloader = null;
            
            _logger.Debug("ResourcesImpl.Download end");
        }

        /// <summary>
        /// The checksum object is created on the first call and reused afterwards.
        /// Path.GetDirectoryName("res/") gives "res".
        /// </summary>
        public void GetChecksum(ChecksumCallback callback)
        {
            _logger.Debug("ResourcesImpl.GetChecksum - callback is " + (callback == null ? "null" : "not null"));

            if (_checksum == null)
                this._checksum = new ClientChecksum(this.Device, Path.GetDirectoryName(ResourcesImpl.RESSOURCE_PATH_ON_DEVICE));

            _checksum.GetChecksum(callback);
        }

        public string Language 
        { 
            get
            {
                return this._curLanguage;
            }
            set
            {
                // Assigning the current language does nothing, even while forms are loaded.
                if (this._curLanguage != value)
                {
                    // Goes through FromsPerLanguage, which throws InvalidOperationException before
                    // Init.
                    if (!this.FromsPerLanguage.ContainsKey(value))
                        throw new Exception("The language requested is not provided with the assigned ressources. Setting the new language is ignored. (Language stays " + this._curLanguage + ")");
                    else
                    {
                        int numForms = ((Frontend)((Devices.Hermes.HermesDevice)this.Device).Frontend).Forms.Count;
                        if (numForms > 0)
                            throw new Exception("Changing the language is only possible if no form is currently loaded for this device! (currently loaded forms count = " + numForms);

                        this._curLanguage = value;
                        this._idProvider.Language = this._curLanguage;

                        // change device's resource path
                        Macros dmacros = (Macros)((Devices.Hermes.HermesDevice)this.Device).Macros;
                        // Example: language "de" sets the device's form resource path to
                        // "res/forms/de".
                        String resPath = RESSOURCE_FORMS_PATH_ON_DEVICE + this._curLanguage;
                        dmacros.SetFormResourcePath(resPath);
                    }
                }
            }
        }

        /// <summary>
        /// Looks the name up among the forms of the current language. It returns null if the name
        /// is unknown or its resource file no longer exists. Otherwise it parses the file again
        /// into a new Form, attaches the shared ID provider and the device's frontend, moves
        /// pending frontend commands to the output buffer, and asks the device to load the form by
        /// ID.
        /// </summary>
        public Form LoadForm(String name)
        {
            _logger.Debug("ResourcesImpl.LoadForm - name=" + name);

            IMacrosInternal macros = ((Devices.Hermes.HermesDevice)this.Device).Macros;

            // check form by name and try to find it under that name
            if (!this.FromsPerLanguage[this.Language].FromsByName.ContainsKey(name))
                return null;

            Form possibleForm = this.FromsPerLanguage[this.Language].FromsByName[name];
            // check that form ID actually has a resource associated
            if (!System.IO.File.Exists(possibleForm.RessourcePath))
            {
                return null;
            }

            string error = String.Empty;
            TempResources tempResources = new TempResources();
            tempResources.RecordDefinitions = this.RecordDefinitions;
            tempResources.KeyboardDefinitions = this.KeyboardDefinitions;
            Form form = Frontend.LoadFormResource(possibleForm.RessourcePath, tempResources, ref error);
            form.GetCommands(true);

            form.IDProvider = this.IDProvider;

            // A non-empty error string from the loader becomes an exception, so the form is
            // neither attached nor loaded.
            if (error != String.Empty)
                throw new Exception(error);
            else
            {
                Frontend fFrontend = ((Devices.Hermes.HermesDevice)this.Device).Frontend as Frontend;
                form.Parent = fFrontend;
                // Called before macros.LoadForm, so pending frontend commands reach the output
                // buffer ahead of the load request.
                fFrontend.TransferCmdsToOutBuffer();
                macros.LoadForm(form.ID);
                return form;
            }
        }

        #endregion

        public void Dispose()
        {
            // Reads the field into a local so the null check and the Dispose call act on the same
            // instance.
            ResDownloader resDL = this._resDownloader;
            if (resDL != null)
                resDL.Dispose();
        }

        /// <summary>
        /// Copies a queue of local resource files to the device one file at a time and reports
        /// progress in percent through the given delegate.
        /// </summary>
        private class ResDownloader : IDisposable
        {
            private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.Hermes.Resources.ResourceImpl.ResDownloader");
            
            private GALVONIA.Utils.Statistics.StatSubject<int, int> _outBuffSizeProvider;
            private ProgressDelegate _currentProgDelegate;
            private ResourcesPathInfo _pathInfo;
            private WelraNor.Hermes.FileIO.FileIOService _fileService;
            private GALVONIA.WelraNor.Devices.Hermes.HermesDevice _hermesDevice;

            public ResDownloader(IHermesDevice device, ProgressDelegate progress, ResourcesPathInfo pInfo)
            {
                _currentProgDelegate = progress;
                // Statistics subject for the send buffer size of this device, looked up by serial
                // number. DoDownload polls its Value.
                GALVONIA.Utils.Statistics.StatManager<int, int> manager = GALVONIA.Utils.Statistics.StatManager<int, int>.GetManager("GALVONIA.ProtocolLayer.Device.SEND_BUF_SIZE");
                this._outBuffSizeProvider = manager[device.SerialNumber];
                _pathInfo = pInfo;
                _hermesDevice = (Devices.Hermes.HermesDevice)device;
                _fileService = _hermesDevice.FileIO;
            }

            public void DoDownload(Queue<string> filesToDownload)
            {
                int skipDevicePathChars = 0;
                IFileIO fileIO = null;
                bool powerOnPending = false;


                // On radio connections, if a progress delegate is given, it first waits in 20 ms
                // steps until the send buffer size reaches 0. A pending power-on ends the wait and
                // skips all copying.
                if (_hermesDevice.ConnectionType == HermesManager.ConnectionType.RADIO)
                {
                    while (_outBuffSizeProvider.Value > 0 && _currentProgDelegate != null)
                    {
                        if (_hermesDevice.PowerOnPending)
                        {
                            powerOnPending = true;
                            break;
                        }
                        // test: is this slow enough to reset 'ontrip' timeout again
                        // for the 'spp-timeout'
                        System.Threading.Thread.Sleep(20);
                    }
                }

                if (!powerOnPending)
                {
                    long alreadyWritten = 0;
                    // Each local path is cut by the length of the resource root and mapped under
                    // res/. Example: root C:\proj and file C:\proj\forms\de\a.xml give
                    // \forms\de\a.xml, then /forms/de/a.xml, then res/forms/de/a.xml.
                    skipDevicePathChars = _pathInfo.RessourceRootPath.Length;
                    fileIO = ((ISol)_hermesDevice).FileIO;

                    //open stream on device (write mode)
                    int queueCount = filesToDownload.Count;
                    _logger.Info("Downloading " + queueCount + " files");
                    for (int i = 0; i < queueCount; i++)
                    {
                        string curClientFilePath = filesToDownload.Dequeue();
                        alreadyWritten++;

                        if (_hermesDevice.PowerOnPending)
                            break;

                        string curDevFilePath = curClientFilePath.Substring(skipDevicePathChars).Replace('\\', '/');
                        if (curDevFilePath[0] == '/')
                            curDevFilePath = RESSOURCE_PATH_ON_DEVICE + curDevFilePath.Remove(0, 1);
                        else
                            curDevFilePath = RESSOURCE_PATH_ON_DEVICE + curDevFilePath;

                        _logger.Info("Downloading file {0}: '{1}'\t\t-->'{2}'", i, curClientFilePath, curDevFilePath);
                        // Have to use Hermes. only because ISol does not offer CopyFileToDevice...
                        ((FileIOService)fileIO).CopyFileToDevice(curClientFilePath, curDevFilePath);
                        // how to give some more progress to user: each file give progrss addition 100/numFiles? => 500/54 = each file gives < 1%...
                        int progressPercent = (int)((100L * (long)alreadyWritten) / queueCount);
                        // 100 is held back in the loop and reported once after it. That final
                        // report also happens when copying stops early or is skipped.
                        if (progressPercent != 100 && _currentProgDelegate != null)
                        {
                            _currentProgDelegate(progressPercent);
                        }
                    }
                }

                if (_currentProgDelegate != null)
                {
                    _currentProgDelegate(100);
                }

                // Transmit just to make sure
                _fileService.Device.Transmit();
            }

            public void Dispose()
            {
            }
        }

    }
}
