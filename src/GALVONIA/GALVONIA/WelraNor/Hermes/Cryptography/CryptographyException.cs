/*
 * Exception raised by the cryptography code for calls made out of sequence, malformed data and
 * unknown IDs.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    class CryptographyException : Exception
    {
        public CryptographyException(string message)
            : base(message)
        {
        }
    }
}
