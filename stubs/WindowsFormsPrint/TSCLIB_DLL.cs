// Stand-in for WindowsFormsPrint.TSCLIB_DLL (the TSC label printer's DLL, not to be had): the labels go to a text file.
using System;
using System.IO;

namespace WindowsFormsPrint
{
    public static class TSCLIB_DLL
    {
        /// <summary>Where the labels are written: tsc-labels.txt in the temporary folder.</summary>
        public static string LabelFile { get; set; } = Path.Combine(Path.GetTempPath(), "tsc-labels.txt");

        /// <summary>
        /// Prints one label (name, code, price, quantity, second code), or two side by side when column2 is given: here
        /// each label is a line of its fields, separated by tabs.
        /// </summary>
        public static void printBarCode(string[] column1, string[] column2)
        {
            var line = string.Join("\t", column1 ?? new string[0]);
            if (column2 != null) line += Environment.NewLine + string.Join("\t", column2);
            File.AppendAllText(LabelFile, line + Environment.NewLine);
        }
    }
}
