// Stand-in for PrintForm of Microsoft.VisualBasic.PowerPacks.Printing (not to be had): Print takes an image of the
// form's client area and sends it, as one page, to the printer, the preview dialog or a file, as PrintAction says.
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks.Printing
{
    public class PrintForm : Component
    {
        public enum PrintOption { CompatibleModeClientAreaOnly }

        public PrintForm() { }

        public PrintForm(IContainer container) : this() { container?.Add(this); }

        public string DocumentName { get; set; } = "document";
        public Form Form { get; set; }
        public PrintAction PrintAction { get; set; } = PrintAction.PrintToPrinter;
        public PrinterSettings PrinterSettings { get; set; } = new PrinterSettings();
        public string PrintFileName { get; set; }

        public void Print(Form printForm, PrintOption printFormOption)
        {
            var client = printForm.ClientRectangle;
            using (var image = new Bitmap(System.Math.Max(1, client.Width), System.Math.Max(1, client.Height)))
            using (var document = new PrintDocument { DocumentName = DocumentName, PrinterSettings = PrinterSettings ?? new PrinterSettings() })
            {
                printForm.DrawToBitmap(image, new Rectangle(Point.Empty, image.Size));
                document.DefaultPageSettings.Margins = document.PrinterSettings.DefaultPageSettings.Margins;
                document.PrintPage += (s, e) => e.Graphics.DrawImage(image, e.MarginBounds.Location);
                switch (PrintAction)
                {
                    case PrintAction.PrintToPreview:
                        using (var preview = new PrintPreviewDialog { Document = document }) preview.ShowDialog(printForm);
                        break;
                    case PrintAction.PrintToFile:
                        document.PrinterSettings.PrintToFile = true;
                        document.PrinterSettings.PrintFileName = PrintFileName;
                        document.Print();
                        break;
                    default:
                        document.Print();
                        break;
                }
            }
        }
    }
}
