/*
 * Holds two helper classes: TelegramConverter maps between internal type-0 telegrams and the
 * ClassicTelegram objects exchanged over remoting, and Utils supplies the shared log folder,
 * diagnostic text about the machine and loaded assemblies, and Win32 lookups between account
 * names, binary SIDs and SID strings. The SID helpers follow the advapi32 pattern of calling once
 * to learn the needed buffer sizes and then calling again with buffers of that size.
 */
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using System.Text;
using System.Windows.Forms;

using GALVONIA.WelraNor.ProtocolLayer;

using Environment = System.Environment;
using Path = System.IO.Path;

namespace GALVONIA.WelraNor.Special.Interop
{
    internal static class TelegramConverter
    {
        /// <summary>
        /// Commands returned by FlattenCommands are copied by their raw data into a single list,
        /// and the instruction is widened to int for the remote telegram.
        /// </summary>
        public static CommonObject.ClassicTelegram ToClassicRemotingTelegram(GALVONIA.WelraNor.Utils.ITelegramType0 telegram)
        {
            List<CommonObject.ClassicCommand> commands = new List<CommonObject.ClassicCommand>();

            foreach (GALVONIA.WelraNor.Utils.ICommand cmd in TelegramType0Impl.FlattenCommands(telegram.Data))
            {
                commands.Add(new CommonObject.ClassicCommand(cmd.RawData));
            }

            CommonObject.ClassicTelegram retTele = new CommonObject.ClassicTelegram(
                telegram.SerialNumber, 
                (int)telegram.Type0InstructionAsValue, 
                commands);

            return retTele;
        }

        internal static GALVONIA.WelraNor.Utils.ITelegramType0 ToType0Telegram(CommonObject.ClassicTelegram tele)
        {
            GALVONIA.WelraNor.Utils.ICommandList commList = ProtocolFactory.CreateCommandList();

            // Each command is rebuilt from its raw bytes through ProtocolFactory, keeping the
            // order of tele.Commands.
            foreach (GALVONIA.WelraNor.Special.Interop.CommonObject.ClassicCommand cmd in tele.Commands)
            {
                commList.Add(ProtocolFactory.CreateCommand(cmd.CommandData));
            }

            // The cast keeps only the low eight bits of Instruction; for example, 0x1A3 becomes
            // 0xA3.
            GALVONIA.WelraNor.Utils.ITelegramType0 type0Telegram = ProtocolFactory.CreateTelegramType0(tele.SerialNo, (byte)tele.Instruction);
            type0Telegram.Data = commList;

            return type0Telegram;
        }
    }

    internal class Utils
    {
        #region Enums and Constants
        public static readonly byte[] SID_EVERYONE = new byte[] { 
            0x01, 0x01, 0x00, 0x00, 0x00, 0x00, 0x00, 0x01, 0x00, 0x00, 0x00, 0x00 };

        enum SID_NAME_USE
        {
            SidTypeUser = 1,
            SidTypeGroup,
            SidTypeDomain,
            SidTypeAlias,
            SidTypeWellKnownGroup,
            SidTypeDeletedAccount,
            SidTypeInvalid,
            SidTypeUnknown,
            SidTypeComputer
        };

        private const int NO_ERROR = 0;
        private const int ERROR_INSUFFICIENT_BUFFER = 122;
        private const int ERROR_INVALID_FLAGS = 1004;
        #endregion

        #region Native methods
        /// <summary>
        /// The size arguments are passed by ref so the API can report the sizes it needs when the
        /// supplied buffers are too small.
        /// </summary>
        [DllImport("advapi32.dll", SetLastError = true, CharSet = CharSet.Auto)]
        private static extern bool LookupAccountSid(string lpSystemName, [MarshalAs(UnmanagedType.LPArray)] byte[] Sid, StringBuilder lpName, ref uint cchName, StringBuilder ReferencedDomainName, ref uint cchReferencedDomainName, out SID_NAME_USE peUse);

        [DllImport("advapi32.dll", SetLastError = true, CharSet = CharSet.Auto)]
        private static extern bool LookupAccountName(string lpSystemName, string lpAccountName, [MarshalAs(UnmanagedType.LPArray)] byte[] Sid, ref uint cbSid, StringBuilder ReferencedDomainName, ref uint cchReferencedDomainName, out SID_NAME_USE peUse);

        /// <summary>
        /// The returned pointer refers to a system-allocated string that has to be released with
        /// LocalFree.
        /// </summary>
        [DllImport("advapi32", CharSet = CharSet.Auto, SetLastError = true)]
        private static extern bool ConvertSidToStringSid([MarshalAs(UnmanagedType.LPArray)]  byte[] pSID, out IntPtr ptrSid);

        [DllImport("kernel32.dll")]
        private static extern IntPtr LocalFree(IntPtr hMem);
        #endregion

        #region Public members
        /// <summary>
        /// The relative part ends in a separator, so Path.Combine with a file name places the file
        /// inside the folder; the folder lies under the all-users application data directory, not a
        /// per-user one.
        /// </summary>
        public static string GetLogPath()
        {
            return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
                @"Galvonia\CommServer\");
        }

