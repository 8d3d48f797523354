using System.Drawing;
using DevExpress.XtraReports.UI;

namespace CaldeTec
{
    /// <summary>
    /// The pieces every data sheet's InitializeComponent builds its layout from.
    /// </summary>
    internal static class ReportLayout
    {
        /// <summary>A label of one line at (x, y) with width w.</summary>
        internal static XRLabel L(string text, float x, float y, float w) => new XRLabel { Text = text, BoundsF = new RectangleF(x, y, w, 20) };

        /// <summary>A table cell; weight sets its share of the row's width.</summary>
        internal static XRTableCell C(string text = "", float weight = 1f) => new XRTableCell { Text = text, Weight = weight };

        /// <summary>A table row of the given cells.</summary>
        internal static XRTableRow R(params XRTableCell[] cells)
        {
            var r = new XRTableRow();
            r.Cells.AddRange(cells);
            return r;
        }
    }
}
