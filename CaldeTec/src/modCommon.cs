/*
 * Reads two text files from the application base directory: settings lines go into the shared
 * static ProgramSettings dictionary, and exchanger lines come back as an unparsed list.
 * FillProgramSettingsDictionary must run before ProgramSettingsDictionaryToDataClass, which looks
 * up each setting by exact key and converts it to a number.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;

namespace CaldeTec
{
    /// <summary>
    /// The program settings ("name=value" lines) and the exchanger list
    /// ("type;length;height;openingHeight;maxWidth;factor" lines) are text files beside the exe.
    /// </summary>
    public static class modCommon
    {
        public static readonly Dictionary<string, string> ProgramSettings = new Dictionary<string, string>();
        public static string ProgramSettingsFile => Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ProgramSettings.txt");

        public static void FillProgramSettingsDictionary()
        {
            // Cleared first so that a reload drops keys that are no longer in the file.
            ProgramSettings.Clear();
            foreach (string line in File.ReadAllLines(ProgramSettingsFile))
            {
                // Only lines with exactly one '=' are kept: "a=b=c" splits into three parts and is
                // skipped. A repeated key keeps its last value.
                string[] kv = line.Split('=');
                if (kv.Length == 2)
                    ProgramSettings[kv[0].Trim()] = kv[1].Trim();
            }
        }

        public static Data_ProgramSettings ProgramSettingsDictionaryToDataClass()
        {
            // Parses with the invariant culture, so "2.5" or "1,000" throws FormatException, and a
            // key absent from the file throws KeyNotFoundException.
            Func<string, int> i = name => int.Parse(ProgramSettings[name], CultureInfo.InvariantCulture);
            return new Data_ProgramSettings
            {
                CalculationDelay1 = i("CalculationDelay1"),
                CalculationDelay2 = i("CalculationDelay2"),
                iWT_Temp = i("iWT_Temp"),
                iWT_RH = i("iWT_RH"),
                iWA_Temp = i("iWA_Temp"),
                iWA_RH = i("iWA_RH"),
                iZT_Temp = i("iZT_Temp"),
                iZT_RH = i("iZT_RH"),
                iZA_Temp = i("iZA_Temp"),
                iZA_RH = i("iZA_RH"),
                AirdensityWinterRefTemp = double.Parse(ProgramSettings["AirdensityWinterRefTemp"], CultureInfo.InvariantCulture),
                AirdensityZomerRefTemp = double.Parse(ProgramSettings["AirdensityZomerRefTemp"], CultureInfo.InvariantCulture)
            };
        }

        public static List<string> FillWisselaarArray()
        {
            // Drops blank and whitespace-only lines; the remaining lines are returned untrimmed
            // and unsplit.
            return File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Wisselaars.txt")).Where(line => line.Trim().Length > 0).ToList();
        }
    }
}
