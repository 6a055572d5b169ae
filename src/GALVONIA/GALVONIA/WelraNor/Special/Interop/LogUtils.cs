/*
 * Builds NLog configuration pieces: a fresh configuration holding the named targets and rules of
 * the currently active one, and a file target that archives daily inside the shared log folder. A
 * caller can add its own targets and rules to the copy and then assign it to
 * LogManager.Configuration, as BaseRemotingServer does.
 */
using System.IO;

using NLog;
using NLog.Config;
using NLog.Targets;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Special.Interop.CommonObject;

namespace GALVONIA.WelraNor.Special.Interop
{
    internal class LogUtils
    {
        public static LoggingConfiguration CloneLoggingConfig()
        {
            LoggingConfiguration newConfig = new LoggingConfiguration();
            
            // With no active configuration the result is an empty configuration with no targets
            // and no rules.
            if (LogManager.Configuration != null)
            {
                foreach (Target nTarget in LogManager.Configuration.ConfiguredNamedTargets)
                {
                    newConfig.AddTarget(nTarget.Name, nTarget);
                }

                foreach (LoggingRule rule in LogManager.Configuration.LoggingRules)
                {
                    // Rules are added by reference, so changing the levels of a rule later affects
                    // both configurations.
                    newConfig.LoggingRules.Add(rule);
                }
            }

            return newConfig;
        }

        public static FileTarget CreateFileTarget(string fileName, string targetName)
        {
            // One archive file with daily archiving keeps today's file plus at most one earlier
            // day.
            return new FileTarget()
            {
                Name = targetName,
                FileName = Path.Combine(Utils.GetLogPath(), fileName),
                Layout = @"${longdate}|${threadid}|${threadname}|${message}",
                MaxArchiveFiles = 1,
                ArchiveEvery = FileArchivePeriod.Day,
            };
        }
    }
}
