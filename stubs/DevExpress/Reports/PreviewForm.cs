// Stand-in for DevExpress XtraReports/XtraPrinting, built on Windows Forms: the preview window (shows the controls, renders nothing).
using System;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;

namespace DevExpress.XtraReports.UI
{
    /// <summary>
    /// Unlike the DevExpress preview, which shows the rendered document pages, this window turns
    /// report controls into plain Labels and PictureBoxes, one label per table cell, stacked band
    /// after band.
    /// </summary>
    internal class PreviewForm : Form
    {
        public PreviewForm(XtraReport report, PrintingSystemBase ps)
        {
            Text = "Print Preview";
            Size = new Size(900, 700);
            var page = new Panel { Dock = DockStyle.Fill, AutoScroll = true, BackColor = Color.White };
            var bar = new FlowLayoutPanel { Dock = DockStyle.Top, AutoSize = true };
            foreach (PrintingSystemCommand c in Enum.GetValues(typeof(PrintingSystemCommand)))
                if (ps.GetCommandVisibility(c) != CommandVisibility.None)
                    bar.Controls.Add(new Button { Text = CommandText(c), AutoSize = true });
            float top = 0;
            foreach (Band band in report.Bands)
            {
                foreach (XRControl c in band.Controls)
                    Place(page, c, new PointF(0, top));
                top += band.HeightF;
            }
            Controls.Add(page);
            Controls.Add(bar);
        }

        private static string CommandText(PrintingSystemCommand c)
        {
            string s = c.ToString(), verb = s.StartsWith("Export") ? "Export" : "Send", format = s.Substring(verb.Length);
            return verb + " " + (format.Length <= 4 ? format.ToUpperInvariant() : format);
        }

        private static void Place(Panel page, XRControl c, PointF origin)
        {
            RectangleF b = c.BoundsF;
            b.Offset(origin);
            if (c is XRTable table)
            {
                float rowHeight = table.Rows.Count == 0 ? 0 : b.Height / table.Rows.Count, y = b.Top;
                foreach (XRTableRow row in table.Rows)
                {
                    float weights = 0, x = b.Left;
                    foreach (XRTableCell cell in row.Cells) weights += cell.Weight;
                    foreach (XRTableCell cell in row.Cells)
                    {
                        float w = b.Width * cell.Weight / weights;
                        page.Controls.Add(NewLabel(cell, new RectangleF(x, y, w, rowHeight)));
                        x += w;
                    }
                    y += rowHeight;
                }
                return;
            }
            if (c is XRPictureBox)
                page.Controls.Add(new PictureBox { Bounds = Rectangle.Round(b), BorderStyle = BorderStyle.FixedSingle });
            else
                page.Controls.Add(NewLabel(c, b));
        }

        private static Label NewLabel(XRControl c, RectangleF b)
        {
            return new Label { Text = c.Text, Bounds = Rectangle.Round(b), BorderStyle = c is XRTableCell ? BorderStyle.FixedSingle : BorderStyle.None };
        }
    }
}
