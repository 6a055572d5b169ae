/*
 * Keeps two text files in the working directory: the transaction log, with one JSON record per
 * line, and the batch-id file, with one integer per line. Appends to the log and reads of the log
 * share FileLock, so a reader never sees a line this process has only half written.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;

namespace BDPAgent
{
    internal static class TransLogManager
    {
        private const string TransLogFile = "TransLog.txt";
        private const string BatchIdFile = "BatchId.txt";
        private static readonly object FileLock = new object();

        public static void AppendToTranslog(string line)
        {
            lock (FileLock)
            {
                File.AppendAllText(TransLogFile, line + "\n");
            }
        }

        public static List< string > ReadLineRange(int start, int end = -1 )
        {
            lock (FileLock)
            {
                var lines = File.ReadAllLines( TransLogFile );
                var payload = new List<string>();

                for (int i = start; (end == -1 || i < end) && i < lines.Length; ++i)
                {
                    payload.Add(lines[ i ]);
                }

                return payload;
            }
        }

        public static void AddBatchIdRecord(int transId)
        {
            // This write does not take FileLock.
            File.AppendAllText(BatchIdFile, $"{transId}\n" );
        }

        public static List< int > ReadBatchIdRecords()
        {
            try
            {
                return new List< int >( File.ReadAllLines( BatchIdFile ).Select( x => Convert.ToInt32( x ) ) );
            }
            catch( Exception )
            {
                return new List<int>();
            }
        }
    }
}
