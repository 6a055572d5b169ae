using System;
using System.IO;
using System.Linq;
using Com.Fenvivia.Danube.Systemcenteragent.Protobuf;
using ProtoBuf;
using NLog;

namespace GALVONIA.WelraNor.Devices.Galvonia7
{
    internal sealed class RubiconApiModel
    {
        #region Enums
        public delegate void SendFileProgressDelegate(Int64 total, Int64 processed);

        class Progress
        {
            public Progress(Int64 total, Action<Int32> progress)
            {
                this.total = total;
                this.progress = progress;
            }

            public Progress(Int64 total, Int64 alreadyProcessed, Action<Int32> progress)
                : this(total, progress)
            {
                this.totalProcessed = alreadyProcessed;
            }

            public void DoProgress(Int64 processed)
            {
                totalProcessed += processed;
                if (this.progress != null && this.total > -1)
                {
                    int prg = (Int32)((totalProcessed * 1f / total) * 100);
                    if (prg != this.lastProgress)
                    {
                        progress(prg);
                        this.lastProgress = prg;
                    }
                }
            }

            private Int64 total;
            private Action<Int32> progress;
            private Int64 totalProcessed = 0;
            private Int32 lastProgress = -1;
        }

        #endregion Enums

        private readonly IRubiconChannel _channel;

        /// <summary>
        /// Instantiate a new rubicon api instance
        /// </summary>
        /// <param name="rubiconChannel">Channel used for communication with the rubicon device</param>
        public RubiconApiModel(IRubiconChannel rubiconChannel)
        {
            _channel = rubiconChannel;
        }

        /// <summary>
        /// Retieves device information like MAC address
        /// </summary>
        /// <returns></returns>
        public GetDeviceInfoResponse GetDeviceInfo()
        {
            DoRequest(x => x.GetDeviceInfoRequest =
                    new GetDeviceInfoRequest());

            return GetResponse().GetDeviceInfoResponse;
        }

        /// <summary>
        /// Retieves cradle information like MAC address
        /// </summary>
        /// <returns></returns>
        public GetCradleInfoResponse GetCradleInfo()
        {
            DoRequest(x => x.GetCradleInfoRequest =
                    new GetCradleInfoRequest());

            return GetResponse().GetCradleInfoResponse;
        }

        private volatile Boolean _abortSendFile = false;

        /// <summary>
        /// Aborts current operation
        /// </summary>
        /// <returns></returns>
        public void AbortSendFile()
        {
            this._abortSendFile = true;
        }

        public const int ChunkSize = 1048576;

        /// <summary>
        /// Sends a file in chunks to the device's file system.
        /// </summary>
        /// <param name="file">stream with the file's contents</param>
        /// <param name="destinationPath">where the file should be saved</param>
        /// <param name="progress">called after each sent chunk with the total file size and the bytes sent in that chunk</param>
        /// <returns></returns>
        public SendFileResponse SendFile(System.IO.Stream file, string destinationPath, SendFileProgressDelegate progress)
        {
            _abortSendFile = false;

            byte[] bytes = new byte[ChunkSize];

            int bytesRead;
            SendFileResponse resp=null;
            Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ChunkType type = ChunkType.CHUNKFIRST;

            while ((!_abortSendFile && (bytesRead = file.Read(bytes, 0, bytes.Length)) > 0))
            {
                if (file.Position == file.Length && type != ChunkType.CHUNKFIRST)
                    type = ChunkType.CHUNKLAST;

                if (bytesRead != ChunkSize)
                {
                    //last chunk is possibly smaller
                    byte[] lastBytes = new byte[bytesRead];
                    Array.Copy(bytes, lastBytes, bytesRead);
                    bytes = lastBytes;
                }

                // be aware that there may be a situation when file size is enough for exactly one chunk.
                // in this situation we send first chunk with type 'CHUNKFIRST' so we need to set the correct type here anyway
                resp = SendFile(bytes, destinationPath, type, file.Length);
                if (resp.Result.Error)
                    break;
                if (!_abortSendFile && progress != null)
                    progress(file.Length, bytesRead);

                type = ChunkType.CHUNKOTHER;
            }

            return resp;
        }

