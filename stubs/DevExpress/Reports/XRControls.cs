// Stand-in for DevExpress XtraReports/XtraPrinting, built on Windows Forms: the report controls.
using System.Collections.Generic;
using System.Drawing;

namespace DevExpress.XtraReports.UI
{
    /// <summary>
    /// Only text and bounds are kept; the DevExpress XRControl also has fonts, borders, data
    /// bindings and print events.
    /// </summary>
    public class XRControl
    {
        public string Text { get; set; } = "";
        public RectangleF BoundsF { get; set; }
    }

    public class XRLabel : XRControl { }

    public class XRPictureBox : XRControl { }

    public class XRTable : XRControl
    {
        public List<XRTableRow> Rows { get; } = new List<XRTableRow>();
    }

    public class XRTableRow : XRControl
    {
        public List<XRTableCell> Cells { get; } = new List<XRTableCell>();
    }

    public class XRTableCell : XRLabel
    {
        public float Weight { get; set; } = 1f;
    }

    public class Band : XRControl
    {
        public float HeightF { get; set; }
        public List<XRControl> Controls { get; } = new List<XRControl>();
    }

    public class TopMarginBand : Band { }
    public class ReportHeaderBand : Band { }
    public class DetailBand : Band { }
    public class PageFooterBand : Band { }
    public class BottomMarginBand : Band { }
}
