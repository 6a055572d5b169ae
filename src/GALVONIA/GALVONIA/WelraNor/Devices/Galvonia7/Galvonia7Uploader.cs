/*
 * Uploads files to a Galvonia7 device over a RubiconChannel on a thread-pool thread and reports
 * start, progress and finish through events. The public Update methods check their input and build
 * UploadData pairs of a source stream and a fixed target path on the device. Start stores these
 * pairs, the upgrade type and the total size in fields that the worker reads, then queues the
 * worker. The worker sends each file through RubiconApiModel.SendFile and then asks the model to
 * install or apply it according to the upgrade type. It returns at the first error, exception or
 * cancellation. Menu card data is first packed into a tar archive and gzip-compressed.
 */
using System;
using System.Linq;
using System.Net;
using System.IO;
using System.Threading;
using System.IO.Compression;
using Com.Fenvivia.Danube.Systemcenteragent.Protobuf;

namespace GALVONIA.WelraNor.Devices.Galvonia7
{
    internal class Galvonia7Uploader : IGalvonia7Uploader, IGalvonia7UploaderInternal
    {
        #region private fields
        /// <summary>
        /// The worker opens a new channel to this address on each run.
        /// </summary>
        private readonly IPAddress _ipAddress;
        private RubiconUpgradeType _upgradeType;
        private long _totalUploadSize;
        /// <summary>
        /// AbortUpdate sets this flag from the caller's thread. The worker checks it after each
        /// send and before starting the next file.
        /// </summary>
        private bool _cancellation;
        /// <summary>
        /// Set in Start before the worker is queued and cleared in the worker's finally block.
        /// AbortUpdate acts only while it is true.
        /// </summary>
        private bool _isInProgress;
        /// <summary>
        /// Exists only while the worker runs and is null before and after a run, so AbortUpdate has
        /// a model to abort only during an upload.
        /// </summary>
        private RubiconApiModel _model;

        /// <summary>
        /// Pairs a source stream with the path it is written to on the device.
        /// ComputeTotalUploadSize reads Source.Length, so the stream must report its length.
        /// </summary>
        public class UploadData
        {
            public UploadData(Stream source, string targetPath)
            {
                Source = source;
                TargetPath = targetPath;
            }

            public Stream Source { get; private set; }

            public string TargetPath { get; private set; }
        }

        /// <summary>
        /// Set by Start. The worker walks the entries in array order, and for belt printer images
        /// the index plus one becomes the image number.
        /// </summary>
        UploadData[] _uploadData;

        #endregion


        #region public methods

        /// <summary>
        /// creates and initializes a new instance of the uploader
        /// </summary>
        /// <param name="ipAddress">IP-address of current Galvonia7</param>
        public Galvonia7Uploader(IPAddress ipAddress)
        {
            _ipAddress = ipAddress;
        }


        public event EventHandler<UploaderStartedEventArgs> ActionStarted;
        public event EventHandler<UploaderEventArgs> ActionFinished;
        public event EventHandler<UploaderInProgressEventArgs> ActionProgressUpdated;

        /// <summary>
        /// upload menu card to Galvonia7
        /// </summary>
        /// <param name="pngBytes">image with menu card design in PNG format</param>
        /// <param name="blyBytes">belly file with menu card in BIN format (can be null for remote menu files)</param>
        /// <param name="menucardName">path of the original file 'blyBytes'</param>
        public void UpdateMenucard(byte[] pngBytes, byte[] blyBytes, string menucardName)
        {
            if(pngBytes == null)
                throw new ArgumentNullException("pngBytes", "pngBytes cannot be null");
            if(menucardName == null)
                throw new ArgumentNullException("menucardName", "menucardName cannot be null");
            if(pngBytes.Length == 0)
                throw new ArgumentException("pngBytes length cannot be zero", "pngBytes");

            // The PNG and the optional belly file become one gzip-compressed tar archive, which is
            // then uploaded as a single mem file.
            var memBytes = ExportMemFile(pngBytes, blyBytes, menucardName);
            UpdateMenucard(memBytes);
        }


        /// <summary>
        /// upload menu card to Galvonia7
        /// </summary>
        /// <param name="memBytes">complete memcard prepared for Rubicon installation</param>
        public void UpdateMenucard(byte[] memBytes)
        {
            if (memBytes == null)
                throw new ArgumentNullException("memBytes", "pngBytes cannot be null");
            if (memBytes.Length == 0)
                throw new ArgumentException("memBytes length cannot be zero", "memBytes");
         
            // Single-element arrays go through the byte-array Start, which wraps the bytes in a
            // MemoryStream.
            Start(RubiconUpgradeType.Menucard, Enumerable.Repeat(memBytes, 1).ToArray(), Enumerable.Repeat("/sdcard/menucard.mem", 1).ToArray());
        }


