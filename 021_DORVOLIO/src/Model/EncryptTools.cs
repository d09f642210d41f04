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
