using System.Collections.Generic;
using System.Drawing;
using ZXing;
using ZXing.QrCode;

namespace DORVOLIO.Services.Interfaces
{
    /// <summary>QR codes as pictures (the codes that 027's cart, GUID and lazy-service screens show).</summary>
    public interface IQRCodeService
    {
        /// <summary>The QR code of text, each of its modules pixelsPerModule pixels wide.</summary>
        Bitmap GetQRCode(string text, int pixelsPerModule);
    }
}

namespace DORVOLIO.Services
{
    /// <summary>Draws QR codes with ZXing.Net (black modules on white, a one-module quiet zone).</summary>
    public class QRCodeService : Interfaces.IQRCodeService
    {
        public Bitmap GetQRCode(string text, int pixelsPerModule)
        {
            var hints = new Dictionary<EncodeHintType, object> { { EncodeHintType.MARGIN, 1 }, { EncodeHintType.CHARACTER_SET, "UTF-8" } };
            var matrix = new QRCodeWriter().encode(text ?? "", BarcodeFormat.QR_CODE, 0, 0, hints);
            var bitmap = new Bitmap(matrix.Width * pixelsPerModule, matrix.Height * pixelsPerModule);
            using (var g = Graphics.FromImage(bitmap))
            {
                g.Clear(Color.White);
                for (int y = 0; y < matrix.Height; y++)
                    for (int x = 0; x < matrix.Width; x++)
                        if (matrix[x, y])
                            g.FillRectangle(Brushes.Black, x * pixelsPerModule, y * pixelsPerModule, pixelsPerModule, pixelsPerModule);
            }
            return bitmap;
        }
    }
}
