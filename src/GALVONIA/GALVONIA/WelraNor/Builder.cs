/*
 * Builds the pair of communication objects the driver uses from an OMConfig: one for the IOMComm
 * side and one for the IHermesComm side. BuildComm picks a serial tele processor, a Rubicon tele
 * processor, an Ethernet CommunicationManager or a combination of them. It then hands both results
 * to PlugInCMCIxverention, which may wrap them in proxies and start the CMC REST service,
 * depending on registry settings. If any step throws, the channels created so far are disposed and
 * the exception is passed on to the caller.
 */
using System;
using NLog;
using System.Net;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using Microsoft.Win32;
using GALVONIA.WelraNor.CMC.Service;
using GALVONIA.WelraNor.CMC.Service.Proxy;
using GALVONIA.Ethernet.Hermes;

namespace GALVONIA.WelraNor
{
    sealed class Builder
    {
        private static Logger _logger = LogManager.GetLogger(typeof(Builder).ToString());

        /// <summary>
        /// Creates the communication environment
        /// </summary>
        /// <param name="configuration"></param>
        /// <param name="omComm"></param>
        /// <param name="hermesComm"></param>
        /// <param name="inputContext"></param>
        public static void BuildComm(OMConfig configuration, out IOMComm omComm, out IHermesComm hermesComm, IInputDataSynchronizationContext inputContext)
        {
            // Both arguments are checked before anything is created, so a null argument leaves no
            // channel open.
            if (inputContext == null)
            {
                throw new ArgumentException("inputContext must not be null");
            }
            if (configuration == null)
            {
                throw new ArgumentException("configuration must not be null");
            }
            // removes the ":" from portname
            string portname = configuration.ComPort.Replace(":", "");
            // The locals start as null so the catch block can tell which objects were already
            // created and dispose only those.
            IHermesCommChannel radioChannel = null;
            CommunicationManager ethernetConection = null;
            ConnectionSelector connSelector = null;
            MaxConnectionSelector maxConnSelector = null;
            try
            {
                // The branches are tested in this order. EnableOmb4 wins regardless of the other
                // flags. Otherwise, Ethernet alone or radio alone gets a single channel. The final
                // branch covers both Ethernet and radio enabled and also both disabled; for
                // example, EnableEthernet=false with EnableRadio=false still builds serial plus
                // Ethernet.
                if (configuration.EnableOmb4)
                {
                    ProtocolFactory.CreateRubiconTeleProcessor(configuration, out omComm, out radioChannel, inputContext);
                    ethernetConection = new CommunicationManager(new IPEndPoint(configuration.LocalIpAddress, configuration.ServerPort), configuration.MachineName,
                            inputContext, new TeleType0Creator(ProtocolFactory.CreateTelegramType0));
                    connSelector = new ConnectionSelector(new IHermesCommChannel[] { radioChannel, ethernetConection });
                    // The OM side combines the tele processor and the Ethernet manager, and the
                    // tele processor is also passed on its own as the second argument.
                    maxConnSelector = new MaxConnectionSelector(new IOMComm[] { omComm, ethernetConection }, omComm);

                    // Callers get the selectors rather than the individual channels, so each side
                    // reaches both connections through one object.
                    hermesComm = connSelector;
                    omComm = maxConnSelector;
                }
                else if (configuration.EnableEthernet && !configuration.EnableRadio)
                {
                    ethernetConection = new CommunicationManager(new IPEndPoint(configuration.LocalIpAddress, configuration.ServerPort), configuration.MachineName,
                            inputContext, new TeleType0Creator(ProtocolFactory.CreateTelegramType0));
                    // In Ethernet-only mode one CommunicationManager serves as both outputs, so
                    // both out parameters refer to the same object.
                    omComm = ethernetConection;
                    hermesComm = ethernetConection;
                }
                else if (!configuration.EnableEthernet && configuration.EnableRadio)
                {
                    // portname has its colons stripped, so for example "COM3:" becomes "COM3".
                    ProtocolFactory.CreateTeleProcessor(portname, configuration.BaudRate, out omComm, out radioChannel, inputContext);
                    hermesComm = radioChannel;
                }
                else
                {
                    ProtocolFactory.CreateTeleProcessor(portname, configuration.BaudRate, out omComm, out radioChannel, inputContext);
                    ethernetConection = new CommunicationManager(new IPEndPoint(configuration.LocalIpAddress, configuration.ServerPort), configuration.MachineName,
                            inputContext, new TeleType0Creator(ProtocolFactory.CreateTelegramType0));
                    connSelector = new ConnectionSelector(new IHermesCommChannel[] { radioChannel, ethernetConection });
                    maxConnSelector = new MaxConnectionSelector(new IOMComm[] { omComm, ethernetConection }, omComm);

                    hermesComm = connSelector;
                    omComm = maxConnSelector;
                }

                // This runs last so that any proxy wraps the final objects, including the
                // selectors; it logs its own failures instead of throwing.
                PlugInCMCIxverention(ref omComm, ref hermesComm);
            }
            catch
            {
                // Cleaning up on errors
                if (connSelector != null)
                {
                    connSelector.Dispose();
                }

                if (ethernetConection != null)
                {
                    ethernetConection.Dispose();
                }

                if(radioChannel != null)
                {
                    radioChannel.Dispose();
                }

                // The selector is disposed before the channels it combines, and then the original
                // exception is rethrown with its stack intact.
                throw;
            }
        }

        /// <summary>
        /// The comm objects are replaced by proxies and the service is started only when all of
        /// these exist: the registry key, an integer Enabled that is not 0, and an integer Port. A
        /// missing value makes the method return silently, while a non-integer value is logged as
        /// an error first.
        /// </summary>
        private static void PlugInCMCIxverention(ref IOMComm omComm, ref IHermesComm hermesComm)
        {
            try
            {
                int port = 8080;

                var key = Registry.LocalMachine.OpenSubKey(@"SOFTWARE\GALVONIA\CMCProvider");
                if (key == null)
                {
                    return;
                }

                var value = key.GetValue("Enabled");
                if (value == null)
                {
                    return;
                }

                // GetValue returns a REG_DWORD value as int, so a string value such as "1" fails
                // this test.
                if (!(value is int))
                {
                    _logger.Error("CMC REST service not started. The registy entry for Enabled must be an integer.");
                    return;
                }

                if ((int) value == 0)
                {
                    return;
                }

                value = key.GetValue("Port");
                if (value == null)
                {
                    return;
                }

                if (value is int)
                {
                    port = (int) value;
                }
                else
                {
                    _logger.Error("CMC REST service not started. The registy entry for Port must be an integer.");
                    return;
                }

                // A null comm object is left unwrapped. Each non-null one is replaced through the
                // ref parameter, so BuildComm's out values become the proxies.
                if (omComm != null)
                {
                    omComm = new OMCommProxy(omComm);
                }
                if (hermesComm != null)
                {
                    hermesComm = new HermesCommProxy(hermesComm);
                }

                // CMCService is a shared instance: if it is already running, the port read here is
                // ignored and the earlier port stays in effect.
                if (CMCService.Instance.IsStarted == false)
                {
                    CMCService.Instance.Port = port;
                    _logger.Debug("Starting the CMC REST service (Port: " + port + ")");
                    CMCService.Instance.Start();
                }
            }
            catch (Exception e)
            {
                // Failures are only logged, so a broken CMC setup does not stop BuildComm; if the
                // exception came after the proxies were assigned, they remain in place.
                _logger.ErrorException("Failed to start the CMC REST service", e);
            }
        }
    }
}
