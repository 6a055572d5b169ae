/*
 * Sets the NLog configuration for the driver. It prefers WelraNorNLog.config in the application
 * base directory; otherwise it takes whatever configuration NLog already has, ignoring any error
 * while reading it, and assigns the result back to LogManager.Configuration.
 */
using System;
using System.IO;
using NLog;
using NLog.Common;
using NLog.Config;

namespace GALVONIA.WelraNor
{
    class NLogUtils
    {
        public static void Init()
        {
            LoggingConfiguration config = null;

            // loads the configuration file, if it exists
            string configFilePath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WelraNorNLog.config");
            if (File.Exists(configFilePath))
            {
                InternalLogger.Debug("Attempting to load config from {0}", configFilePath);
                config = new XmlLoggingConfiguration(configFilePath);
            }

            // no config until now, try again
            if (config == null)
            {
                try
                {
                    config = LogManager.Configuration;
                }
                catch { }
            }

            LogManager.Configuration = config;
        }
    }
}
