/*
 * Issues short, strictly increasing strings. Create counts tenths of a millisecond since a fixed
 * UTC start, moves one past the last value when the clock has not advanced, and writes the count
 * in base 62 using digits, then lowercase, then uppercase letters.
 */
using System;

namespace DORVOLIO.Unique
{
    /// <summary>
    /// 提供本地的唯一字符串序号
    /// </summary>
    public class LocalUniqueShortString
    {
        public LocalUniqueShortString()
        {
            // The shared alphabet and start time are set once, under the same lock that Create
            // uses.
            lock (_lock)
            {
                if (sc == null)
                {
                    var chars = "0123456789abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ";
                    startTime = new DateTime(2020, 6, 1, 0, 0, 0, DateTimeKind.Utc);
                    sc = chars.ToCharArray();
                }
            }
        }
        static char[] sc;
        static long prve = 0;

        static readonly object _lock = new object();
        static DateTime startTime;

        public string Create()
        {
            lock (_lock)
            {
                var ts = DateTime.UtcNow - startTime;
                long num = Convert.ToInt64(ts.TotalMilliseconds * 10);
                if (num > prve)
                {
                    prve = num;
                    return ToShortString(num);
                }
                else
                {
                    // Two calls within the same tenth of a millisecond get prve and prve+1, so no
                    // value repeats within the process.
                    prve++;
                    return ToShortString(prve);
                }
            }
        }

        private string ToShortString(long num)
        {
            string str = "";
            while (num >= sc.Length)
            {
                // Base-62 digits are built from the right, e.g. 62 gives "10" and 61 gives "Z".
                str = sc[num % sc.Length] + str;
                num /= sc.Length;
            }
            return sc[num] + str;
        }


    }
}
