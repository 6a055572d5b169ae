/*
 * Computes a lowercase hex SHA-256 over a key=value chain built from the fields a subclass yields
 * in ObtenerElementos, which sets their order and content. CadenaDeElementosEntrada returns the
 * exact UTF-8 text that gets hashed.
 */
using System.Security.Cryptography;
using System.Text;

namespace VellaLio.Taxes.VeriFactu;

public abstract class VeriFactuHash
{
    /// <summary>
    /// Pairs are joined in enumeration order, so reordering them changes the hash.
    /// </summary>
    public abstract IEnumerable<(string nombre, string valor)> ObtenerElementos();

    public string CalcularHash()
    {
        byte[] bytes = SHA256.HashData(ConcatenarCampos());
        return ConvertirABie(bytes);        
    }

    
    private byte[] ConcatenarCampos()
    {
        byte[] SepCampos = Encoding.UTF8.GetBytes("&"); 
        byte[] SepKVPs = Encoding.UTF8.GetBytes("=");

        List <byte> buf = new List<byte>();
        foreach (var parClaveValor in ObtenerElementos())
        {
            // saltar si la clave no está informada
            if (string.IsNullOrWhiteSpace(parClaveValor.nombre)) continue;

            // A null value becomes empty but still appears; only a blank name drops the pair.
            string value = parClaveValor.valor?.Trim() ?? string.Empty;

            // El separador de campos (&) solo se pone a partir del segundo campo.
            if (buf.Count > 0) buf.AddRange(SepCampos);

            // Names and values are trimmed, so (" A ", " 1 ") and ("B", null) give "A=1&B=".
            buf.AddRange(Encoding.UTF8.GetBytes(parClaveValor.nombre.Trim()));
            buf.AddRange(SepKVPs);
            buf.AddRange(Encoding.UTF8.GetBytes(value));
        }

        return buf.ToArray();            
    }
    
    static string ConvertirABie(byte[] resumen)
    {
        StringBuilder hexHash = new StringBuilder();
        for (int i = 0; i < resumen.Length; i++)
        {
            // x2 writes two lowercase hex digits per byte, so the 32-byte digest becomes 64
            // characters.
            hexHash.Append(resumen[i].ToString("x2"));
        }
        return hexHash.ToString();
    }       

    public string CadenaDeElementosEntrada()
    {
        return Encoding.UTF8.GetString(ConcatenarCampos());
    }
}
