using System;
using System.Runtime.InteropServices;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
namespace DORVOLIO.Services
{
	public class Printer
    {
        /// <summary>
        /// CRLF is used as the line break inside ticket text and at the end of error messages.
        /// </summary>
        const string CRLF = "\r\n";
        private const int CUT_FULL = 65;
        private const int CUT_PARTIAL = 66;
        private const int FONT_A = 0;
        private const int FONT_B = 1;
        private const int FONT_C = 2;
        private const int IMG_DEFAULT = 0;
        private const int IMG_DOUBLE_WIDTH = 1;
        private const int IMG_DOUBLE_HEIGHT = 2;
        private const int JUSTIFY_LEFT = 0;
        private const int JUSTIFY_CENTER = 1;
        private const int JUSTIFY_RIGHT = 2;
        private const int MODE_FONT_A = 0;
        private const int MODE_FONT_B = 1;
        private const int MODE_EMPHASIZED = 8;
        private const int MODE_DOUBLE_HEIGHT = 16;
        private const int MODE_DOUBLE_WIDTH = 32;
        private const int MODE_UNDERLINE = 128;
        private const int QR_ECLEVEL_L = 0;
        private const int QR_ECLEVEL_M = 1;
        private const int QR_ECLEVEL_Q = 2;
        private const int QR_ECLEVEL_H = 3;
        private const int QR_MODEL_1 = 1;
        private const int QR_MODEL_2 = 2;
        private const int QR_MICRO = 3;
        private const int STATUS_PRINTER = 1;
        private const int STATUS_OFFLINE_CAUSE = 2;
        private const int STATUS_ERROR_CAUSE = 3;
        private const int STATUS_PAPER_ROLL = 4;
        private const int STATUS_INK_A = 7;
        private const int STATUS_INK_B = 6;
        private const int STATUS_PEELER = 8;
        private const int UNDERLINE_NONE = 0;
        private const int UNDERLINE_SINGLE = 1;
        private const int UNDERLINE_DOUBLE = 2;
        private const int BARCODE_UPCA = 65;
        private const int BARCODE_UPCE = 66;
        private const int BARCODE_JAN13 = 67;
        private const int BARCODE_JAN8 = 68;
        private const int BARCODE_CODE39 = 69;
        private const int BARCODE_ITF = 70;
        private const int BARCODE_CODABAR = 71;
        private const int BARCODE_CODE93 = 72;
        private const int BARCODE_CODE128 = 73;
        private const int BARCODE_TEXT_NONE = 0;
        private const int BARCODE_TEXT_ABOVE = 1;
        private const int BARCODE_TEXT_BELOW = 2;

        // Segun EPSON http://reference.epson-biz.com/modules/ref_escpos/index.php?content_id=110

        static object GENERIC_READ = 2147483648;
        static object GENERIC_WRITE = 1073741824;
        static object OPEN_EXISTING = 3;

        /****************************************************/
        /*                      Funciones                   */
        /****************************************************/

        // ----------------
        // Funciones de impresora basadas en ASCII


        // ----------------
        // PARA IMPRIMIR - INICIO


 private static string ESC = Chr(27);
        private static string GS = Chr(29);

        private static string NUL = Chr(0);
        private static string LF = Chr(10);
        private static string FS = Chr(28);
        private static string FF = Chr(12);
        private static string DLE = Chr(16);
        private static string EOT = Chr(4); // 'End of transmission


        /// <summary>
        /// GS V 65 1: full cut after feeding one line. It is the same command that Cut builds with
        /// its own line count.
        /// </summary>
        private static string Prn_Cut = Chr(29) + "V" + Chr(65) + Chr(49);
        //PARA IMPRIMIR - FIN
        // ----------------

        private static string OutputData = "";