        public void UpdateFirmware(Stream firmware)
        {
            var uploadData = new UploadData(firmware, "/data/incoming/firmware.zip");
            // The caller's stream is uploaded as it is, without copying. Its Length is summed into
            // the progress total.
            Start(RubiconUpgradeType.Firmware, new[] { uploadData });
        }

        [Obsolete("Use the Stream variant of Start instead")]
        public void UpdateFirmware(byte[] firmwareBytes)
        {
            if (firmwareBytes == null)
                throw new ArgumentNullException("firmwareBytes");

            Start(RubiconUpgradeType.Firmware, Enumerable.Repeat(firmwareBytes, 1).ToArray(), Enumerable.Repeat("/data/incoming/firmware.zip", 1).ToArray());
        }


        public void UpdateBeltprinterImages(byte[] fileImageABytes, byte[] fileImageBBytes)
        {
            if (fileImageABytes == null)
                throw new ArgumentNullException("fileImageABytes");
            if (fileImageBBytes == null)
                throw new ArgumentNullException("fileImageBBytes");

            // Order matters: the first array entry is applied as image 1 and the second as image
            // 2, through lastStep + 1 in the worker.
            Start(RubiconUpgradeType.BeltprinterImages, new[] { fileImageABytes, fileImageBBytes }, new[] { "/sdcard/PrinterImageA", "/sdcard/PrinterImageB" });
        }
        #endregion

        #region MEM file export

        /// <summary>
        /// Writes a tar entry named menucard.png. If belly data is present, it adds a second entry
        /// named only by the file-name part of menucardName, so "C:\cards\lunch.bly" becomes
        /// "lunch.bly". The end blocks are then appended and the archive is gzip-compressed.
        /// </summary>
        static byte[] ExportMemFile(byte[] pngData, byte[] blyData, string menucardName)
        {
            var writer = new TarWriter();
            writer.AddFile("menucard.png", pngData);
            if (blyData != null)
                writer.AddFile(Path.GetFileName(menucardName), blyData);//<<<use the file name of the original file argument!
            return GzipBytes(writer.AddEnd());
        }
        #endregion


        #region gzip support
        /// <summary>
        /// The GZipStream must be disposed before ToArray so that its final block is written.
        /// ToArray still works after the MemoryStream has been closed by that dispose.
        /// </summary>
        public static byte[] GzipBytes(byte[] data)
        {
            var compressedStream = new MemoryStream();
            using (var gzipStream = new GZipStream(compressedStream, CompressionMode.Compress))
                gzipStream.Write(data, 0, data.Length);
            return compressedStream.ToArray();
        }
        #endregion


        public void AbortUpdate()
        {
            // Does nothing before the worker has created the model. The worker also resets
            // _cancellation to false when it begins.
            if (_isInProgress && _model != null)
            {
                _cancellation = true;
                _model.AbortSendFile();
            }
        }


        /// <summary>
        /// Returns at once. The outcome arrives later through ActionFinished, raised on a
        /// thread-pool thread.
        /// </summary>
        public void Start(RubiconUpgradeType upgradeType, UploadData[] data)
        {
            _uploadData = data;
            // Computed once per run and used as the denominator of the progress percentage.
            _totalUploadSize = ComputeTotalUploadSize(_uploadData);
            _cancellation = false;
            _isInProgress = true;
            _upgradeType = upgradeType;

            // The method group resolves to the private Start(object) overload, which matches
            // WaitCallback.
            ThreadPool.QueueUserWorkItem(Start);
        }


        [Obsolete("Use the Stream variant of Start instead")]
        public void Start(RubiconUpgradeType upgradeType, byte[][] sourceData, string[] destPaths)
        {
            // Element i of sourceData is uploaded to destPaths[i], so both arrays need the same
            // length.
            if (sourceData.Length != destPaths.Length)
                throw new ArgumentOutOfRangeException("destPaths", "We do not have a dest path for each source data (or the other way round)");
            
            //convert to 'new' API
            var uploadData = new UploadData[sourceData.Length];
            for(var i = 0; i < sourceData.Length; ++i)
                uploadData[i] = new UploadData(new MemoryStream(sourceData[i]), destPaths[i]);

            Start(upgradeType, uploadData);
        }

