/*
 * Formats receipt and journal text in a fixed 35-column layout, reading header and footer lines
 * from POSSimple.ini in the working directory when constructed. Each Print method sends its lines
 * through PrintJournal, which appends them to TicketString, writes them to the console and passes
 * them to Log if set. Denomination lists are rendered by GetDenominationTotal, which PrintFooter,
 * PrintCancelCashin and the replenish and refill end methods share. PrintFooter and
 * PrintCancelCashin also build and return a shorter text summary.
 */
using System;
using System.Timers;
using System.Runtime.InteropServices;

namespace CashService
{
    class PrintClass
    {

        /// <summary>
        /// Header and footer text from the ini file; slot 0 is left null and only slots 1 up to the
        /// length minus one are filled and printed.
        /// </summary>
        string[] JH_Line;
        string[] JF_Line;

        [System.Runtime.InteropServices.DllImport("KERNEL32.DLL", EntryPoint = "GetPrivateProfileString")]
        public static extern UInt32 GetPrivateProfileString(
         string lpAppName,
         string lpKeyName,
         string lpDefault,
         System.Text.StringBuilder lpReturnedString,
         UInt32 nSize,
         string lpFileName);
        public Action<string> Log { get; set; }
        public string TicketString { get; set; } = string.Empty;

        /// <summary>
        /// Reads MAXLINE, then keys LINE1 to LINE(MAXLINE-1); with the default MAXLINE of 4, LINE1
        /// to LINE3 are loaded. A non-numeric MAXLINE makes int.Parse throw.
        /// </summary>
        public PrintClass()
        {
            string path = System.IO.Directory.GetCurrentDirectory();
            //device
            string device;
            device = GetIni("ServiceObject", "DEVICE", "RBWRCW", path + "\\POSSimple.ini");

            int len;
            //printJournalHeader
            len = int.Parse(GetIni("JournalHeader", "MAXLINE", "4", path + "\\POSSimple.ini"));
            JH_Line = new string[len];
            for (int ii = 1; ii < len; ii++)
            {
                JH_Line[ii] = GetIni("JournalHeader", "LINE" + ii, "", path + "\\POSSimple.ini");
            }
            //printJournalFooter
            len = int.Parse(GetIni("JournalFooter", "MAXLINE", "2", path + "\\POSSimple.ini"));
            JF_Line = new string[len];
            for (int ii = 1; ii < len; ii++)
            {
                JF_Line[ii] = GetIni("JournalFooter", "LINE" + ii, "", path + "\\POSSimple.ini");
            }
        }

        /// <summary>
        /// Returns an empty string for zero or negative counts because the loop does not run.
        /// </summary>
        public string Space(int num)
        {

            string strb = "";
            for (int i = 0; i < num; i++)
            {
                strb += " ";
            }
            return strb;
        }

        /// <summary>
        /// The 255-space builder sets the buffer size passed as nSize, so longer values are cut to
        /// fit.
        /// </summary>
        private string GetIni(string ApName, string KeyName, string Defaults, string Filename)
        {
            //'' ApName:セクション名 KeyName:キー値 Defaults:指定したキーが見つからなかった時に返される値
            System.Text.StringBuilder RetVal;
            RetVal = new System.Text.StringBuilder(Space(255));
            PrivateProfile.GetPrivateProfileString(ApName, KeyName, Defaults, RetVal, (UInt32)RetVal.Length, Filename);
            return RetVal.ToString();
        }

