using Newtonsoft.Json.Linq;

namespace DORVOLIO
{
    public static partial class Tools
    {
        /// <summary>
        /// The value of key in a JSON object's text (a category's fjson: its discount group DG1…DG8 or salesman's
        /// EDG1…), as text; "" when the text is no JSON object or has no such key.
        /// </summary>
        public static string 解释JSON(string json, string key)
        {
            if (string.IsNullOrWhiteSpace(json) || string.IsNullOrEmpty(key)) return "";
            try { return JObject.Parse(json)[key]?.ToString() ?? ""; }
            catch (Newtonsoft.Json.JsonException) { return ""; }
        }
    }
}
