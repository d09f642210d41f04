// Stand-in for DSMF.DSMF (a private library, not to be had). Its 解密 decodes the licence server's replies; the
// stand-in is no decoder: it always refuses, returning no text, so the licence check stays unpassed.
namespace DSMF
{
    public class DSMF
    {
        /// <summary>Always refuses: returns an empty string whatever it is given.</summary>
        public string 解密(string text, string key) => "";
    }
}