        /// <summary>
        /// Pads on the left to center within 35 columns using integer division: "Nothing" (7 chars)
        /// gets (35-7)/2 = 14 spaces. Text of 35 chars or more gets no padding.
        /// </summary>
        public string Center(string str)
        {
            int space = (int)(Math.Floor((decimal)((35 - str.Length) / 2)));
            return (Space(space) + str);
        }
        /// <summary>
        /// TicketString grows with every call; nothing in this class resets it.
        /// </summary>
        public void PrintJournal(string str)
        {
            TicketString += str + "\n";
            System.Console.WriteLine(str);
            Log?.Invoke(str);
        }
        public void PrintHeader()
        {
            for (int ii = 1; ii < JH_Line.Length; ii++)
            {
                PrintJournal(Center(JH_Line[ii]));
            }
            // The extra "\n" adds a blank line after the timestamp, since PrintJournal adds its
            // own newline too.
            PrintJournal(Center(DateTime.Now.ToString("MM/dd/yyyy HH:mm:ss")) + "\n");
            PrintJournal("#:Name" + Space(16) + "QTY" + Space(4) + "Amount");
            PrintJournal("-----------------------------------");
        }
        public void PrintTotal(decimal total)
        {
            PrintJournal(string.Format("{0:N2}", total));
        }
        /// <summary>
        /// paidAmount is in cents: 250 prints as "2.50 Euro". Each cash entry uses one of the two
        /// total slots, so the list must hold at most two entries. Type 1 is titled as cash in and
        /// type 2 as returned cash.
        /// </summary>
        public string PrintFooter(bool paied, long paidAmount, FccInterfaceLib.CashList cash)
        {
            string strb = "";

            PrintJournal("-----------------------------------");
            int i;
            int[] total = new int[2];
            for (i = 0; i < cash.Count; i++)
            {
                total[i] = 0;
                if (cash[i].type == 1)
                {
                    PrintJournal(Center("Cash In Details"));
                }
                if (cash[i].type == 2)
                {
                    PrintJournal(Center("Returned Cash Details"));
                }
                var tot = GetDenominationTotal(cash[i].Denomination);
                total[i] = tot.total;
                strb += tot.str;
            }
            if (!paied)
            {
                PrintJournal("Non Paied Amount is " + string.Format("{0:f2}", paidAmount / 100.0) + " Euro");
                PrintJournal("!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!");
                PrintJournal("The Change is not paied. ");
                PrintJournal("Please goto customer desk with this");
                PrintJournal("ticket.");
                PrintJournal("!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!");
                strb += "\nThe Change is not paied. Please goto customer desk with this ticket.\n" + "Non Paied Amount is " + string.Format("{0:f2}", paidAmount / 100.0) + " Euro\n";
            }

            for (i = 1; i < JF_Line.Length; i++)
            {
                PrintJournal(Center(JF_Line[i]));
            }
            PrintJournal("===================================");
            return strb;
        }
        public void PrintReplenishHeader()
        {
            PrintJournal(Center(DateTime.Now.ToString("MM/dd/yyyy HH:mm:ss")) + "\n");
            PrintJournal(Center("Replenishment"));
            PrintJournal("Denomination" + Space(8) + "QTY" + Space(6) + "Amount");
            PrintJournal("-----------------------------------");
        }
        /// <summary>
        /// Only the journal lines matter here; the returned total and summary are discarded.
        /// </summary>
        public void PrintEndReplenish(FccInterfaceLib.Cash cash)
        {
            PrintJournal("-----------------------------------");
            GetDenominationTotal(cash.Denomination);
            PrintJournal("===================================");
        }
        public void PrintRefillHeader()
        {
            PrintJournal(Center(DateTime.Now.ToString("MM/dd/yyyy HH:mm:ss")) + "\n");
            PrintJournal(Center("If Replenishment"));
            PrintJournal("Denomination" + Space(8) + "QTY" + Space(6) + "Amount");
            PrintJournal("-----------------------------------");
        }
        /// <summary>
        /// Same steps as PrintEndReplenish, used after the refill header.
        /// </summary>
        public void PrintEndRefill(FccInterfaceLib.Cash cash)
        {
            PrintJournal("-----------------------------------");
            GetDenominationTotal(cash.Denomination);
            PrintJournal("===================================");
        }
        /// <summary>
        /// Face values are in cents: fv 200 with Piece 3 prints unit "2.00", amount "6.00" and adds
        /// 600 to total. A null list prints "Nothing" and returns 0 with just the heading.
        /// </summary>
        public (int total, string str) GetDenominationTotal(FccInterfaceLib.DenominationList denomination)
        {
            int total = 0;
            string str = "---detalles---     \n";
            if (denomination != null)
            {
                for (int i = 0; i < denomination.Count; i++)
                {
                    FccInterfaceLib.Denomination den = denomination[i];
                    float denimFV = den.fv;
                    float agh = denimFV / 100;
                    string price = string.Format("{0:f2}", den.Piece * agh);
                    string unitprice = string.Format("{0:f2}", agh);
                    total += (int)(den.Piece * denimFV);
                    // One line per denomination under the heading; an empty list returns only the
                    // heading.
                    str += string.Format("{0} x {1} = {2}     \n", unitprice, den.Piece, price);

                    // Unit price is left-aligned in 15 columns, quantity right-aligned in 8 and
                    // amount right-aligned in 12, giving 35 columns to match the separator lines.
                    PrintJournal(unitprice + Space(15 - unitprice.Length) + Space(8 - den.Piece.ToString().Length) + den.Piece.ToString() + Space(12 - price.Length) + price);
                }
            }
            else
            {
                PrintJournal(Center("Nothing"));
            }
            return (total, str);
        }
        /// <summary>
        /// A null list returns an empty string and prints nothing.
        /// </summary>
        public string PrintCancelCashin(FccInterfaceLib.CashList cash)
        {
            string strb = "";
            if (cash == null)
            {
                return strb;
            }

            int i;
            int[] total = new int[2];

            strb = "CANCELLED     \n";
            PrintJournal("-----------------------------------");
            PrintJournal("************ CANCELLED ************");
            for (i = 0; i < cash.Count; i++)
            {
                total[i] = 0;
                if (cash[i].type == 1)
                {
                    PrintJournal(Center("Cash In Details"));
                }
                if (cash[i].type == 2)
                {
                    PrintJournal(Center("Returned Cash Details"));
                }
                var tot = GetDenominationTotal(cash[i].Denomination);
                total[i] = tot.total;
                strb += tot.str;

            }
            // The difference between cash in (slot 0) and returned cash (slot 1), in cents: 1000
            // in and 300 returned prints "7.00Euro". With only one entry, slot 1 stays 0, so the
            // full amount is shown.
            if (total[0] != total[1])
            {
                PrintJournal("!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!");
                PrintJournal("Please goto customer desk with this");
                PrintJournal("ticket and get cash. " + string.Format("{0:f2}", (total[0] - total[1]) / 100.0) + "Euro");
                PrintJournal("!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!");
                strb += " Please goto customer desk with this ticket and get cash. \n" + string.Format("{0:f2}", (total[0] - total[1]) / 100.0) + "Euro";
            }
            PrintJournal("===================================");
            return strb;
        }
    }
}
