/*
 * Resolves a resource root directory to an absolute path and derives fixed subdirectories below it
 * for forms, strings, records, keyboards, themes, images and scripts. Each getter lists that
 * directory's contents with its own filter. Language folders are the subdirectory names, skipping
 * ".svn" and hidden ones. Form and string files are the extensionless files of one language
 * folder. Records and images keep only files named with four hex digits. Keyboards are listed with
 * optional recursion, themes always recursively, and scripts as ".lua" files at any depth. Missing
 * directories give empty results, except in the form and string path getters.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Text.RegularExpressions;

namespace GALVONIA.WelraNor.Hermes.Resources
{
    /// <summary>
    /// Provides the paths of the resource directories and files below a resource root.
    /// </summary>
    internal class ResourcesPathInfo
    {
        public const string DIR_NAME_FORMS = "forms";
        public const string DIR_NAME_STRINGS = "strings";
        public const string DIR_NAME_RECORDS = "records";
        public const string DIR_NAME_KEYBOARDS = "keyboards";
        public const string DIR_NAME_THEMES = "themes";
        public const string DIR_NAME_IMAGES = "images";
        public const string DIR_NAME_SCRIPTS = "scripts";

        /// <summary>
        /// The anchors require the whole file name to be exactly four hex digits, extension
        /// included. "00A1" matches, while "00A1.png" and "0A1" do not.
        /// </summary>
        private static Regex _isIdRegex = new Regex("^[0-9a-fA-F]{4}$");

        private string _ressourceRootPath;

        /// <summary>
        /// Creates a new ResourcesPathInfo for the given root directory.
        /// </summary>
        /// <param name="ressourceRootPath"></param>
        public ResourcesPathInfo(string ressourceRootPath)
        {
            // A relative root is resolved against the current working directory once, here. Later
            // changes of the working directory do not move it.
            _ressourceRootPath = Path.GetFullPath(ressourceRootPath);
        }

        /// <summary>
        /// Gets the full path of the resource root directory.
        /// </summary>
        public string RessourceRootPath
        {
            get { return _ressourceRootPath; }
        }

        private string FormsRootPath
        {
            get { return Path.Combine(RessourceRootPath, DIR_NAME_FORMS); }
        }

        private string StringsRootPath
        {
            get { return Path.Combine(RessourceRootPath, DIR_NAME_STRINGS); }
        }

        private string RecordsRootPath
        {
            get { return Path.Combine(RessourceRootPath, DIR_NAME_RECORDS); }
        }

        private string KeyboardsRootPath
        {
            get { return Path.Combine(RessourceRootPath, DIR_NAME_KEYBOARDS); }
        }

        private string ThemesRootPath
        {
            get { return Path.Combine(RessourceRootPath, DIR_NAME_THEMES); }
        }

        private string ImagesRootPath
        {
            get { return Path.Combine(RessourceRootPath, DIR_NAME_IMAGES); }
        }

        private string ScriptsRootPath
        {
            get { return Path.Combine(RessourceRootPath, DIR_NAME_SCRIPTS); }
        }

        /// <summary>
        /// Lists only the files directly in the directory, not in subfolders, and keeps those
        /// without an extension. For example, "0001" is kept and "0001.xml" is dropped. Full paths
        /// are returned in the order given by Directory.GetFiles.
        /// </summary>
        private IEnumerable<string> GetNoExtensionDirEntries(string path)
        {
            string[] files = Directory.GetFiles(path);
            Queue<string> result = new Queue<string>(files.Length);
            foreach (string file in files)
            {
                if (Path.GetExtension(file) == string.Empty)
                {
                    result.Enqueue(file);
                }
            }
            return result;
        }

        /// <summary>
        /// Returns folder names, not full paths, so callers can pass them back as the language
        /// argument of GetFormPaths or GetStringPaths.
        /// </summary>
        private IEnumerable<string> GetLanguages(string itemsRootPath)
        {
            if (!Directory.Exists(itemsRootPath))
            {
                return new string[0];
            }
            string[] directories = Directory.GetDirectories(itemsRootPath);
            Queue<string> languages = new Queue<string>();
            foreach (string directory in directories)
            {
                DirectoryInfo info = new DirectoryInfo(directory);
                // The hidden test masks the single attribute bit, so a folder with other
                // attributes set as well still counts if it is not hidden.
                if (!IsSVNDir(info) && (info.Attributes & FileAttributes.Hidden) != FileAttributes.Hidden)
                {
                    languages.Enqueue(info.Name);
                }
            }
            return languages;
        }

        /// <summary>
        /// Gets the languages for which forms exist.
        /// </summary>
        public IEnumerable<string> FormLanguages
        {
            get { return GetLanguages(FormsRootPath); }
        }

        /// <summary>
        /// Gets the languages for which strings exist.
        /// </summary>
        public IEnumerable<string> StringLanguages
        {
            get { return GetLanguages(StringsRootPath); }
        }

        /// <summary>
        /// Directory.GetFiles throws DirectoryNotFoundException when the language folder does not
        /// exist. Unlike the other getters, this one gives no empty result for a missing folder.
        /// </summary>
        public IEnumerable<string> GetFormPaths(string language)
        {
            string path = Path.Combine(FormsRootPath, language);
            return GetNoExtensionDirEntries(path);
        }

        public IEnumerable<string> GetStringPaths(string language)
        {
            string path = Path.Combine(StringsRootPath, language);
            return GetNoExtensionDirEntries(path);
        }

        /// <summary>
        /// Only the top level of the records folder is searched. Files that fail the four-hex-digit
        /// name test are left out.
        /// </summary>
        public IList<FileInfo> GetRecordDefinitionFiles()
        {
            DirectoryInfo directory = new DirectoryInfo(RecordsRootPath);
            if (directory.Exists)
            {
                return FilterIdFiles(directory.GetFiles());
            }
            return new List<FileInfo>();
        }

        internal IList<FileInfo> GetKeyboardDefinitionFiles(bool recurse)
        {
            DirectoryInfo directory = new DirectoryInfo(KeyboardsRootPath);
            return GetFilesRecursive(directory, recurse);
        }

        internal IList<FileInfo> GetThemeFiles()
        {
            DirectoryInfo directory = new DirectoryInfo(ThemesRootPath);
            return GetFilesRecursive(directory, true);
        }

        /// <summary>
        /// With recurse false, subdirectories are skipped entirely rather than flattened. With
        /// recurse true, a subdirectory's files are inserted where that directory appears among the
        /// entries.
        /// </summary>
        private IList<FileInfo> GetFilesRecursive(DirectoryInfo dir, bool recurse)
        {
            List<FileInfo> files = new List<FileInfo>();
            if (!dir.Exists)
            {
                return files;
            }
            foreach (FileSystemInfo entry in dir.GetFileSystemInfos())
            {
                if (entry is DirectoryInfo && recurse)
                {
                    files.AddRange(GetFilesRecursive((DirectoryInfo)entry, recurse));
                }
                else if (entry is FileInfo)
                {
                    files.Add((FileInfo)entry);
                }
            }
            return files;
        }

        public IList<FileInfo> GetImageFiles()
        {
            DirectoryInfo directory = new DirectoryInfo(ImagesRootPath);
            if (directory.Exists)
            {
                return FilterIdFiles(directory.GetFiles());
            }
            return new List<FileInfo>();
        }

        public IList<FileInfo> GetScriptFiles()
        {
            List<FileInfo> files = new List<FileInfo>();
            GetScriptFiles(ScriptsRootPath, ref files);
            return files;
        }

        /// <summary>
        /// Walks depth-first and adds a folder's own scripts after those of its subfolders. For
        /// "scripts/a.lua" and "scripts/lib/b.lua", the list is b.lua, then a.lua.
        /// </summary>
        private void GetScriptFiles(string dir, ref List<FileInfo> files)
        {
            DirectoryInfo directory = new DirectoryInfo(dir);
            if (directory.Exists)
            {
                foreach (DirectoryInfo subDirectory in directory.GetDirectories())
                {
                    GetScriptFiles(subDirectory.FullName, ref files);
                }
                files.AddRange(directory.GetFiles("*.lua"));
            }
        }

        private bool IsSVNDir(DirectoryInfo dir)
        {
            // The name comparison is exact and case-sensitive, so only a folder named ".svn" in
            // lower case is skipped.
            return dir.Name == ".svn";
        }

        /// <summary>
        /// Returns only the files whose name is a four digit hexadecimal id.
        /// </summary>
        internal static IList<FileInfo> FilterIdFiles(IList<FileInfo> files)
        {
            List<FileInfo> result = new List<FileInfo>(files.Count);
            foreach (FileInfo file in files)
            {
                if (_isIdRegex.IsMatch(file.Name))
                {
                    result.Add(file);
                }
            }
            return result;
        }
    }
}
