// Stand-in for ChineseChar of Microsoft.International.Converters.PinYinConverter (not served): IsValidChar tells a
// Chinese (CJK ideograph) character; without the pinyin dictionary, Pinyins holds the character itself.
using System.Collections.ObjectModel;

namespace Microsoft.International.Converters.PinYinConverter
{
    public class ChineseChar
    {
        public ChineseChar(char ch)
        {
            Pinyins = new ReadOnlyCollection<string>(new[] { ch.ToString() });
        }

        public ReadOnlyCollection<string> Pinyins { get; }

        public static bool IsValidChar(char ch) => (ch >= '\u4E00' && ch <= '\u9FFF') || (ch >= '\u3400' && ch <= '\u4DBF');
    }
}
