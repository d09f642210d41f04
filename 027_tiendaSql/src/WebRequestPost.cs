/*
 * Sends HTTP POST requests to a URL, with a local default, and turns strings into and out of an
 * encrypted Base64 form that uses a shared static key and IV. POST and POSTjson take the same
 * path: fill in a default URL and body when the ref arguments are empty, write the body as UTF-8,
 * read the whole reply, print its status and body to the console, and return the body. Encrypt and
 * Decrypt are inverses. Both read rijnKey and rijnIV, so these must be set before either is called
 * and stay the same between the two calls.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using System.Data;
using System.Net;
using System.IO;
using System.Runtime.InteropServices;
using System.Security.Cryptography;
using System.Text;

namespace tienda_Sql
{
    public class WebRequestPost
    {
        /// <summary>
        /// Shared by Encrypt and Decrypt. If it changes, strings encrypted before the change no
        /// longer decrypt, and Decrypt then returns them unchanged.
        /// </summary>
        public static byte[] rijnKey = new byte[16];

        public static byte[] rijnIV = new byte[16];

        /// <summary>
        /// Because requeststr is passed by ref, the default URL chosen here is written back into
        /// the caller's variable.
        /// </summary>
        public static string POST([Optional, DefaultParameterValue("")] ref string poststr, [Optional, DefaultParameterValue("")] ref string requeststr)
        {
            if (requeststr.Length == 0)
            {
                requeststr = "http://127.0.0.1/app/dpos/add.php";
            }
            WebRequest request = WebRequest.Create(requeststr);
            request.Method = "POST";
            // The body is one form field named json that holds JSON text. Caller text is sent as
            // given, with no URL encoding, so the caller must escape any form-reserved characters.
            string postData = "json={\"PID\": \"xxx\",\"OID\": \"1255\",\"ORDER\":  [{\"UserCode\":\"0244120\",\"Quantity\":\"16\",\"ProductName\":\"玫瑰露\"},{\"UserCode\":\"12315444\",\"Quantity\":\"32\",\"ProductName\":\"香肠\"}]}";
            if (poststr.Length > 0)
            {
                postData = poststr;
            }

            byte[] byteArray = System.Text.Encoding.UTF8.GetBytes(postData);
            request.ContentType = "application/x-www-form-urlencoded";
            // ContentLength counts UTF-8 bytes, not characters. Each Chinese product name in the
            // default body takes three bytes per character, so this is larger than
            // postData.Length.
            request.ContentLength = byteArray.Length;
            Stream dataStream = request.GetRequestStream();
            try
            {
                dataStream.Write(byteArray, 0, byteArray.Length);
            }
            finally
            {
                dataStream.Close();
            }
            // GetResponse throws a WebException for error statuses, so the printing and the return
            // below run only for successful replies.
            WebResponse response = request.GetResponse();
            try
            {
                Console.WriteLine(((HttpWebResponse)response).StatusDescription);
                dataStream = response.GetResponseStream();
                StreamReader reader = new StreamReader(dataStream);
                string responseFromServer = reader.ReadToEnd();
                Console.WriteLine(responseFromServer);
                reader.Close();
                dataStream.Close();
                return responseFromServer;
            }
            finally
            {
                response.Close();
            }
        }

        /// <summary>
        /// Works the same way as POST, except that it sends raw JSON with no json= field prefix and
        /// uses an application/json content type.
        /// </summary>
        public static string POSTjson([Optional, DefaultParameterValue("")] ref string poststr, [Optional, DefaultParameterValue("")] ref string requeststr)
        {
            if (requeststr.Length == 0)
            {
                requeststr = "http://127.0.0.1/app/dpos/add.php";
            }
            WebRequest request = WebRequest.Create(requeststr);
            request.Method = "POST";

            string postData = "{\"PID\": \"xxx\",\"OID\": \"1255\",\"ORDER\":  [{\"UserCode\":\"0244120\",\"Quantity\":\"16\",\"ProductName\":\"玫瑰露\"},{\"UserCode\":\"12315444\",\"Quantity\":\"32\",\"ProductName\":\"香肠\"}]}";

            if (poststr.Length > 0)
            {
                postData = poststr;
            }

            byte[] byteArray = System.Text.Encoding.UTF8.GetBytes(postData);
            request.ContentType = "application/json";
            request.ContentLength = byteArray.Length;
            Stream dataStream = request.GetRequestStream();
            try
            {
                dataStream.Write(byteArray, 0, byteArray.Length);
            }
            finally
            {
                dataStream.Close();
            }
            WebResponse response = request.GetResponse();
            try
            {
                Console.WriteLine(((HttpWebResponse)response).StatusDescription);
                dataStream = response.GetResponseStream();
                StreamReader reader = new StreamReader(dataStream);
                string responseFromServer = reader.ReadToEnd();
                Console.WriteLine(responseFromServer);
                reader.Close();
                dataStream.Close();
                return responseFromServer;
            }
            finally
            {
                response.Close();
            }
        }

        /// <summary>
        /// Returns the input unchanged when it is null or empty, is not valid Base64, or fails to
        /// decrypt. A caller therefore cannot tell plain text apart from a failed decryption.
        /// </summary>
        public static string Decrypt(string S)
        {
            if (string.IsNullOrEmpty(S)) return S;
            byte[] b;
            try
            {
                // Swaps the marker back to '+' before decoding, which undoes the last step of
                // Encrypt.
                b = Convert.FromBase64String(S.Replace("BIN00101011BIN", "+"));
            }
            catch (Exception)
            {
                return S;
            }

            System.Security.Cryptography.SymmetricAlgorithm algo;
            // Must create the same default algorithm as Encrypt, or the decryptor will not match
            // the ciphertext.
            algo = System.Security.Cryptography.SymmetricAlgorithm.Create();
            try
            {
                using (System.IO.MemoryStream ms = new System.IO.MemoryStream(b))
                using (System.Security.Cryptography.CryptoStream cs = new System.Security.Cryptography.CryptoStream(ms, algo.CreateDecryptor(rijnKey, rijnIV), System.Security.Cryptography.CryptoStreamMode.Read))
                using (System.IO.StreamReader sr = new System.IO.StreamReader(cs))
                {
                    S = sr.ReadToEnd();
                }
            }
            catch (System.Security.Cryptography.CryptographicException)
            {
                return S;
            }
            return S;
        }

        public static string Encrypt(string S)
        {
            byte[] b;
            System.Security.Cryptography.SymmetricAlgorithm algo;
            algo = System.Security.Cryptography.SymmetricAlgorithm.Create();
            using (System.IO.MemoryStream mStream = new System.IO.MemoryStream())
            {
                // cStream is closed when the StreamWriter is disposed. That flushes the final
                // padded block, so ToArray must come after the using block.
                System.Security.Cryptography.CryptoStream cStream = new System.Security.Cryptography.CryptoStream(mStream, algo.CreateEncryptor(rijnKey, rijnIV), System.Security.Cryptography.CryptoStreamMode.Write);
                using (System.IO.StreamWriter w = new System.IO.StreamWriter(cStream))
                {
                    w.Write(S);
                }
                b = mStream.ToArray();
            }
            // Each '+' in the Base64 text becomes the marker, and Decrypt reverses this. '/' and
            // '=' are left as they are.
            return Convert.ToBase64String(b).Replace("+", "BIN00101011BIN");
        }
    }
}
