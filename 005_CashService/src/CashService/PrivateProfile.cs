using System;
using System.IO;
using System.Text;

namespace CashService
{
    /// <summary>
    /// GetPrivateProfileString of kernel32 in managed code, so the ticket settings (POSSimple.ini) are read on any
    /// system: the value of the key in the [section], else the default; sections and keys match in any case.
    /// </summary>
    internal static class PrivateProfile
    {
        public static uint GetPrivateProfileString(string lpAppName, string lpKeyName, string lpDefault,
            StringBuilder lpReturnedString, uint nSize, string lpFileName)
        {
            var value = lpDefault ?? "";
            var path = lpFileName.Replace('\\', Path.DirectorySeparatorChar);
            if (File.Exists(path))
            {
                var section = "";
                foreach (var raw in File.ReadAllLines(path))
                {
                    var line = raw.Trim();
                    if (line.StartsWith("[") && line.EndsWith("]"))
                        section = line.Substring(1, line.Length - 2).Trim();
                    else if (string.Equals(section, lpAppName, StringComparison.OrdinalIgnoreCase) && line.Contains("=")
                             && string.Equals(line.Substring(0, line.IndexOf('=')).Trim(), lpKeyName, StringComparison.OrdinalIgnoreCase))
                    {
                        value = line.Substring(line.IndexOf('=') + 1).Trim();
                        break;
                    }
                }
            }

            if (value.Length >= nSize) value = value.Substring(0, (int)nSize - 1);
            lpReturnedString.Clear().Append(value);
            return (uint)value.Length;
        }
    }
}
