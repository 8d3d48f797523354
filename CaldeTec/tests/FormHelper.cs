using System;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

// The forms share one UI state under Mono, so the tests run one at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CaldeTec.Tests
{
    /// <summary>
    /// Builds frmMAIN as the program does (constructor only, so Load and its date check never
    /// run) and reaches its private members by reflection.
    /// </summary>
    public static class FormHelper
    {
        const BindingFlags Flags = BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic;

        public static frmMAIN NewForm() => new frmMAIN();

        public static object Call(object target, string method, params object[] args)
        {
            try
            {
                return target.GetType().GetMethod(method, Flags).Invoke(target, args);
            }
            catch (TargetInvocationException ex)
            {
                throw ex.InnerException;
            }
        }

        /// <summary>Calls an event handler with a null sender and empty arguments.</summary>
        public static void Handler(object target, string method) => Call(target, method, null, EventArgs.Empty);

        public static T Get<T>(object target, string field) => (T)target.GetType().GetField(field, Flags).GetValue(target);

        public static void Set(object target, string field, object value) => target.GetType().GetField(field, Flags).SetValue(target, value);

        /// <summary>
        /// Runs action while a timer answers every modal dialog it opens (message boxes) with
        /// answer; returns how many dialogs were answered.
        /// </summary>
        public static int Answering(DialogResult answer, Action action)
        {
            var answered = new System.Collections.Generic.HashSet<Form>();
            using (var timer = new Timer { Interval = 50 })
            {
                timer.Tick += (s, e) =>
                {
                    foreach (Form f in Application.OpenForms.Cast<Form>().ToArray())
                        if (f.Modal && answered.Add(f))
                            f.DialogResult = answer;
                };
                timer.Start();
                action();
            }
            return answered.Count;
        }
    }
}
