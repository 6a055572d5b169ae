using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes
{
    /// <summary>
    /// Serializador por defecto utilizado por veriFact para modos donde no es requerida mas serializacion adicional
    /// </summary>
    public class InternalSerializer : ICmdSerialization
    {
        public string? SerializeObject(object? obj) =>
            // Usamos el serializador nativo del sistema para no depender de terceros
            System.Text.Json.JsonSerializer.Serialize(obj);

        public T? DeserializeObject<T>(string? value) =>
            // Usamos el serializador nativo del sistema para no depender de terceros
            System.Text.Json.JsonSerializer.Deserialize<T>(value);
    }
}
