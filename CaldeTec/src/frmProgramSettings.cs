/*
 * Copies modCommon.ProgramSettings into an editable two-column table shown in a grid, then on Save
 * writes every row to modCommon.ProgramSettingsFile as a name=value line. The dictionary is
 * refilled before it is copied in the constructor, and refilled again after the write. Save
 * serialises the DataTable Settings, not the dictionary.
 */
using System;
using System.Data;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;

namespace CaldeTec
{
    /// <summary>
    /// Shows the program settings that modCommon reads and writes them back to its file. The
    /// main window takes them at its next start.
    /// </summary>
    public class frmProgramSettings : Form
    {
        internal DataGridView grdSettings;
        internal DataTable Settings = new DataTable("Settings");

        public frmProgramSettings()
        {
            Text = "Program settings";
            ClientSize = new Size(320, 340);
            StartPosition = FormStartPosition.CenterParent;
            // Making Name read-only, together with the grid's ban on adding and deleting rows,
            // keeps the written file to the same keys in the same order as the dictionary.
            Settings.Columns.Add("Name", typeof(string)).ReadOnly = true;
            Settings.Columns.Add("Value", typeof(string));
            modCommon.FillProgramSettingsDictionary();
            foreach (var kv in modCommon.ProgramSettings)
                Settings.Rows.Add(kv.Key, kv.Value);
            grdSettings = new DataGridView { Location = new Point(8, 8), Size = new Size(304, 290), DataSource = Settings, AllowUserToAddRows = false, AllowUserToDeleteRows = false };
            var btnSave = new Button { Text = "Save", Location = new Point(156, 308) };
            var btnCancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel, Location = new Point(237, 308) };
            btnSave.Click += btnSave_Click;
            Controls.AddRange(new Control[] { grdSettings, btnSave, btnCancel });
            CancelButton = btnCancel;
        }

        internal void btnSave_Click(object sender, EventArgs e)
        {
            // Commits a cell still being edited into the DataTable; without it the last typed
            // value would be missing from the file.
            grdSettings.EndEdit();
            // Each row becomes one line, for example a row with Name "Units" and Value "SI" is
            // written as "Units=SI"; the file is overwritten as a whole.
            File.WriteAllLines(modCommon.ProgramSettingsFile, Settings.Rows.Cast<DataRow>().Select(r => r[0] + "=" + r[1]));
            modCommon.FillProgramSettingsDictionary();
            // Save has no DialogResult of its own, so the form closes only here, after the write
            // has finished.
            DialogResult = DialogResult.OK;
        }
    }
}
