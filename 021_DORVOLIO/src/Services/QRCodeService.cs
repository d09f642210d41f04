using System.Drawing;
using DORVOLIO.Services.Interfaces;
using ZXing;
using ZXing.QrCode;

namespace DORVOLIO.Services
{
    /// <summary>
    /// IQRCodeService drawn by ZXing.Net: a QR code with a one-module quiet zone, each module pixelsPerModule pixels.
    /// </summary>
    public class QRCodeService : IQRCodeService
    {
        public Bitmap GetQRCode(string text, int pixelsPerModule)
        {
            var matrix = new QRCodeWriter().encode(text, BarcodeFormat.QR_CODE, 0, 0,
                new System.Collections.Generic.Dictionary<EncodeHintType, object> { { EncodeHintType.MARGIN, 1 }, { EncodeHintType.CHARACTER_SET, "UTF-8" } });
            var bitmap = new Bitmap(matrix.Width * pixelsPerModule, matrix.Height * pixelsPerModule);
            using (var g = Graphics.FromImage(bitmap))
            {
                g.Clear(Color.White);
                for (var y = 0; y < matrix.Height; y++)
                    for (var x = 0; x < matrix.Width; x++)
                        if (matrix[x, y]) g.FillRectangle(Brushes.Black, x * pixelsPerModule, y * pixelsPerModule, pixelsPerModule, pixelsPerModule);
            }
            return bitmap;
        }
    }
}
