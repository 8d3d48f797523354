/*
 * A fixed-size modal dialog that shows the name and version of the assembly holding this form,
 * with one OK button that closes it.
 */
using System.Drawing;
using System.Windows.Forms;

namespace CaldeTec
{
    public class frmProgramInfo : Form
    {
        internal Label lblProgram;

        public frmProgramInfo()
        {
            // Takes the assembly of this form's own type, so the label shows that assembly's name
            // and version.
            var name = typeof(frmProgramInfo).Assembly.GetName();
            Text = "Program info";
            ClientSize = new Size(260, 90);
            FormBorderStyle = FormBorderStyle.FixedDialog;
            StartPosition = FormStartPosition.CenterParent;
            MaximizeBox = false;
            MinimizeBox = false;
            lblProgram = new Label { Location = new Point(12, 15), AutoSize = true, Text = name.Name + "  version " + name.Version };
            // With DialogResult set, clicking closes a modal dialog and returns OK; AcceptButton
            // lets Enter do the same.
            var btnOK = new Button { Text = "OK", DialogResult = DialogResult.OK, Location = new Point(173, 55) };
            Controls.Add(lblProgram);
            Controls.Add(btnOK);
            AcceptButton = btnOK;
        }
    }
}
