// Stand-in for DevExpress XtraReports/XtraPrinting, built on Windows Forms: the report and its print tool.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing.Printing;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public class XtraReport : Component
    {
        public List<Band> Bands { get; } = new List<Band>();

        // Raised when the document is made; each report fills its controls here.
        public event PrintEventHandler BeforePrint;

        public void CreateDocument()
        {
            BeforePrint?.Invoke(this, new PrintEventArgs());
        }
    }

    public class ReportPrintTool
    {
        private readonly XtraReport report;

        public ReportPrintTool(XtraReport report)
        {
            this.report = report;
        }

        public PrintingSystemBase PrintingSystem { get; } = new PrintingSystemBase();

        public void ShowPreview()
        {
            report.CreateDocument();
            new PreviewForm(report, PrintingSystem).Show();
        }
    }
}
