/*
 * Frames strings on a stream as a 4-byte length followed by that many UTF-8 bytes, and splits a
 * message into a header line and a body. Both framing methods report failures as a returned error
 * text instead of throwing, so the pipe client and server can pass them on as tuple items.
 */
using System;
using System.IO;
using System.Security.Cryptography;
using System.Text;

namespace VellaLio.Taxes.SharedRenverelNet.NamedPipe
{
    public static class UtilsCadena
    {
        #region Métodos para enviar y recibir cadenas en pipes.
        /// <summary>
        /// The prefix comes from BitConverter in the machine's byte order and counts bytes, not
        /// characters: "ÁB" encodes to 3 UTF-8 bytes, so a little-endian machine writes 03 00 00 00
        /// before them. A null string is sent as a zero-length frame.
        /// </summary>
        static public string EscribirCadenaConPrefijo(Stream canalEscritura, string cadena)
        {
            try
            {
                if (cadena == null)
                    cadena = "";

                // Get the UTF8 bytes
                var cadenaAsciiBytes = Encoding.UTF8.GetBytes(cadena);

                // Prefix the message length
                byte[] lenBytes = BitConverter.GetBytes((UInt32)cadenaAsciiBytes.Length);
                canalEscritura.Write(lenBytes, 0, lenBytes.Length);

                // Write the message
                canalEscritura.Write(cadenaAsciiBytes, 0, cadenaAsciiBytes.Length);
                canalEscritura.Flush();

                return "";
            }
            catch (Exception ex)
            {
                return ex.Message;
            }
        }
        /// <summary>
        /// Reassembles the four prefix bytes in the same order BitConverter wrote them, so both
        /// ends must share a byte order.
        /// </summary>
        static public (string, string) LeerCadenaConPrefijo(Stream canal)
        {
            try
            {
                int b3 = canal.ReadByte(); 
                if (b3 == -1) return ("", "FIN CANAL INESPERADO");
                int b2 = canal.ReadByte(); if (b2 == -1) return ("", "FIN CANAL INESPERADO");
                int b1 = canal.ReadByte(); if (b1 == -1) return ("", "FIN CANAL INESPERADO");
                int b0 = canal.ReadByte(); if (b0 == -1) return ("", "FIN CANAL INESPERADO");

                var longitud = BitConverter.ToUInt32(new byte[] { (byte)b3, (byte)b2, (byte)b1, (byte)b0 }, 0);

                // A length above int.MaxValue cannot serve as an array size and is rejected before
                // any body is read.
                if (longitud > int.MaxValue)
                    return ("", "LONGITUD DE MENSAJE NO VÁLIDA");

                // Leemos por bloques, de modo que la memoria crece con los datos realmente recibidos.
                int restantes = (int)longitud;
                // With a length of 0 the block is empty, the loop is skipped and "" is returned
                // with no error.
                var bloque = new byte[Math.Min(restantes, 81920)];
                using (var cadenaAsciiBytes = new MemoryStream())
                {
                    while (restantes > 0)
                    {
                        int n = canal.Read(bloque, 0, Math.Min(bloque.Length, restantes));
                        // Read may return fewer bytes than asked for, hence the loop; a return of
                        // 0 before the announced length is reached means the other end closed.
                        if (n <= 0)
                            return ("", "FIN CANAL INESPERADO");
                        cadenaAsciiBytes.Write(bloque, 0, n);
                        restantes -= n;
                    }

                    // GetBuffer avoids a copy, but its array can be longer than the data, so only
                    // Length bytes are decoded.
                    var cadena = Encoding.UTF8.GetString(cadenaAsciiBytes.GetBuffer(), 0, (int)cadenaAsciiBytes.Length);

                    return (cadena, "");
                }
            }
            catch (Exception ex)
            {
                return ("", ex.Message);
            }
        }

        /// <summary>
        /// Splits at the first Environment.NewLine: null gives (null, null), "" gives (null, ""),
        /// text without a newline gives (null, text), and "CmdEcho" + NewLine + "{}" gives
        /// ("CmdEcho", "{}"); a leading newline yields an empty header.
        /// </summary>
        static public (string, string) SeparaCabeceraCuerpo(string mensaje)
        {
            if (mensaje == null)
                return (null, null);
            if (mensaje == "")
                return (null, "");

            try
            {
                var pos = mensaje.IndexOf(Environment.NewLine);
                if (pos < 0)
                    return (null, mensaje);

                var cabecera = mensaje.Substring(0, pos);
                var cuerpo = mensaje.Substring(pos + Environment.NewLine.Length);

                return (cabecera, cuerpo);
            }
            catch
            {
                return (null, null);
            }
        }
        #endregion
    }
}
