// Written from its callers (the Hermes cryptography classes throw it with a message): no file of the part holds it.
using System;

namespace GALVONIA.WelraNor.Exceptions
{
    class CryptographyException : Exception
    {
        public CryptographyException(string message)
            : base(message)
        {
        }
    }
}
