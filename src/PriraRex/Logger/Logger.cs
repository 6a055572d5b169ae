/*
 * Sets up the shared log4net logger once, in the static constructor. It writes to PriraRexLog.txt
 * in the working directory and replaces the file at each start. The file rolls at 1 MiB (1048576
 * bytes), five backups are kept, and Debug and higher levels are written.
 */
using System.Net.NetworkInformation;
using log4net;
using log4net.Appender;
using log4net.Config;
using log4net.Layout;
using log4net.Core;


namespace PriraRex.Logger
{
    public class Logger
    {
         public static readonly ILog Log = log4net.LogManager.GetLogger(typeof(Logger));

         static Logger()
         {
             string TemplatePath = "PriraRexLog.txt";

             var layout = new PatternLayout
             {
                 ConversionPattern = "%date{dd-MM-yyyy HH:mm:ss:ffff} [%t] %-5p - %m%n"
             };
             // ActivateOptions must run after the properties are set so the layout and appender
             // apply them.
             layout.ActivateOptions();

             var appender = new RollingFileAppender()
             {
                 Layout = layout,
                 File = TemplatePath, 
                 AppendToFile = false, 
                 MaxFileSize = 1048576L, 
                 MaxSizeRollBackups = 5, 
                 ImmediateFlush = true, 
                 PreserveLogFileNameExtension = true, 
                 Threshold = Level.Debug
             };

             appender.ActivateOptions();
             // Attaches the appender to the root of the repository, so every logger obtained from
             // log4net writes there, not only this class's Log.
             BasicConfigurator.Configure(appender);
         }
    }
}
