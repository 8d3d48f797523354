/*
 * Checks the twelve data-sheet reports against one exchanger whose numbers are all distinct, so
 * finding a value among the preview's label texts shows which property a report displays. Each
 * report is given the exchanger, its preview window is opened, its controls are collected and the
 * window is closed. The theory's regex names the members of the report's season and options; those
 * must appear, while stream values of other seasons must not. A second test checks that frmMAIN's
 * export options leave only the two PDF commands on the preview bar.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using DevExpress.XtraReports.UI;
using Xunit;
using static CaldeTec.Tests.FormHelper;

namespace CaldeTec.Tests
{
    public class ReportTests
    {
        /// <summary>An exchanger whose every number differs from all others.</summary>
        static Data_Exchanger Exchanger()
        {
            var x = new Data_Exchanger { Exchanger_Type = "TS", Exchanger_QuantityAndSizes = "2 x 833 - 1 x 834" };
            int i = 0;
            // The shared counter gives each int or double property its own number: 1001 for the
            // first, and 1002.25 if the second is a double. Other properties keep their defaults,
            // apart from the two strings set above.
            foreach (var p in typeof(Data_Exchanger).GetProperties())
                if (p.PropertyType == typeof(int)) p.SetValue(x, 1000 + ++i);
                else if (p.PropertyType == typeof(double)) p.SetValue(x, 1000 + ++i + 0.25);
            return x;
        }

        /// <summary>Shows the preview and returns the controls of its window.</summary>
        static List<Control> Preview(ReportPrintTool pt)
        {
            pt.ShowPreview();
            // Last takes the newest window with that title, since ShowPreview opens a non-modal
            // form and another could still be open.
            var form = Application.OpenForms.Cast<Form>().Last(f => f.Text == "Print Preview");
            var all = new List<Control>();
            // Add walks the control tree depth first, so labels inside the page panel and buttons
            // inside the command bar are both collected.
            void Add(Control c) { foreach (Control d in c.Controls) { all.Add(d); Add(d); } }
            Add(form);
            form.Close();
            return all;
        }

        [Theory]
        [InlineData(typeof(rptDataSheet_TS_winter), "^o2?W[TA]_|^Norm308_")]
        [InlineData(typeof(rptDataSheet_TS_winter_BP), "^o2?W[TA]_|^Norm308_|^Bypass_Width|^AvailableWidth")]
        [InlineData(typeof(rptDataSheet_TS_Summer), "^o2?Z[TA]_")]
        [InlineData(typeof(rptDataSheet_TS_Summer_BP), "^o2?Z[TA]_|^Bypass_Width|^AvailableWidth")]
        [InlineData(typeof(rptDataSheet_TS_WinterSummer), "^o2?[WZ][TA]_|^Norm308_")]
        [InlineData(typeof(rptDataSheet_TS_WinterSummer_BP), "^o2?[WZ][TA]_|^Norm308_|^Bypass_Width|^AvailableWidth")]
        [InlineData(typeof(rptDataSheet_TSK_winter), "^o2?W[TA]_|^Norm308_")]
        [InlineData(typeof(rptDataSheet_TSK_winter_BP), "^o2?W[TA]_|^Norm308_|^Bypass_Width|^AvailableWidth")]
        [InlineData(typeof(rptDataSheet_TSK_Summer), "^o2?Z[TA]_")]
        [InlineData(typeof(rptDataSheet_TSK_Summer_BP), "^o2?Z[TA]_|^Bypass_Width|^AvailableWidth")]
        [InlineData(typeof(rptDataSheet_TSK_WinterSummer), "^o2?[WZ][TA]_|^Norm308_")]
        [InlineData(typeof(rptDataSheet_TSK_WinterSummer_BP), "^o2?[WZ][TA]_|^Norm308_|^Bypass_Width|^AvailableWidth")]
        public void AReportShowsTheExchangerValuesOfItsKind(Type kind, string seasonMembers)
        {
            var x = Exchanger();
            var report = (XtraReport)Activator.CreateInstance(kind);
            // Every report type is expected to have a public exchanger property; GetProperty gives
            // null and SetValue throws if one lacks it.
            kind.GetProperty("exchanger").SetValue(report, x);
            var texts = Preview(new ReportPrintTool(report)).OfType<Label>().Select(l => l.Text).ToList();
            // Members of the season, the Exchanger_ fields, BarometricPressure and the Total ones
            // must each equal the whole text of some label, not just part of a longer one.
            foreach (var p in typeof(Data_Exchanger).GetProperties().Where(p => Regex.IsMatch(p.Name, seasonMembers + "|^Exchanger_|^BarometricPressure|^Total")))
                Assert.True(texts.Contains(p.GetValue(x).ToString()), p.Name + " not shown");
            // Only o/o2 stream values outside the season are checked for absence. A winter report,
            // for example, must hide oZT_ and o2ZA_ values, while Norm308 and bypass members are
            // not checked this way.
            foreach (var p in typeof(Data_Exchanger).GetProperties().Where(p => Regex.IsMatch(p.Name, "^o2?[WZ][TA]_") && !Regex.IsMatch(p.Name, seasonMembers)))
                Assert.False(texts.Contains(p.GetValue(x).ToString()), p.Name + " shown");
            // Today's short date only has to occur somewhere in the joined texts, so it may be
            // part of a longer label.
            Assert.Contains(DateTime.Now.ToShortDateString(), string.Join(" ", texts));
        }

        [Fact]
        public void OnlyThePdfCommandsStayVisible()
        {
            var pt = new ReportPrintTool(new rptDataSheet_TS_winter { exchanger = Exchanger() });
            // SetreportExportOptions is private and runs on a fresh form, taking the print tool
            // whose PrintingSystem it changes.
            Call(NewForm(), "SetreportExportOptions", pt);
            // The bar gets a button for each command not set to None. ExportPdf becomes Export PDF
            // because format names of four letters or fewer are upper-cased.
            Assert.Equal(new[] { "Export PDF", "Send PDF" }, Preview(pt).OfType<Button>().Select(b => b.Text));
        }
    }
}
