/*
 * Loads the agent library into its own AppDomain and keeps the newest copy loaded. On first use,
 * and then every 3 seconds, it picks the highest-numbered BDPAgent_N.dll. If that file differs
 * from the loaded one, it stops the old agent manager, unloads the old domain and creates a fresh
 * domain. It then creates the factory and the agent manager inside that domain and makes a new
 * uploader. The whole swap runs under LibUpgradeSyncLock, which FENVIVIADataUploader also holds
 * around every forwarded call, so calls wait until a swap finishes.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Security.Policy;
using System.Timers;
using BDPAgent;
using PriraRex.AgentServiceInterface;
using PriraRex.BDPInterface;
using PriraRex.RENVERELInterface;
using PriraRex.Infrastructure;
using log4net;
using log4net.Core;
using PriraRex.Logger;
// ReSharper disable InconsistentNaming

namespace PriraRex
{
    internal static class BDPAgentLoader
    {
        /// <summary>
        /// Shared with FENVIVIADataUploader, which holds it around each forwarded call, so an
        /// unload can't start while a call is inside the agent domain.
        /// </summary>
        public static readonly QueuedLock LibUpgradeSyncLock = new QueuedLock();

        /// <summary>
        /// Guards uploader creation, which both InitUploader and the reload path can trigger from
        /// different threads.
        /// </summary>
        private static readonly object UploaderInitLock;
        
        private static readonly ILog Log = Logger.Logger.Log;

        private static AppDomain _agentAppDomain;
        /// <summary>
        /// Used only to give each new domain a distinct name, e.g. AgentAppDomain0 and then
        /// AgentAppDomain1.
        /// </summary>
        private static int _appDomainCounter;
        /// <summary>
        /// Fires every 3000 ms to look for a newer library file.
        /// </summary>
        private static readonly Timer Timer;

        public static INCRDataUploaderFactoryInternal InnerFactory { get; private set; }
        public static INCRDataUploader InnerUploader { get; set; }
        
        public static IAgentManager AgentManager { get; private set; }
   
        /// <summary>
        /// Set by InitUploader. While _storeId is null, InitInternalUploader creates no uploader.
        /// </summary>
        static string _companyId;
        static string _storeId;
        static string _terminalId;

        /// <summary>
        /// Runs the first load synchronously on first use of the class. The timer is wired and
        /// started only if that load returns without throwing.
        /// </summary>
        static BDPAgentLoader()
        {
            UploaderInitLock = new object();

            Timer = new Timer(3000);

            try
            {
                LoadBDPAgentLibrary();
                // System.Timers.Timer raises Elapsed on a pool thread, so reloads run alongside
                // uploader calls and are ordered with them only through LibUpgradeSyncLock.
                Timer.Elapsed += LibraryCheckTimerElapsed;
                Timer.Start();
            }
            catch (Exception ex)
            {
                Log.Fatal("Failed to load and initialize BDP Agent library", ex);
            }
        }

        public static void InitUploader(string companyId, string storeId, string terminalId)
        {
            _companyId = companyId;
            _storeId = storeId;
            _terminalId = terminalId;

            // If the library is already loaded, this creates the uploader right away; otherwise
            // the next successful load creates it with these stored ids.
            InitInternalUploader();
        }

        /// <summary>
        /// Name of the file currently loaded, in the form FindMostRecentAgentVersion returns, so
        /// the two can be compared as plain strings.
        /// </summary>
        private static string _lastLib;
        
        private static void LoadBDPAgentLibrary()
        {
            try
            {
                LibUpgradeSyncLock.Enter();

                var libraryFile = FindMostRecentAgentVersion();

                if (libraryFile == null)
                {
                    Log.Fatal("No BDPAgent library present");
                    return;
                }

                // The usual timer tick ends here, because the newest file is the one already
                // loaded.
                if (_lastLib == libraryFile)
                    return;

                _lastLib = libraryFile;

                Log.InfoFormat("Going to load new version of BDPAgent: {0}", libraryFile);

                // The manager is stopped before its domain is unloaded, while the proxy still
                // works.
                if (AgentManager != null)
                {
                    AgentManager.StopProcessing();
                }

                if (_agentAppDomain != null)
                {
                    AppDomain.Unload(_agentAppDomain);
                    _agentAppDomain = null;

                    // Clearing these makes InitInternalUploader build a new uploader against the
                    // new domain.
                    InnerUploader = null;
                    AgentManager = null;
                }

                // Starts from a copy of the current domain's settings. Shadow copying into the
                // "agent" cache makes the new domain load a cached copy, so BDPAgent.dll on disk
                // can be overwritten by a later upgrade.
                var setup = AppDomain.CurrentDomain.SetupInformation;
                setup.CachePath = "agent";
                setup.ApplicationBase = ".";
                setup.ShadowCopyFiles = "true";

                _agentAppDomain = AppDomain.CreateDomain("AgentAppDomain" + _appDomainCounter++,
                    null, setup);

                // The chosen file is copied to BDPAgent.dll before any type is created, because
                // the assembly name "BDPAgent" is resolved from that file under the application
                // base ".".
                File.Copy(libraryFile, "BDPAgent.dll", true);
                
                // Both objects are created inside the agent domain; this domain only receives
                // proxies cast to the shared interfaces.
                var agentFactory =
                    (IAgentFactory)
                        _agentAppDomain.CreateInstanceAndUnwrap("BDPAgent",
                            "BDPAgent.AgentFactory");
                AgentManager = agentFactory.GetManager();

                InnerFactory =
                    (INCRDataUploaderFactoryInternal)
                        _agentAppDomain.CreateInstanceAndUnwrap("BDPAgent",
                            "BDPAgent.FENVIVIADataUploaderFactoryInternal");

                // Leaves InnerUploader null. Because _lastLib is already set, this file isn't
                // tried again until a higher number appears.
                if (AgentManager == null)
                {
                    Log.Fatal("Did not find IAgentManager interface in the loaded BDPAgent");
                    return;
                }

                // Only logged: InitInternalUploader then creates nothing, since it needs a
                // factory.
                if (InnerFactory == null)
                {
                    Log.Fatal("Did not find INCRDataUploaderFactoryInternal interface in the loaded BDPAgent");
                }

                InitInternalUploader();
            }
            catch
            {
                // Clearing the loaded name makes the next timer tick retry the same file.
                _lastLib = null;
                throw;
            }
            finally
            {
                LibUpgradeSyncLock.Exit();
            }
        }

        /// <summary>
        /// Returns the highest-numbered file name, e.g. "BDPAgent_12.dll" when BDPAgent_3.dll and
        /// BDPAgent_12.dll exist, or null when none match.
        /// </summary>
        private static string FindMostRecentAgentVersion()
        {
            var files = Directory.GetFiles(".", "BDPAgent_*.dll");

            if (!files.Any())
                return null;

            var maxVersion = files.Select(file =>
            {
                // For ".\BDPAgent_12.dll", '_' sits at index 10, so removing 11 characters from
                // ".\BDPAgent_12" leaves "12". A suffix that isn't a number throws
                // FormatException.
                var result = Convert.ToInt32(file.Replace(".dll", "").Remove(0, file.IndexOf('_') + 1));

                return result;
            }).Concat(new[] { 0 }).Max();


            return string.Format("BDPAgent_{0}.dll", maxVersion);
        }

        static void LibraryCheckTimerElapsed(object sender, ElapsedEventArgs args)
        {
            LoadBDPAgentLibrary();
        }

        /// <summary>
        /// Creates an uploader only when none exists, a factory is loaded and a store id has been
        /// set. It then starts the agent manager, so processing begins once both the library and
        /// the ids are present.
        /// </summary>
        private static void InitInternalUploader()
        {
            lock (UploaderInitLock)
            {
                if (InnerUploader == null && InnerFactory != null && _storeId != null)
                {
                    InnerUploader = BDPAgentLoader.InnerFactory.CreateUploader(_companyId, _storeId, _terminalId);
                    AgentManager.StartProcessing();
                }
            }
        }
    }
}
