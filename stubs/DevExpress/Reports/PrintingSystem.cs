// Stand-in for DevExpress XtraReports/XtraPrinting, built on Windows Forms: the printing system's commands.
using System.Collections.Generic;

namespace DevExpress.XtraPrinting
{
    public enum PrintingSystemCommand
    {
        ExportPdf, ExportCsv, ExportGraphic, ExportHtm, ExportMht, ExportRtf, ExportTxt, ExportXls, ExportXlsx, ExportXps,
        SendPdf, SendCsv, SendGraphic, SendMht, SendRtf, SendTxt, SendXls, SendXlsx, SendXps
    }

    public enum CommandVisibility { None, All }

    public class PrintingSystemBase
    {
        private readonly Dictionary<PrintingSystemCommand, CommandVisibility> visibility = new Dictionary<PrintingSystemCommand, CommandVisibility>();

        public void SetCommandVisibility(PrintingSystemCommand command, CommandVisibility visibility)
        {
            this.visibility[command] = visibility;
        }

        // Read by the preview; a command never set stays visible.
        internal CommandVisibility GetCommandVisibility(PrintingSystemCommand command)
        {
            return visibility.TryGetValue(command, out CommandVisibility v) ? v : CommandVisibility.All;
        }
    }
}
