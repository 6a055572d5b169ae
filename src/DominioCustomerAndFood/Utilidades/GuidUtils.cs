/*
 * Stores an int in the first four bytes of an otherwise zero Guid and reads it back, so
 * Guid2Int(Int2Guid(5)) returns 5.
 */
using System;

namespace DominioCustomerAndFood.Utilidades
{
    public class GuidUtils
    {
        public static Guid Int2Guid(int value)
        {
            byte[] bytes = new byte[16];
            BitConverter.GetBytes(value).CopyTo(bytes, 0);
            return new Guid(bytes);
        }

        public static int Guid2Int(Guid value)
        {
            return BitConverter.ToInt32(value.ToByteArray(), 0);
        }

        /// <summary>
        /// Any parse failure, including null input, returns 0, which is also what Int2Guid(0)
        /// decodes to.
        /// </summary>
        public static int Guid2Int(string sGuid)
        {
            try
            {
                Guid value = new Guid(sGuid);
                return BitConverter.ToInt32(value.ToByteArray(), 0);
            }
            catch
            {
                return 0;
            }
        }
    }
}
