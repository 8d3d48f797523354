using System;
using System.Collections.Generic;
using System.Linq;
using System.Text.RegularExpressions;
using DevExpress.XtraReports.UI;
using Xunit;

namespace CaldeTec.Tests
{
    public class ReportTestsTSK
    {
        static IEnumerable<string> Texts(XtraReport report) => report.Bands.SelectMany(b => b.Controls)
            .SelectMany(c => c is XRTable t ? t.Rows.SelectMany(r => r.Cells).Select(x => x.Text) : new[] { c.Text });

        [Theory]
        [InlineData(typeof(rptDataSheet_TSK_winter), "^o2?W[TA]_|^Norm308_")]
        [InlineData(typeof(rptDataSheet_TSK_winter_BP), "^o2?W[TA]_|^Norm308_|^Bypass_Width|^AvailableWidth")]
        [InlineData(typeof(rptDataSheet_TSK_Summer), "^o2?Z[TA]_")]
        [InlineData(typeof(rptDataSheet_TSK_Summer_BP), "^o2?Z[TA]_|^Bypass_Width|^AvailableWidth")]
        [InlineData(typeof(rptDataSheet_TSK_WinterSummer), "^o2?[WZ][TA]_|^Norm308_")]
        [InlineData(typeof(rptDataSheet_TSK_WinterSummer_BP), "^o2?[WZ][TA]_|^Norm308_|^Bypass_Width|^AvailableWidth")]
        public void ATskReportShowsTheExchangerValuesOfItsSeasons(Type kind, string seasonMembers)
        {
            var x = new Data_Exchanger { Exchanger_Type = "TSK", Exchanger_QuantityAndSizes = "2 x 600" };
            int i = 0;
            foreach (var p in typeof(Data_Exchanger).GetProperties())
                if (p.PropertyType == typeof(int)) p.SetValue(x, 2000 + ++i);
                else if (p.PropertyType == typeof(double)) p.SetValue(x, 2000 + ++i + 0.5);
            var report = (XtraReport)Activator.CreateInstance(kind);
            kind.GetProperty("exchanger").SetValue(report, x);
            report.CreateDocument();
            var texts = Texts(report).ToList();
            foreach (var p in typeof(Data_Exchanger).GetProperties().Where(p => Regex.IsMatch(p.Name, seasonMembers + "|^Exchanger_|^BarometricPressure|^Total")))
                Assert.True(texts.Contains(p.GetValue(x).ToString()), p.Name + " not shown");
            foreach (var p in typeof(Data_Exchanger).GetProperties().Where(p => Regex.IsMatch(p.Name, "^o2?[WZ][TA]_") && !Regex.IsMatch(p.Name, seasonMembers)))
                Assert.False(texts.Contains(p.GetValue(x).ToString()), p.Name + " shown");
            Assert.Contains(DateTime.Now.ToShortDateString(), string.Join(" ", texts));
        }
    }
}
