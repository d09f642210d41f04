// Stand-in for DSAPI.DS密法 (a private library, not to be had). Its 解密 decodes the licence server's replies; the
// stand-in is no decoder: it always refuses, returning no text, so the licence check stays unpassed.
namespace DSAPI
{
    public class DS密法
    {
        /// <summary>Always refuses: returns an empty string whatever it is given.</summary>
        public string 解密(string text, string key) => "";
    }
}
