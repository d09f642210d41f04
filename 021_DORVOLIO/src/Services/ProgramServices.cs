using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Linq;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services.Interfaces;
using MiniExcelLibs;
using ZXing;
using ZXing.QrCode;

namespace DORVOLIO.Services.Interfaces
{
    /// <summary>Draws a text as a QR code (FormCart, FormGUID, FormPriceComparison, LazyService).</summary>
    public interface IQRCodeService
    {
        Image GetQRCode(string text, int pixelsPerModule);
    }
}

namespace DORVOLIO.Services
{
    /// <summary>The QR codes of the program, drawn with ZXing: each module a square of pixelsPerModule pixels.</summary>
    public class QRCodeService : IQRCodeService
    {
        public Image GetQRCode(string text, int pixelsPerModule)
        {
            var hints = new Dictionary<EncodeHintType, object> { { EncodeHintType.CHARACTER_SET, "UTF-8" }, { EncodeHintType.MARGIN, 1 } };
            var m = new QRCodeWriter().encode(text ?? "", BarcodeFormat.QR_CODE, 0, 0, hints);
            var bmp = new Bitmap(m.Width * pixelsPerModule, m.Height * pixelsPerModule);
            using (var g = Graphics.FromImage(bmp))
            {
                g.Clear(Color.White);
                for (var y = 0; y < m.Height; y++)
                    for (var x = 0; x < m.Width; x++)
                        if (m[x, y]) g.FillRectangle(Brushes.Black, x * pixelsPerModule, y * pixelsPerModule, pixelsPerModule, pixelsPerModule);
            }
            return bmp;
        }
    }

    /// <summary>The users' rights (FormProductEditor20 reads the logged-in user's again).</summary>
    public class UsersDataService
    {
        private readonly SessionState state;

        public UsersDataService(SessionState state)
        {
            this.state = state;
        }

        /// <summary>The user's row of Config with its rights; null when there is none.</summary>
        public ConfigLite 读取权限(int employeeId) => state.fsql.Select<ConfigLite>().Where(a => a.EmployeeID == employeeId).First();
    }

    /// <summary>What the ticket printing asks of the store.</summary>
    public class PrintService
    {
        private readonly SessionState state;

        public PrintService(SessionState state)
        {
            this.state = state;
        }

        /// <summary>
        /// The ticket's foot: an order with an electronic invoice the authority accepted gets its series and number,
        /// its code and its address to check it.
        /// </summary>
        public void 处理票脚(ref string ticket, int orderId)
        {
            var e = state.fsql.Select<E_Invoice>().Where(a => a.OrderID == orderId && a.Error == null).OrderByDescending(a => a.ID).First();
            if (e == null) return;
            ticket += Environment.NewLine + $"{e.serie}{e.numero}";
            if (!string.IsNullOrEmpty(e.UUID)) ticket += Environment.NewLine + e.UUID;
            if (!string.IsNullOrEmpty(e.Url)) ticket += Environment.NewLine + e.Url;
            ticket += Environment.NewLine;
        }
    }

    /// <summary>The Excel import templates (FormDI's Excel menu).</summary>
    public class MagicodesIEService
    {
        /// <summary>A workbook with only the header row of the products (their columns as ProductsLite reads them), in the program's Export folder; its path.</summary>
        public string ExportHeader_MagicodesIE()
        {
            var dir = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Export");
            Directory.CreateDirectory(dir);
            var path = Path.Combine(dir, "Products_Template.xlsx");
            var header = typeof(ProductsLite).GetProperties().Where(p => Type.GetTypeCode(Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType) != TypeCode.Object).Select(p => p.GetCustomAttributes(typeof(DisplayNameAttribute), true).OfType<DisplayNameAttribute>().FirstOrDefault()?.DisplayName ?? p.Name)
                .Distinct().ToDictionary(n => n, n => (object)n);
            MiniExcel.SaveAs(path, new[] { header }, printHeader: false, overwriteFile: true);
            return path;
        }
    }

    // Services the program's forms take from the container (the sale's field initialisers, FormMainMenu,
    // FormPriceComparison, FormPurchaseDirect) and of which they call no member.

    public class VIPCardService { }
    public class CouponDataService { }
    public class CouponListDataService { }
    public class WxUserDataService { }
    public class CustomersDataService { }
    public class OrderDetailsDataService { }
    public class SuppliersDataService { }
    public class PurchaseService { }
    public class OrdersService { }
}