        public static String BuildSystemInformation()
        {
            StringBuilder sb = new StringBuilder();
            sb.Append("System Informations: ");
            sb.Append("MachineName=" + Environment.MachineName);
            sb.Append("; VersionString=" + Environment.OSVersion.VersionString);
            sb.Append("; CLR Version=" + Environment.Version.ToString());
            // GetCallingAssembly names the assembly whose code called this method, which need not
            // be the assembly that contains it.
            sb.Append("; AssemblyName=" + System.Reflection.Assembly.GetCallingAssembly().FullName);

            return sb.ToString();
        }

        public static string DependencyInformation()
        {
            StringBuilder sb = new StringBuilder();

            // Only assemblies already loaded into the current AppDomain are listed; each match
            // adds a line that starts with a newline, so the result is empty when nothing matches.
            foreach (System.Reflection.Assembly ass in AppDomain.CurrentDomain.GetAssemblies())
            {
                System.Reflection.AssemblyName name = ass.GetName();

                if (name.Name.Contains("GALVONIA"))
                {
                    sb.Append(Environment.NewLine + "Name=" + name.Name);
                    sb.Append("; Version=" + name.Version);

                    // The token is appended only when it has bytes, shown as hyphen-separated hex
                    // pairs such as 01-2F-A0.
                    if (name.GetPublicKeyToken().Length > 0)
                    {
                        sb.Append("; PublicKey token=" + BitConverter.ToString(name.GetPublicKeyToken()));
                    }

                    sb.Append("; Location=" + ass.Location);
                }
            }

            return sb.ToString();
        }

        /// <summary>
        /// Looks up the binary SID of an account on the local system by calling LookupAccountName
        /// twice.
        /// </summary>
        public static Byte[] GetSID(String accountName)
        {
            Byte[] SID = null;
            uint cbSid = 0;
            StringBuilder referencedDomainName = new StringBuilder();
            uint cchReferencedDomainName = (uint)referencedDomainName.Capacity;
            SID_NAME_USE sidUse;

            int err = 0;

            // Required to inspect the required size of the buffers
            if (false == LookupAccountName(null, accountName, SID, ref cbSid,
                                               referencedDomainName, ref cchReferencedDomainName,
                                               out sidUse))
            {
                err = Marshal.GetLastWin32Error();
                // Only these two error codes lead to the sized second call; with any other error,
                // or if the first call succeeds, the method returns null.
                if (err == ERROR_INSUFFICIENT_BUFFER || err == ERROR_INVALID_FLAGS)
                {
                    SID = new Byte[cbSid];
                    // Grows the domain buffer to the character count reported by the first call.
                    referencedDomainName.EnsureCapacity((int)cchReferencedDomainName);

                    err = 0;

                    // Second call does the actual SID lookup 
                    if (false == LookupAccountName(null, accountName, SID, ref cbSid,
                                                       referencedDomainName, ref cchReferencedDomainName,
                                                       out sidUse))
                    {
                        err = Marshal.GetLastWin32Error();
                        // A failing second call throws with the Win32 error code in the message.
                        throw new Exception("Utils.GetSID - Error : " + err.ToString());
                    }
                    else
                        return SID;
                }
            }

            return null;
        }

        /// <summary>
        /// Produces the textual SID form that starts with "S-1-" from the binary SID returned by
        /// GetSID.
        /// </summary>
        public static String GetSIDasString(String accountName)
        {
            Byte[] SID = GetSID(accountName);

            /* Convert SID to string format */
            IntPtr ptrSid;
            int err = 0;
            if (false == ConvertSidToStringSid(SID, out ptrSid))
            {
                err = Marshal.GetLastWin32Error();
                throw new Exception("Could not convert sid to string. Error : " + err.ToString());
            }

            // The string is copied into managed memory first and the native buffer is freed
            // afterwards.
            string strSid = Marshal.PtrToStringAuto(ptrSid);
            LocalFree(ptrSid);

            return strSid;
        }

        /// <summary>
        /// Resolves a binary SID to its account name, starting with the default capacity of
        /// StringBuilder for both buffers and retrying with the sizes the API reports.
        /// </summary>
        public static String GetAccountName(Byte[] SID)
        {
            StringBuilder name = new StringBuilder();
            uint cchName = (uint)name.Capacity;
            StringBuilder referencedDomainName = new StringBuilder();
            uint cchReferencedDomainName = (uint)referencedDomainName.Capacity;
            SID_NAME_USE sidUse;

            int err = 0;
            if (false == LookupAccountSid(null, SID, name, ref cchName, referencedDomainName, ref cchReferencedDomainName, out sidUse))
            {
                err = Marshal.GetLastWin32Error();
                // Any error other than an insufficient buffer throws immediately without a retry.
                if (err == ERROR_INSUFFICIENT_BUFFER)
                {
                    name.EnsureCapacity((int)cchName);
                    referencedDomainName.EnsureCapacity((int)cchReferencedDomainName);
                    err = 0;

                    if (false == LookupAccountSid(null, SID, name, ref cchName, referencedDomainName, ref cchReferencedDomainName, out sidUse))
                    {
                        err = Marshal.GetLastWin32Error();
                        throw new Exception("Utils.GetAccountName: Win32 API Error " + err + " occured");
                    }
                }
                else
                {
                    throw new Exception("Utils.GetAccountName: Win32 API Error " + err + " occured");
                }
            }

            // Only the account name is returned; the domain name filled in alongside it is
            // dropped.
            return name.ToString();
        }
        #endregion
    }
}