        static long ComputeTotalUploadSize(UploadData[] sourceData)
        {
            var total = 0L;
            foreach(var e in sourceData)
                total += e.Source.Length;

            return total;
        }


        void Start(object state)
        {
            try
            {
                _cancellation = false;
                OnStartedEvent(new UploaderStartedEventArgs(_upgradeType));
                // The using block disposes the channel on every exit from the run, including the
                // early returns.
                using (var channel = new RubiconChannel(_ipAddress))
                {
                    _model = new RubiconApiModel(channel);
                    long alreadyProcessed = 0;
                    var progressPercent = 0;
                    for (int lastStep = 0; lastStep < _uploadData.Length && !_cancellation; lastStep++ )
                    {
                        var current = _uploadData[lastStep];

                        try
                        {
                            SendFileResponse sendFileResponse = null;

                            sendFileResponse = _model.SendFile(current.Source, current.TargetPath, (total, processed) =>
                            {
                                // Each processed count from the callback is added to a running
                                // total across all files. For example, with 2,000,000 bytes in
                                // total and 500,000 processed, the percentage is 25.
                                // ActionProgressUpdated fires only when the integer percentage
                                // changes.
                                alreadyProcessed += processed;
                                var newProgressPercent = (int)(alreadyProcessed * 100 / _totalUploadSize);
                                if (newProgressPercent != progressPercent)
                                {
                                    progressPercent = newProgressPercent;
                                    ShowProgress(progressPercent);
                                }
                            });

                            // A send error ends the whole run with the device's error text, and
                            // the remaining files are not sent.
                            if (sendFileResponse.Result.Error)
                            {
                                OnFinishedEvent(new UploaderEventArgs(sendFileResponse.Result.ErrorText));
                                return;
                            }
                        }
                        catch (Exception ex)
                        {
                            OnFinishedEvent(new UploaderEventArgs(ex.Message));
                            return;
                        }


                        // Cancellation is checked after the send and before the install step, so
                        // an aborted file is never applied.
                        if (_cancellation)
                        {
                            OnFinishedEvent(new UploaderEventArgs(Galvonia7UploaderResult.Abort));
                            return;
                        }

                        Result result = null;
                        // An upgrade type without a case here leaves result null, which is
                        // reported as no response.
                        switch (_upgradeType)
                        {
                            case RubiconUpgradeType.Firmware: result = _model.InstallFirmware(current.TargetPath).Result; break;
                            case RubiconUpgradeType.Menucard: result = _model.SetMenucard(current.TargetPath).Result; break;
                            case RubiconUpgradeType.BeltprinterImages: result = _model.SetBeltprinterImage(current.TargetPath, lastStep + 1).Result; break;
                        }
                        // Reports either the device's error text or a fixed message when there is
                        // no result, and skips the remaining files.
                        if (result == null || result.Error)
                        {
                            OnFinishedEvent(new UploaderEventArgs(result != null ? result.ErrorText : "no response from Galvoniay7 API model"));
                            return;
                        }
                    }

                    // Reached when the loop ends without an early return.
                    OnFinishedEvent(new UploaderEventArgs(Galvonia7UploaderResult.Okay));
                }
            }
            catch (Exception ex)
            {
                //return a default upgrade with negative result
                OnFinishedEvent(new UploaderEventArgs(ex.Message));
            }
            finally
            {
                // Clearing these fields makes AbortUpdate a no-op until the next Start.
                _model = null;
                _isInProgress = false;
            }
        }

        void ShowProgress(int progress)
        {
            OnProgressEvent(new UploaderInProgressEventArgs(progress));
        }

        #region raise events
        /// <summary>
        /// Like the other two raisers, this runs on the thread-pool worker, so UI handlers must
        /// marshal back to their own thread.
        /// </summary>
        protected virtual void OnStartedEvent(UploaderStartedEventArgs args)
        {
            if (ActionStarted != null)
            {
                ActionStarted(this, args);
            }
        }
        protected virtual void OnProgressEvent(UploaderInProgressEventArgs args)
        {
            if (ActionProgressUpdated != null)
            {
                ActionProgressUpdated(this, args);
            }
        }
        protected virtual void OnFinishedEvent(UploaderEventArgs args)
        {
            if (ActionFinished != null)
            {
                ActionFinished(this, args);
            }
        }
        #endregion

    }
}
