using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Metal_Air_Batteries___Performance_and_Cost_Estimation
{
    /// <summary>
    /// Opens the real main form and closes every message box it opens from a timer, as a user
    /// would press OK; the text of each box is kept in Boxes.
    /// </summary>
    internal sealed class Ui : IDisposable
    {
        public readonly MAB_Main_Form Form;
        public readonly List<string> Boxes = new List<string>();
        private readonly System.Windows.Forms.Timer watch = new System.Windows.Forms.Timer { Interval = 50 };

        public Ui()
        {
            Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture;
            Form = new MAB_Main_Form();
            Form.Show();
            Application.DoEvents();
            watch.Tick += (sender, e) =>
            {
                Form dialog = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Modal && f.Visible);
                if (dialog == null) return;
                Boxes.Add((string)dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance)?.GetValue(dialog));
                dialog.Close();
            };
            watch.Start();
        }

        public void SetValue(string name, decimal value) => ((NumericUpDown)Form.Controls.Find(name, true)[0]).Value = value;

        public string Shown(string name) => Form.Controls.Find(name, true)[0].Text;

        public void Dispose()
        {
            watch.Stop();
            Form.Dispose();
            Application.DoEvents();
        }
    }
}