        /// <summary>
        /// The printer string picks the route: a value containing a double backslash returns OK
        /// without sending anything, a dotted address is sent over TCP (a failed send returns its
        /// error message), and anything else returns OK without sending.
        /// </summary>
        public static string ESC_POS_Write(string strOutputData, string printer)
        {
            // Special characters are encoded here, once for every send path, so callers pass plain
            // text.
            strOutputData = TransESpos(strOutputData);
            try
            {
                if (printer.IndexOf(@"\\", StringComparison.Ordinal) > -1)
                {
                    // Only the part before the first colon is kept. The port is used only by
                    // SocketPrn, which parses it itself.
                    if (printer.IndexOf(":", StringComparison.Ordinal) > 0)
                    {
                        string[] foo = printer.Split(':');
                        printer = foo.Length != 0 && foo[0] != null ? foo[0] : printer;
                    }


                    //Testing network printer...
                    return ("OK");
                }
                else
                {
                    // Three or more dots are taken as an IP address or host name and the data is
                    // sent over a socket; anything else falls through and nothing is sent.
                    var numberDots = printer.Split('.').Length;
                    if (numberDots > 2)
                    {
                        // Direc IP impre SOCKET printer " " x.x.x.x
                        string sent = SocketPrn(strOutputData, printer);
                        return sent == "Send!" ? "OK" : sent;
                    }
                }
            }
            finally
            {
            }

            if (printer.IndexOf(":", StringComparison.Ordinal) > 0)
            {
                string[] foo = printer.Split(':');
                printer = foo.Length != 0 && foo[0] != null ? foo[0] : printer;
            }


            //Testing network printer...
            return ("OK");
        }

