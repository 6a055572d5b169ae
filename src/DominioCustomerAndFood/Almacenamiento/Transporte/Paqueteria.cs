/*
 * Converts any object to bytes or Base64 text and back. SerializadorPaqueteria first writes JSON
 * with Json.NET. Paqueteria then does one of three things: encrypts the text with Rijndael and
 * gzips the ciphertext, gzips the plain text, or only encodes it. Unpacking runs the same path
 * backwards and then deserializes. Whether the key has any bytes and the compressor flag fix the
 * path at construction, so bytes can be read back only by an instance with the same key, IV, flag
 * and encoding.
 */
using Newtonsoft.Json;
using System;
using System.IO.Compression;
using System.IO;
using System.Security.Cryptography;
using System.Text;

namespace DominioCustomerAndFood.Almacenamiento.Transporte
{
    public class Paqueteria
    {
        private readonly SerializadorPaqueteria _serializador;

        /// <summary>
        /// Ignored when the key has bytes, because the encryption path always gzips.
        /// </summary>
        private readonly bool _usarCompresor;
        private readonly Encoding _encoder;
        /// <summary>
        /// A zero-length key selects the unencrypted paths. A longer key must be a size Rijndael
        /// accepts, with a matching IV, or the Key setter throws during packing.
        /// </summary>
        private readonly byte[] _cypherKey;
        private readonly byte[] _cypherIV;

        public Paqueteria()
        {
            _serializador = new SerializadorPaqueteria();
            _usarCompresor = true;
            _encoder = Encoding.UTF8;
            _cypherKey = new byte[0];
            _cypherIV = new byte[0];
        }

        public Paqueteria(bool usarCompresor)
        {
            _serializador = new SerializadorPaqueteria();
            _usarCompresor = usarCompresor;
            _encoder = Encoding.UTF8;
            _cypherKey = new byte[0];
            _cypherIV = new byte[0];
        }

        /// <summary>
        /// The compressor flag set here has no effect once a non-empty key is passed. A null key is
        /// stored as is and fails when Empaquetar reads its Length.
        /// </summary>
        public Paqueteria(byte[] cypherKey, byte[] cypherIV)
        {
            _serializador = new SerializadorPaqueteria();
            _usarCompresor = true;
            _encoder = Encoding.UTF8;
            _cypherKey = cypherKey;
            _cypherIV = cypherIV;
        }

        /// <summary>
        /// The encoding turns the JSON text into bytes and back, so both ends must pass the same
        /// one.
        /// </summary>
        public Paqueteria(bool usarCompresor, Encoding encoder, byte[] cypherKey, byte[] cypherIV)
        {
            _serializador = new SerializadorPaqueteria();
            _usarCompresor = usarCompresor;
            _encoder = encoder;
            _cypherKey = cypherKey;
            _cypherIV = cypherIV;
        }

        /// <summary>
        /// Example: with the default constructor, an object becomes its JSON string and then the
        /// gzip bytes of its UTF-8 form. With a key, the JSON is encrypted and the ciphertext is
        /// gzipped.
        /// </summary>
        public byte[] Empaquetar<Tin>(Tin DatosCarta)
        {
            byte[] datosEmpaquetados;

            var datosSerializados = _serializador.Serializar(DatosCarta);

            if (_cypherKey.Length > 0)
            {
                datosEmpaquetados = _encrypt(datosSerializados, _encoder, _cypherKey, _cypherIV);
            }
            else
            {
                if (_usarCompresor)
                {
                    datosEmpaquetados = _zip(datosSerializados, _encoder);
                }
                else
                {
                    datosEmpaquetados = _encoder.GetBytes(datosSerializados);
                }
            }

            return datosEmpaquetados;
        }

        /// <summary>
        /// Base64 form of Empaquetar's bytes, read back by DesempaquetarFromString on an instance
        /// configured the same way.
        /// </summary>
        public String EmpaquetarToString<Tin>(Tin DatosCarta)
        {
            return Convert.ToBase64String(Empaquetar(DatosCarta));
        }

        /// <summary>
        /// Repeats Empaquetar's tests on the key and the flag. Bytes packed by a differently
        /// configured instance fail here; for example, uncompressed bytes read by a compressing
        /// instance make GZipStream throw on the missing gzip header.
        /// </summary>
        public Tout Desempaquetar<Tout>(byte[] datosEmpaquetados)
        {
            String datosDesempaquetados;

            if (_cypherKey.Length > 0)
            {
                datosDesempaquetados = _decrypt(datosEmpaquetados, _encoder, _cypherKey, _cypherIV);
            }
            else
            {
                if (_usarCompresor)
                {
                    datosDesempaquetados = _unzip(datosEmpaquetados, _encoder);
                }
                else
                {
                    datosDesempaquetados = _encoder.GetString(datosEmpaquetados);
                }
            }

            var datos = _serializador.Deserializar<Tout>(datosDesempaquetados);

            return datos;
        }

