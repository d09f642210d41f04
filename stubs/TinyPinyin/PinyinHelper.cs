// Stand-in for TinyPinyin's PinyinHelper (not served): tells a Chinese (CJK ideograph) character; GetPinyin has
// no pinyin dictionary and returns its input.
namespace TinyPinyin.Core
{
    public static class PinyinHelper
    {
        public static bool IsChinese(char c) => (c >= '\u4E00' && c <= '\u9FFF') || (c >= '\u3400' && c <= '\u4DBF');

        public static string GetPinyin(string str, string separator) => str;
    }
}