        private SendFileResponse SendFile(Byte[] chunkContent, string destinationPath, ChunkType chunkType, Int64 fileLength)
        {
            DoRequest(x => x.SendFileRequest =
                    new SendFileRequest()
                    {
                        DestinationPath = destinationPath,
                        FileContent = chunkContent,
                        FileSize = fileLength,
                        ChunkType = chunkType
                    });

            return GetResponse().SendFileResponse;
        }

        /// <summary>
        /// Updates the phone's software
        /// </summary>
        /// <param name="packageUrl">path to the update package</param>
        /// <returns></returns>
        public InstallFirmwareResponse InstallFirmware(string packageUrl)
        {
            DoRequest(x => x.InstallFirmwareRequest =
                    new InstallFirmwareRequest()
                    {
                        PackageUrl = packageUrl
                    });

            return GetResponse().InstallFirmwareResponse;
        }

        /// <summary>
        /// Uploads new barcode image to the phone
        /// </summary>
        /// <param name="imgPath">path to the image file</param>
        /// <param name="imgNr">barcode number</param>
        /// <returns></returns>
        public SetEmulationBeltprinterImageResponse SetBeltprinterImage(string imgPath, int imgNr)
        {
            DoRequest(x => x.SetEmulationBeltprinterImageRequest =
                    new SetEmulationBeltprinterImageRequest()
                    {
                        Path = imgPath,
                        Number = imgNr
                    });

            return GetResponse().SetEmulationBeltprinterImageResponse;
        }

        /// <summary>
        /// Uploads menu cards to the station
        /// </summary>
        /// <param name="mcPath">path to the menucard directory</param>
        /// <returns></returns>
        public SetEmulationMenuCardResponse SetMenucard(string mcPath)
        {
            DoRequest(x => x.SetEmulationMenuCardRequest =
                    new SetEmulationMenuCardRequest()
                    {
                        Path = mcPath
                    });

            return GetResponse().SetEmulationMenuCardResponse;
        }

        /// <summary>
        /// Sets the host information for XM6 emulation
        /// </summary>
        /// <param name="ipAddress">ip address of XM6</param>
        /// <param name="port">port of XM6</param>
        /// <returns></returns>
        public SetHostConfigurationResponse SetHostConfiguration(string ipAddress, int port)
        {
            DoRequest(x => x.SetHostConfigurationRequest =
                    new SetHostConfigurationRequest()
                    {
                        Address = ipAddress,
                        Port = port
                    });

            return GetResponse().SetHostConfigurationResponse;
        }

        /// <summary>
        /// Gets the station network enviroment configuration
        /// </summary>
        /// <returns></returns>
        public GetNetworkConfigResponse GetNetworkConfig()
        {
            DoRequest(x => x.GetNetworkConfigRequest =
                    new GetNetworkConfigRequest());

            return GetResponse().GetNetworkConfigResponse;
        }

        /// <summary>
        /// Uploads XM6 log files from wireless network controller to welraNor.exe
        /// </summary>
        /// <returns></returns>
        public UploadLogFilesResponse UploadLogFiles()
        {
            DoRequest(x => x.UploadLogFilesRequest =
                new UploadLogFilesRequest());

            return GetResponse().UploadLogFilesResponse;
        }

        /// <summary>
        /// Perform a specific API request
        /// </summary>
        /// <param name="requestType">requestType to invoke</param>
        private void DoRequest(Action<Com.Fenvivia.Danube.Systemcenteragent.Protobuf.Request> requestType)
        {
            //create the request
            Com.Fenvivia.Danube.Systemcenteragent.Protobuf.Request request = new Com.Fenvivia.Danube.Systemcenteragent.Protobuf.Request();
            //invoke the type
            requestType(request);
            //serialize the request
            Serializer.SerializeWithLengthPrefix<Request>(_channel.GetRequestStream(), request, PrefixStyle.Base128);            
        }

        /// <summary>
        /// Gets a rubicon api response from the station
        /// </summary>
        /// <returns></returns>
        private Response GetResponse()
        {
            Response response = Serializer.DeserializeWithLengthPrefix<Response>(_channel.GetResponseStream(), PrefixStyle.Base128);

            if (response == null)
                throw new InvalidOperationException("Device returns wrong response <Null>");
            
            return response;
        }
    }
}
