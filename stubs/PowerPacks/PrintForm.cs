// Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, the component that prints an
// image of a form. Only the members LordeTra calls: it copies the form from the screen onto one
// printed page, scaled to fit inside the margins, through an ordinary PrintDocument.
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks.Printing
{
    public class PrintForm : Component
    {
        public PrintForm() { }
        public PrintForm(IContainer container) { container?.Add(this); }

        public Form Form { get; set; }
        public string DocumentName { get; set; } = "document";
        public PrintAction PrintAction { get; set; } = PrintAction.PrintToPrinter;
        public PrinterSettings PrinterSettings { get; set; }
        public string PrintFileName { get; set; }

        public void Print()
        {
            // Only what is on the screen of the form can be copied (a maximized form's frame lies
            // past the screen's edges).
            var shown = Rectangle.Intersect(Form.Bounds, Screen.FromControl(Form).Bounds);
            using (var image = new Bitmap(shown.Width, shown.Height))
            using (var doc = new PrintDocument())
            {
                // Lets the form repaint where a closed dialog stood before it is copied.
                Application.DoEvents();
                Form.Refresh();
                using (var g = Graphics.FromImage(image))
                    g.CopyFromScreen(shown.Location, Point.Empty, image.Size);
                doc.DocumentName = DocumentName;
                if (PrinterSettings != null) doc.PrinterSettings = PrinterSettings;
                if (PrintAction == PrintAction.PrintToFile && !string.IsNullOrEmpty(PrintFileName))
                {
                    doc.PrinterSettings.PrintToFile = true;
                    doc.PrinterSettings.PrintFileName = PrintFileName;
                }
                doc.PrintPage += (s, e) =>
                {
                    var area = e.MarginBounds;
                    float scale = System.Math.Min(1f, System.Math.Min((float)area.Width / image.Width, (float)area.Height / image.Height));
                    e.Graphics.DrawImage(image, area.Left, area.Top, image.Width * scale, image.Height * scale);
                };
                if (PrintAction == PrintAction.PrintToPreview)
                    using (var preview = new PrintPreviewDialog { Document = doc }) preview.ShowDialog();
                else
                    doc.Print();
            }
        }
    }
}