        /// <summary>
        /// Text that is not valid Base64 throws FormatException before any unpacking starts.
        /// </summary>
        public Tout DesempaquetarFromString<Tout>(String datosEmpaquetadosString)
        {
            return Desempaquetar<Tout>(Convert.FromBase64String(datosEmpaquetadosString));
        }

        /// <summary>
        /// The writer and the gzip stream are disposed before ToArray, which flushes the compressed
        /// data and the gzip trailer into memory; reading the array inside the inner using would
        /// give truncated output.
        /// </summary>
        private byte[] _zip(String str, Encoding encoder)
        {
            using (var memoryStream = new MemoryStream())
            {
                using (var stream = new GZipStream(memoryStream, CompressionMode.Compress))
                {
                    using (StreamWriter writer = new StreamWriter(stream, encoder))
                    {
                        writer.Write(str);
                    }
                }

                return memoryStream.ToArray();
            }
        }

        /// <summary>
        /// Decompresses and decodes the whole buffer in one ReadToEnd, so the full text is held in
        /// memory.
        /// </summary>
        private String _unzip(byte[] bytes, Encoding encoder)
        {
            using (var memoryStream = new MemoryStream(bytes))
            {
                using (var stream = new GZipStream(memoryStream, CompressionMode.Decompress))
                {
                    using (var reader = new StreamReader(stream, encoder))
                    {
                        var decompressedString = reader.ReadToEnd();

                        return decompressedString;
                    }
                }
            }
        }

        /// <summary>
        /// The write chain is StreamWriter into CryptoStream into GZipStream into memory, so the
        /// text is encrypted first and the ciphertext is then compressed.
        /// </summary>
        private byte[] _encrypt(String datos, Encoding encoder, byte[] key, byte[] IV)
        {
            //http://www.codeproject.com/Articles/26085/Simple-RijndaelManaged-Examples-in-C

            byte[] encrypted;

            using (var rijAlg = Rijndael.Create())
            {
                rijAlg.Key = key;
                rijAlg.IV = IV;

                var encryptor = rijAlg.CreateEncryptor(rijAlg.Key, rijAlg.IV);

                // Create the streams used for encryption. 
                using (MemoryStream memory = new MemoryStream())
                {
                    using (var gzip = new GZipStream(memory, CompressionMode.Compress))
                    {
                        using (CryptoStream cryptoStream = new CryptoStream(gzip, encryptor, CryptoStreamMode.Write))
                        {
                            using (StreamWriter encryptWriter = new StreamWriter(cryptoStream, encoder))
                            {
                                encryptWriter.Write(datos);
                            }

                            encrypted = memory.ToArray();
                        }
                    }
                }
            }

            // Return the encrypted bytes from the memory stream. 
            return encrypted;
        }

        /// <summary>
        /// Reads memory through GZipStream, then CryptoStream, then StreamReader, undoing _encrypt
        /// in reverse order: decompress, then decrypt, then decode.
        /// </summary>
        private String _decrypt(byte[] cipherText, Encoding encoder, byte[] key, byte[] IV)
        {
            // Declare the string used to hold 
            // the decrypted text.
            string plaintext = null;

            // Create an RijndaelManaged object
            // with the specified key and IV.
            using (var rijAlg = Rijndael.Create())
            {
                rijAlg.Key = key;
                rijAlg.IV = IV;

                // Create a decrytor to perform the stream transform.
                var decryptor = rijAlg.CreateDecryptor(rijAlg.Key, rijAlg.IV);

                // Create the streams used for decryption. 
                using (MemoryStream memory = new MemoryStream(cipherText))
                {
                    using (var gzip = new GZipStream(memory, CompressionMode.Decompress))
                    {
                        using (var cryptoStream = new CryptoStream(gzip, decryptor, CryptoStreamMode.Read))
                        {
                            using (var decryptReader = new StreamReader(cryptoStream, encoder))
                            {
                                // Read the decrypted bytes from the decrypting stream
                                // and place them in a string.
                                plaintext = decryptReader.ReadToEnd();
                            }
                        }
                    }
                }
            }

            return plaintext;
        }        
    }

    public class SerializadorPaqueteria
    {
        private readonly JsonSerializerSettings _jsonSettings;

        public SerializadorPaqueteria()
        {
            // TypeNameHandling.Auto writes a $type name wherever the runtime type differs from the
            // declared one, such as interface-typed list entries. It uses that name on reading to
            // create the concrete type.
            _jsonSettings = new JsonSerializerSettings
            {
                TypeNameHandling = TypeNameHandling.Auto,
            };
        }

        /// <summary>
        /// typeof(Tin) is passed as the declared root type, so a root whose runtime type derives
        /// from Tin also gets a $type entry.
        /// </summary>
        public String Serializar<Tin>(Tin datos)
        {
            return JsonConvert.SerializeObject(datos, typeof(Tin), _jsonSettings);
        }

        public Tout Deserializar<Tout>(String datosEmpaquetados)
        {
            return JsonConvert.DeserializeObject<Tout>(datosEmpaquetados, _jsonSettings);
        }
    }
}
