/*
 * Serializable image upload request: a flag for deleting earlier images, a base name, and a list
 * of images, each given as a width plus its raw bytes.
 */
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Conexion.Consultas
{
    [Serializable()]
    public class InSubirImagenes
    {
        public Boolean BorrarImagenesAnteriores { get; set; }
        public String NombreBaseImagen { get; set; }
        public List<InSubirImagenes_Imagen> Imagenes { get; set; }
    }

    [Serializable()]
    public class InSubirImagenes_Imagen
    {
        public Int32 Ancho { get; set; }
        public byte[] Bytes { get; set; }
    }
}
