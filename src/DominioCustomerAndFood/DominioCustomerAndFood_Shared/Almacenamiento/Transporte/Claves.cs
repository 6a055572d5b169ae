namespace DominioCustomerAndFood_Shared.Almacenamiento.Transporte
{
    public class Claves
    {
        /// <summary>
        /// Clave utilizada para cifrar y descifrar entre TPV y Aplicación Web
        /// </summary>
        public Clave ComunicacionTPV = new Clave(new byte[32], new byte[16]);

        public class Clave
        {
            public byte[] key { get; }
            public byte[] IV { get; }

            public Clave(byte[] key, byte[] iV)
            {
                this.key = key;
                IV = iV;
            }
        }
    }
}
