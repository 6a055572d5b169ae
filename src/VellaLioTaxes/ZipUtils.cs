/*
 * GZip helpers that compress a UTF-8 string or a byte array, and decompress either to a UTF-8
 * string or to raw bytes.
 */
using System.IO.Compression;
using System.Text;

namespace VellaLio.Taxes;

public class ZipUtils
{
    // === API directa ===
    public static byte[] ZipString(string str) =>
        GzipBytes(Encoding.UTF8.GetBytes(str));

    public static byte[] GzipBytes(byte[] bytesEntrada)
    {
        using (var inMem = new MemoryStream(bytesEntrada))
        using (var outMem = new MemoryStream())
        {
            // The GZipStream is disposed before ToArray so that its final block and footer are
            // written. Without this, the output would be truncated.
            using (var gzip = new GZipStream(outMem, CompressionLevel.Optimal))
                inMem.CopyTo(gzip);
            return outMem.ToArray();
        }
    }

    public static string UnzipBytes(byte[] bytes)
    {
        // Data that is not valid gzip makes the read throw.
        using (var gzipStream = new GZipStream(new MemoryStream(bytes), CompressionMode.Decompress))
        using (var reader = new StreamReader(gzipStream, Encoding.UTF8))
        {
            return reader.ReadToEnd();
        }
    }

    /// <summary>
    /// Descomprime un array de bytes en formato GZip y devuelve sus bytes descomprimidos.
    /// </summary>
    public static byte[] Decompress(byte[] gzip)
    {
        using GZipStream stream = new(new MemoryStream(gzip), CompressionMode.Decompress);

        const int size = 4096;
        byte[] buffer = new byte[size];
        using (MemoryStream memory = new MemoryStream())
        {
            int count = 0;
            do
            {
                // Reads 4096-byte chunks until Read returns 0 and writes only the bytes actually
                // read.
                count = stream.Read(buffer, 0, size);
                if (count > 0) memory.Write(buffer, 0, count);
            } while (count > 0);

            return memory.ToArray();
        }
    }
}
