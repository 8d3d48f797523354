/*
 * Gives the form VB-style access to the Shift key, the current thread's culture and default
 * settings. Settings and Default return one shared MySettings instance, so a change made through
 * either is seen by every reader.
 */
using System.Globalization;
using System.Threading;
using System.Windows.Forms;

namespace CaldeTec.My
{
    internal static class MyProject
    {
        internal static class Computer
        {
            internal static class Keyboard
            {
                internal static bool ShiftKeyDown => (Control.ModifierKeys & Keys.Shift) != 0;
            }
        }

        internal static class Application
        {
            /// <summary>
            /// This is read on each access, so decimal-key mapping follows the thread's current
            /// culture.
            /// </summary>
            internal static CultureInfo Culture => Thread.CurrentThread.CurrentCulture;
        }
    }

    internal sealed class MySettings
    {
        public static MySettings Default { get; } = new MySettings();

        public string SymetiaSecurityKey { get; set; } = "";
        public string init_Symetia_DLL { get; set; } = "\\Data\\";
        /// <summary>
        /// Below this many millimetres, CalculeerAantalWisselaars lists only a warning.
        /// </summary>
        public int Wisselaar_MinimaleBreedte { get; set; } = 300;
        public double WisselaarCombi_ExtraGewicht { get; set; } = 0.015;
        public double WisselaarCombi_ExtraWeerstand { get; set; } = 5.0;
        public string WebsiteURL { get; set; } = "https://www.example.com";
    }

    internal static class MySettingsProperty
    {
        internal static MySettings Settings => MySettings.Default;
    }
}
