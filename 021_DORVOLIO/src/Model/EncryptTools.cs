namespace DORVOLIO.Model
{
    /// <summary>
    /// The program's AES helpers for its hidden values (database passwords, the default server). Their key is not in
    /// the repository, and no decoder is written: a hidden value is handed back as it is stored, and no text is taken
    /// for a cipher.
    /// </summary>
    public static class EncryptTools
    {
        /// <summary>Whether the text is one of the program's ciphers; without the key none is recognised.</summary>
        public static bool IsCode(string text) => false;

        public static class CryptAES
        {
            /// <summary>Hands the stored text back unchanged (no key, no decoder).</summary>
            public static string DecryptByAES(string text) => text;
        }
    }
}

namespace DORVOLIO.Model.tools
{
    /// <summary>
    /// The same AES helpers as the Visual Basic program names them. Without the key no cipher is made: EncryptByAES
    /// gives null, which no stored code equals, so a code check made with it (the cash machine's) always refuses.
    /// </summary>
    public static class cryptAES
    {
        public static string EncryptByAES(string text) => null;

        public static string DecryptByAES(string text) => EncryptTools.CryptAES.DecryptByAES(text);
    }
}
