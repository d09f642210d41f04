using System.Text;

namespace DORVOLIO.vb
{
    /// <summary>
    /// Text for the "Code 128" barcode font (installed by 013_barcodeFont) that the parking tickets and carts print:
    /// start character, the text in code set B, the check character and the stop character.
    /// </summary>
    public static class BarcodeMaker
    {
        /// <summary>The text encoded for the Code 128 font; "" when a character is outside code set B (ASCII 32-126).</summary>
        public static string StringToCode128(string text)
        {
            if (string.IsNullOrEmpty(text)) return "";
            const int startB = 104, stop = 106;
            var sb = new StringBuilder();
            sb.Append(Glyph(startB));
            var sum = startB;
            for (var i = 0; i < text.Length; i++)
            {
                int c = text[i];
                if (c < 32 || c > 126) return "";
                var value = c - 32;
                sum += value * (i + 1);
                sb.Append(Glyph(value));
            }
            sb.Append(Glyph(sum % 103));
            sb.Append(Glyph(stop));
            return sb.ToString();
        }

        /// <summary>The font's character for a Code 128 value: values 0-94 sit at 32-126, 95-106 at 195-206.</summary>
        private static char Glyph(int value) => (char)(value < 95 ? value + 32 : value + 100);
    }
}
