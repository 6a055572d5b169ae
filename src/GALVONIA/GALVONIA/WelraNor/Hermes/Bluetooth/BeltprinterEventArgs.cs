/*
 * Carries a belt printer response to Result subscribers: either a job result code or a general
 * error code. The code that was not received is set to a fixed placeholder.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    public class BeltprinterEventArgs: EventArgs
    {
        /// <summary>
        /// Job result case: the general error is set to OMBT_NO_ERROR.
        /// </summary>
        internal BeltprinterEventArgs(BeltPrinterJobResultCode errorCode)
        {
            _errorCode = errorCode;
            _generalErrorCode = BeltPrinterGeneralErrorCode.OMBT_NO_ERROR;
        }

        /// <summary>
        /// General error case: the job result is set to NO_RESPONSE.
        /// </summary>
        internal BeltprinterEventArgs(BeltPrinterGeneralErrorCode generalErrorCode)
        {
            _errorCode = BeltPrinterJobResultCode.NO_RESPONSE;
            _generalErrorCode = generalErrorCode;
        }

        public BeltPrinterJobResultCode ErrorCode
        {
            get { return _errorCode; }
        }

        public BeltPrinterGeneralErrorCode GeneralErrorCode
        {
            get { return _generalErrorCode; }
        }

        private readonly BeltPrinterJobResultCode _errorCode;
        private readonly BeltPrinterGeneralErrorCode _generalErrorCode;
    }
}