        /// <summary>
        /// Encoding data string for ESPOS special chars
        /// </summary>
        /// <param name="strOutputData">imput data to encode</param>
        /// <returns>char ESPOS encoded</returns>
        public static string TransESpos(string strOutputData)
        {
            string ESC = Chr(27);

            strOutputData = strOutputData.Replace("ñ", ESC + "R" + Chr(7) + "|" + ESC + "R" + Chr(0));
            strOutputData = strOutputData.Replace("Ñ", ESC + "R" + Chr(7) + @"\" + ESC + "R" + Chr(0));
            strOutputData = strOutputData.Replace("¡", ESC + "R" + Chr(7) + "[" + ESC + "R" + Chr(0));
            strOutputData = strOutputData.Replace("¿", ESC + "R" + Chr(7) + "]" + ESC + "R" + Chr(0));

            return strOutputData;
        }


        /// <summary>
        /// Send string data to IP specified printer
        /// </summary>
        /// <param name="msg">String data</param>
        /// <param name="ipadress1">
        /// ip Socket of Printer (where printer is connected)
        /// ip Socket on standar port 9100
        /// 
        /// You can add port with "ipadress:port"
        /// </param>
        /// <returns>Send!, or error</returns>
        public static string SocketPrn(string msg, string ipadress1, int port = 9100)
        {
            try
            {

                if (ipadress1.IndexOf(":", StringComparison.Ordinal) > 0)
                {
                    // The port comes from the text after the first colon and overrides the default
                    // parameter. A value above 32767 or a non-numeric value throws, and the catch
                    // below returns the exception message.
                    port = Convert.ToInt16(ipadress1.Split(':')[1]);
                    ipadress1 = ipadress1.Split(':')[0];
                }

                IPEndPoint EP;
                if (!IsCorrenctIP(ipadress1))
                {
                    IPHostEntry entry;
                    // Names that fail the pattern are resolved through DNS, and only the first
                    // address is used. The socket below is IPv4 only, so that first address must
                    // be IPv4.
                    entry = Dns.GetHostEntry(ipadress1);
                    IPAddress[] address = entry.AddressList;
                    EP = new IPEndPoint(address[0], port);
                }
                else
                {
                    //http://msdn.microsoft.com/en-us/library/5w7b7x5f.aspx
                    EP = new IPEndPoint(IPAddress.Parse(ipadress1), port);
                }
                Socket servsock = new Socket(AddressFamily.InterNetwork,
                SocketType.Stream, ProtocolType.Tcp);

                servsock.Connect(EP);

                // Each character below 256 (the control codes and their values, such as the
                // drawer pulse's 250, and the code page's letters TransESpos puts in) goes as
                // that one byte; the others (Chinese) as GB2312 bytes.
                var bytes = new System.Collections.Generic.List<byte>();
                foreach (char c in msg)
                    if (c < 256) bytes.Add((byte)c); else bytes.AddRange(Encoding.GetEncoding("GB2312").GetBytes(c.ToString()));
                servsock.Send(bytes.ToArray());

                servsock.Close();
                return "Send!";
            }
            catch (Exception e)
            {
                // Failures are returned as text and never thrown, so callers learn of them only by
                // checking the result.
                return e.Message;
            }
        }


        /// <summary>
        /// check string is ip pattern
        /// </summary>
        /// <param name="strIP">imput string</param>
        /// <returns>bool</returns>
        public static bool IsCorrenctIP(string strIP)
        {
            string RegisterExpr = @"(\d{1,2}|1 \d\d|2[0-4]\d|25[0-5])\.(\d{1,2}|1\d\d|2[0-4]\d|25[0-5])" +
                                  @"\.(\d{1,2}|1\d\d|2[0-4]\d|25[0-5])\.(\d{1,2}|1\d\d|2[0-4]\d|25[0-5])";
            if (Regex.IsMatch(strIP, RegisterExpr))
            {
                return true;
            }
            else
            {
                return false;
            }
        }

        /// <summary>
        /// Check syntax correct ip pattern without special chars
        /// </summary>
        /// <param name="strIP">imput string</param>
        /// <returns>bool</returns>
        public static bool IsValidIP(string strIP)
        {
            // A sophisticated test: See KB 311259
            if (Regex.IsMatch(strIP, @"[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}"))
            {
                string[] split = strIP.Split(new Char[] { '.' });
                // Six dot-separated parts are also accepted, but only the first four are
                // range-checked.
                if (split.Length == 4 || split.Length == 6)
                {
                    if (int.Parse(split[0]) < 256 && int.Parse(split[1]) < 256 && int.Parse(split[2]) < 256 && int.Parse(split[3]) < 256)
                    {
                        return true;
                    }
                    return false;
                }
                else
                {
                    return false;
                }
            }
            else
            {
                return false;
            }
        }

        /// <summary>
        /// As a Ascii Chr function 
        /// </summary>
        /// <param name="AsciiCode"></param>
        /// <returns>char by ascii code</returns>
        public static string Chr(int AsciiCode)
        {
            //http://www.cplusplus.com/doc/ascii/
            return Convert.ToChar(AsciiCode).ToString();
        }

        private const bool PRINT_PREVIEW = false;


        /**********************************/
        /*             MÉTODOS            */
        /**********************************/
        /// <summary>
        /// Envía a la impresora, el ticket codificado(en ASCII)
        /// </summary>
        /// <param name="titleBig1">Titular del ticket: BIG</param>
        /// <param name="title1">Titular del ticket</param>
        /// <param name="txt1">Information before total: not needed</param>
        /// <param name="total1">Totals of the ticket which goes to cut paper</param>
        /// <param name="foot1">Footer of the ticket</param>
        /// <param name="CFG_Printer1">Ip driver(s) of the printer</param>
        /// <param name="footOption">Format to "centre"</param>
        /// <param name="totalOption">Format to "minimum"</param>
        /// <param name="PrintCookFontSize">Change font Size</param>
        /// <param name="beep">When orders sends the printing, device emmits 3 bips. </param>
        /// <returns></returns>
        public static string Prn_txt(string titleBig1, string title1, string txt1, string total1,
            string foot1, string CFG_Printer1, string port1 = "9100", bool footOption = false, bool totalOption = false,
            bool PrintCookFontSize = false, bool beep = false)
        {
            try
            {

                // OutputData is static and shared by every call, so it is cleared before a new
                // ticket is built. Concurrent callers would mix their tickets.
                OutputData = "";
                // imprimo codigo de text Up for Tags
                Initialize();

                // The beep goes right after the ESC @ reset, because a later ESC @ would clear the
                // printer state.
                if(beep) OutputData += Beep();
                

                // Envía cada sección del ticket a la impresora
                if (titleBig1.Length > 0) Titlebig(titleBig1);
                if (title1.Length > 0) Title(title1);
                if (txt1.Length > 0) Txt(txt1);
                if (total1.Length > 0)
                    if (totalOption) TotalMin(total1);
                    else Total(total1);
                // footOption takes precedence over PrintCookFontSize; FootBig is used only when
                // the centre option is off.
                if (foot1.Length > 0)
                    if (footOption) FootCenter(foot1);
                    else if (PrintCookFontSize) FootBig(foot1);
                    else Foot(foot1);

                // The feed moves the last printed line past the cutter before the cut is made.
                Feed(4); // Alimento de líneas
                // GS V 65 n: function 65 feeds n lines and then makes a full cut.
                Cut(65, 3); // Corte de papel

                // A send that returned an error message is reported as a failure.
                string sent = ESC_POS_Write(OutputData, CFG_Printer1);

                return sent == "OK" ? "Print sucess!" : "Couldn't print to this printer: " + sent + CRLF;
            }
            catch (Exception e)
            {
                return "Couldn't print to this printer: " + e.Message + CRLF;

            }

        }

        /// <summary>
        /// Opens drawer cashier to incorporate a new cash
        /// </summary>
        /// <param name="CFG_Printer1">drivers printer(s)</param>
        /// <returns>pulse OK</returns>
        public static string Prn_pulse(string CFG_Printer1)
        {
            try
            {
                // imprimo codigo de text Up for Tags
                Initialize();

                // Only the pulse command is sent. The Initialize output stays in the shared
                // OutputData until the next Prn_txt clears it.
                string sent = ESC_POS_Write(Pulse(), CFG_Printer1);

                return sent == "OK" ? "pulse sucess!" : "Couldn't pulse on this printer: " + sent + CRLF;
            }
            catch (Exception e)
            {
                return "Couldn't pulse on this printer: " + e.Message + CRLF;

            }

        }

       //--Las siguientes funciones son las utilizadas en la del método Prn_txt
 
        /// <summary>
        /// Inicialization escpos by escpos code
        /// </summary>
        public static void Initialize() { OutputData += ESC + "@"; }
        /// <summary>
        /// Options of paint
        /// </summary>
        /// <param name="mode">Parameter from 0 to 7 (can adding values) </param>
        public static void SelectPrintMode(int mode = 0) { OutputData += ESC + "!" + Chr(mode); }
        // 0 font A / 1 font B / 8 emphasized / 16 double hight / 32 double width / 128 underline

        /// <summary>
        /// Text Bold
        /// </summary>
        /// <param name="mode">1 = ON / (0) = OFF)</param>
        public static void SetTextBold(int mode = 1) { OutputData += ESC + "E" + Chr(mode); }

        /// <summary>
        /// -Active and settlement the method of the character when printing. 
        /// -Size up the character vertically and horizontally when printing. 
        /// -Therange ofn is 00-FF.It will behexadecimalform when convertingn into 
        /// binarysystem,higherordernumber and lowerordernumbersetrespectivelysettlement 
        /// the word heightand width magnifyingtimes.
        /// 
        /// Minimo n = 00, maximo n = 77
        /// </summary>
        /// <param name="widthMultiplier">  
        /// rarios 0,1,2,3,4,5,6,7
        /// </param>
        /// <param name="heightMultiplier">  
        /// rarios 0,1,2,3,4,5,6,7
        /// </param>
        public static void SetTextSize(int widthMultiplier, int heightMultiplier)
        {
            int N;
            // Both multipliers are 1-based: the width goes into the high nibble and the height
            // into the low nibble of GS !, so (1,1) gives 0 (normal size), (2,2) gives 16*1+1 = 17
            // and (2,3) gives 16+2 = 18. Passing 0 makes N negative, and Chr then throws.
            N = Convert.ToInt16(Math.Pow(2, 4)) * (widthMultiplier - 1) + (heightMultiplier - 1);
            OutputData += GS + "!" + Chr(N);
        }

        /// <summary>
        /// Horizontal text align
        /// </summary>
        /// <param name="justification">0-Left ESC a 0, 1-Centre ESC a 1, 2-Right ESC a 2</param>
        public static void SetJustification(int justification = 0) { OutputData += ESC + "a" + Chr(justification); }
        /// <summary>
        /// Add content text at Output string
        /// </summary>
        /// <param name="text1"></param>
        public static void Text(string text1) { OutputData += text1; }
        
        //Corta el papel. Mode normalmente valdrá 65 (completo)
        public static void Cut(int mode = 65, int lines = 3) { OutputData += GS + "V" + Chr(mode) + Chr(lines); }

        /// <summary>
        /// Adding a new line
        /// </summary>
        /// <param name="lines"></param>
        public static void Feed(int lines = 1)
        {
            // For more than one line, ESC d n feeds n lines in one command. A count of 0 or less
            // still produces a single LF.
            OutputData += lines > 1 ? ESC + "d" + Chr(lines) : LF;
        }

        /// <summary>
        /// Make string titlebig it's bigger and different font
        /// </summary>
        /// <param name="text1"></param>
        public static void Titlebig(string text1)
        {
            // ESC ! 8 turns on emphasized mode. It is not reset here, so the title that follows
            // re-selects its own mode.
            SelectPrintMode(8);
            // The title is double height only: width multiplier 1, height multiplier 2.
            SetTextSize(1, 2);
            SetJustification(1);
            Text(Trans(text1));
            SetJustification(0);
        }
        /// <summary>
        /// Put the text string into the centre with title size
        /// </summary>
        /// <param name="text1"></param>
        public static void Title(string text1)
        {
            SelectPrintMode(8);
            SetTextSize(1, 1);
            SetJustification(1);
            Text(Trans(text1));

            // Print mode and justification are reset so the text sections after the title start
            // from plain, left-aligned text.
            SelectPrintMode(0);
            SetJustification(0);
        }
        public static void Txt(string text1)
        {
            // In this non-verbatim string "\\n" is a backslash followed by n, not a newline; Trans
            // then turns it into CRLF, so the section starts on a new line.
            Text(Trans("\\n" + text1));
            SelectPrintMode(0);
        }
        /// <summary>
        /// Make string total it's bolder and bigger 
        /// </summary>
        /// <param name="text1"></param>
        public static void Total(string text1)
        {
            // Double width and double height (N = 17), right aligned. The size stays in effect for
            // any section printed after it.
            SetTextSize(2, 2);
            SetJustification(2);
            Text(Trans("\\n" + text1));
            SetJustification(0);
        }
        /// <summary>
        /// Normal size just put some spaces
        /// </summary>
        /// <param name="text1"></param>
        public static void Foot(string text1)
        {
            // The foot sets its own size and never resets it, but it is the last text before the
            // feed and the cut.
            SetTextSize(1, 2);
            Text(Trans("\\n" + text1));
        }
        /// <summary>
        /// Adding a new line + format to: BIG
        /// </summary>
        /// <param name="text1"> </param>
        public static void FootBig(string text1)
        {
            SetTextSize(2, 3);
            Text(Trans("\\n" + text1));
        }
        /// <summary>
        /// Make string totalmin for only in totals with  mayor sizes to minority 
        /// </summary>
        /// <param name="text1"></param>
        public static void TotalMin(string text1)
        {
            SetTextSize(1, 2);
            SetJustification(2);
            Text(Trans("\\n" + text1));
            SetJustification(0);
        }
        /// <summary>
        /// In steade of putin into the left put in centre 
        /// </summary>
        /// <param name="text1"></param>
        public static void FootCenter(string text1)
        {
            SetJustification(1);
            SetTextSize(1, 1);
            Text(Trans("\\n" + text1));
        }

        public static string Trans(string text)
        {
            // The two-character sequence backslash-backslash-n must be replaced before
            // backslash-n; in the other order its trailing backslash-n would be replaced first,
            // leaving a stray backslash in front of the line break.
            text = text.Replace("<br>", CRLF).Replace(@"\\n", CRLF).Replace(@"\n", CRLF);
            return text;
        }

        /// <summary>
        /// .Options: pin (0-1), on_ms = 120, off_ms = 240 of the shock or time opening cashier
        /// </summary>
        /// <param name="pin"></param>
        /// <param name="on_ms"></param>
        /// <param name="off_ms"></param>
        /// <returns></returns>
        public static string Pulse(int pin = 0, int on_ms = 120, int off_ms = 240)
        {
            // Chr(pin + 48) sends the digit character '0' or '1'. The times are given in units of
            // 2 ms, so the defaults 120 and 240 ms become 60 and 120. Both halved values must stay
            // within one byte.
            return ESC + "p" + Chr(pin + 48) + Chr((on_ms / 2)) + Chr((off_ms / 2));
        }

        /// <summary>
        /// For IOPOINT
        /// Sounds for the user by short circuit
        /// </summary>
        /// <param name="numberOfBeeps1to9">= 1-9</param>
        /// <param name="lengthOfSound1to9">= 1-9</param>
        /// <returns></returns>
        public static string Beep(int numberOfBeeps1to9 = 3, int lengthOfSound1to9 = 1)
        {
            // Both parameters are sent as raw byte values, not digit characters.
            return ESC + "B" + Chr(numberOfBeeps1to9) + Chr(lengthOfSound1to9);
        }

        // comando ESC B n t n (rango 1-9) es el repetidor t (rango 1-9) es la duración.

        /// <summary>
        /// Active beeps too for IOPOINT
        /// </summary>
        /// <param name="CFG_Printer1"></param>
        /// <returns></returns>
        public static string Prn_Beep(string CFG_Printer1)
        {
            try
            {
                // imprimo codigo de text Up for Tags
                Initialize();

                // As with the pulse, only the beep command is sent.
                string sent = ESC_POS_Write(Beep(), CFG_Printer1);

                return sent == "OK" ? "Beep sucess!" : "Couldn't Beep on this printer: " + sent + CRLF;
            }
            catch (Exception e)
            {
                return "Couldn't Beep on this printer: " + e.Message + CRLF;

            }

        }

    }
}
