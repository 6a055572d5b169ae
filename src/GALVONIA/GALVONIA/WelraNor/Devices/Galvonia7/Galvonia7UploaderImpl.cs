/*
 * Event argument types for uploader notifications: one carries the upgrade type at start, one an
 * integer progress value, and one the final result with an optional error message. Each keeps its
 * value in a readonly field set by its constructor and exposed through a getter.
 */
using System;
using System.Net.NetworkInformation;
using System.Net.Sockets;

namespace GALVONIA.WelraNor.Devices.Galvonia7
{
    internal class UploaderStartedEventArgs : EventArgs
    {
        readonly RubiconUpgradeType _upgradeType;

        public UploaderStartedEventArgs(RubiconUpgradeType upgradeType)
        {
            _upgradeType = upgradeType;
        }

        public RubiconUpgradeType UpgradeType
        {
            get { return _upgradeType; }
        }
    }

    internal class UploaderInProgressEventArgs : EventArgs
    {
        readonly int _progress;

        public UploaderInProgressEventArgs(int progress)
        {
            _progress = progress;
        }

        public int Progress
        {
            get { return _progress; }
        }
    }

    internal class UploaderEventArgs : EventArgs
    {
        readonly Galvonia7UploaderResult _result;

        /// <summary>
        /// Stays empty when the instance is built from a result alone.
        /// </summary>
        readonly String _error = String.Empty;

        public UploaderEventArgs(Galvonia7UploaderResult result)
        {
            _result = result;
        }

        /// <summary>
        /// An error message always sets Result to Galvonia7UploaderResult.Error.
        /// </summary>
        public UploaderEventArgs(String error)
        {
            _result = Galvonia7UploaderResult.Error;
            _error = error;
        }


        public Galvonia7UploaderResult Result
        {
            get { return _result; }
        }

        public string Error
        {
            get { return _error; }
        }
    }
}
