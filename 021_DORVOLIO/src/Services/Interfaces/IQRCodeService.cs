using System.Drawing;

namespace DORVOLIO.Services.Interfaces
{
    /// <summary>
    /// The QR picture of a text, as the carts, the GUID form and the price comparison show it.
    /// </summary>
    public interface IQRCodeService
    {
        /// <summary>The QR code of the text, each module pixelsPerModule pixels wide.</summary>
        Bitmap GetQRCode(string text, int pixelsPerModule);
    }
}
