/*
 * Models a problem-details body with the five standard members (type, title, status, detail,
 * instance) plus a dictionary for any other members. The attribute binds it to a hand-written
 * System.Text.Json converter. When reading, the converter walks the object one property at a time.
 * It matches the four string members and status by exact, case-sensitive name and assigns them;
 * every other property is deserialized as object into Extensions. When writing, it emits only the
 * standard members that are set, then each extension under its own key.
 */
using VellaLio.Infrastructure.Web;
using System.Diagnostics.CodeAnalysis;
using System.Text.Json;
using System.Text.Json.Serialization;

namespace VellaLio.Infrastructure.Web {

  [JsonConverter(typeof(RenverelProblemDetailsJsonConverter))]
  public class RenverelProblemDetails {

    [JsonPropertyName("type")]
    public string? Type { get; set; }
    [JsonPropertyName("title")]
    public string? Title { get; set; }
    [JsonPropertyName("status")]
    public int? Status { get; set; }
    [JsonPropertyName("detail")]
    public string? Detail { get; set; }
    [JsonPropertyName("instance")]
    public string? Instance { get; set; }

    /// <summary>
    /// The converter fills and writes this dictionary itself. The ordinal comparer makes keys
    /// case-sensitive, so "Errors" and "errors" become separate entries.
    /// </summary>
    [JsonExtensionData]
    public IDictionary<string, object?> Extensions { get; } = new Dictionary<string, object?>(StringComparer.Ordinal);
  }

  internal sealed class RenverelProblemDetailsJsonConverter : JsonConverter<RenverelProblemDetails> {
    private static readonly JsonEncodedText s_type = JsonEncodedText.Encode("type");
    private static readonly JsonEncodedText s_title = JsonEncodedText.Encode("title");
    private static readonly JsonEncodedText s_detail = JsonEncodedText.Encode("detail");
    private static readonly JsonEncodedText s_status = JsonEncodedText.Encode("status");
    private static readonly JsonEncodedText s_instance = JsonEncodedText.Encode("instance");

    [UnconditionalSuppressMessage("Trimmer", "IL2026", Justification = "Trimmer does not allow annotating overriden methods with annotations different from the ones in base type.")]
    public override RenverelProblemDetails? Read(ref Utf8JsonReader reader, Type type, JsonSerializerOptions options) {
      var valueForDeserialization = new RenverelProblemDetails();

      if (reader.TokenType != JsonTokenType.StartObject) {
        throw new JsonException("Error al leer RENVEREL Problem Details Json 01");
      }

      // Each pass starts on a PropertyName token. The helper leaves the reader on the last token
      // of that property's value, so the next Read reaches either the next property or the closing
      // brace.
      while (reader.Read() && reader.TokenType != JsonTokenType.EndObject) {
        Read(ref reader, valueForDeserialization, options);
      }

      // True only when the loop stopped because the input ran out before the closing brace.
      if (reader.TokenType != JsonTokenType.EndObject) {
        throw new JsonException("Error al leer RENVEREL Problem Details Json 01");
      }

      return valueForDeserialization;
    }

    [UnconditionalSuppressMessage("Trimmer", "IL2026", Justification = "Trimmer does not allow annotating overriden methods with annotations different from the ones in base type.")]
    public override void Write(Utf8JsonWriter writer, RenverelProblemDetails value, JsonSerializerOptions options) {
      writer.WriteStartObject();
      WriteProperties(writer, value, options);
      writer.WriteEndObject();
    }

    [RequiresUnreferencedCode("JSON serialization and deserialization of ProblemDetails.Extensions might require types that cannot be statically analyzed.")]
    internal static void Read(ref Utf8JsonReader reader, RenverelProblemDetails problemDetails, JsonSerializerOptions options) {
      if (ReadPropertyAsString(ref reader, s_type, out var typeValue)) {
        problemDetails.Type = typeValue;
        return;
      }

      if (ReadPropertyAsString(ref reader, s_title, out var titleValue)) {
        problemDetails.Title = titleValue;
        return;
      }

      if (ReadPropertyAsString(ref reader, s_detail, out var detailValue)) {
        problemDetails.Detail = detailValue;
        return;
      }

      if (ReadPropertyAsString(ref reader, s_instance, out var instanceValue)) {
        problemDetails.Instance = instanceValue;
        return;
      }

      // A null status leaves Status unset. A non-number, or a number outside the Int32 range,
      // makes GetInt32 throw.
      if (reader.ValueTextEquals(s_status.EncodedUtf8Bytes)) {
        reader.Read();
        if (reader.TokenType != JsonTokenType.Null) {
          problemDetails.Status = reader.GetInt32();
        }

        return;
      }

      // We're dealing with an extension
      var propertyName = reader.GetString()!;
      reader.Read();

      // Deserializing as object consumes the whole value, nested objects included, and yields
      // JsonElement values under default options. A repeated name overwrites the earlier entry.
      problemDetails.Extensions[propertyName] = JsonSerializer.Deserialize(ref reader, typeof(object), options);
    }

    /// <summary>
    /// Returns false without moving the reader when the name differs, so the caller can try the
    /// next name on the same token.
    /// </summary>
    internal static bool ReadPropertyAsString(ref Utf8JsonReader reader, JsonEncodedText propertyName, [NotNullWhen(true)] out string? value) {
      if (!reader.ValueTextEquals(propertyName.EncodedUtf8Bytes)) {
        value = null;
        return false;
      }

      reader.Read();
      value = reader.GetString();
      return true;
    }

    [RequiresUnreferencedCode("JSON serialization and deserialization of ProblemDetails.Extensions might require types that cannot be statically analyzed.")]
    internal static void WriteProperties(Utf8JsonWriter writer, RenverelProblemDetails value, JsonSerializerOptions options) {
      if (value.Type is not null) {
        writer.WriteString(s_type, value.Type);
      }

      if (value.Title is not null) {
        writer.WriteString(s_title, value.Title);
      }

      if (value.Status.HasValue) {
        writer.WriteNumber(s_status, value.Status.Value);
      }

      if (value.Detail is not null) {
        writer.WriteString(s_detail, value.Detail);
      }

      if (value.Instance is not null) {
        writer.WriteString(s_instance, value.Instance);
      }

      foreach (var extension in value.Extensions) {
        writer.WritePropertyName(extension.Key);
        // Each value is serialized by its runtime type, so members of derived types are kept. A
        // null value falls back to object and is written as null.
        JsonSerializer.Serialize(writer, extension.Value, extension.Value?.GetType() ?? typeof(object), options);
      }
    }
  }
}
