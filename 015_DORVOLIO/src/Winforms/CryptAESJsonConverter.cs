using System;
using System.Text.Json;
using System.Text.Json.Serialization;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// Converter of the SettingsBase strings that the settings file keeps in the product's AES form.
    /// That cipher and its key are not in this repository and are not rebuilt here: the strings are
    /// written and read as they are.
    /// </summary>
    public class CryptAESJsonConverter : JsonConverter<string>
    {
        public override string Read(ref Utf8JsonReader reader, Type typeToConvert, JsonSerializerOptions options)
            => reader.TokenType == JsonTokenType.Null ? null : reader.GetString();

        public override void Write(Utf8JsonWriter writer, string value, JsonSerializerOptions options)
        {
            if (value == null) writer.WriteNullValue();
            else writer.WriteStringValue(value);
        }
    }
}
