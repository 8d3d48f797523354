/*
 * Lets the user pick one proposal from a read-only grid whose table the caller supplies through
 * Data. The selection is read back through ExchangerType as the DataPropertyName of the current
 * cell's column. OK is enabled only while the current cell lies beyond the first column, so the
 * first column can never be chosen. If ProgramSettings is set before the form loads, its
 * CalculationType is appended to the title.
 */
using System.Data;
using System.Drawing;
using System.Windows.Forms;

namespace CaldeTec
{
    /// <summary>
    /// Shows the permitted proposals, one column each; the column of the current cell is the
    /// chosen exchanger.
    /// </summary>
    public class frmProposeSelection : Form
    {
        internal DataGridView grdProposals;
        internal Button btnOK;

        public frmProposeSelection()
        {
            Text = "Proposal";
            ClientSize = new Size(560, 360);
            StartPosition = FormStartPosition.CenterParent;
            grdProposals = new DataGridView { Location = new Point(8, 8), Size = new Size(544, 310), ReadOnly = true, AllowUserToAddRows = false };
            btnOK = new Button { Text = "OK", DialogResult = DialogResult.OK, Location = new Point(396, 328), Enabled = false };
            var btnCancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel, Location = new Point(477, 328) };
            // For example, a current cell in column 2 enables OK, while no cell or a cell in
            // column 0 disables it.
            grdProposals.CurrentCellChanged += (s, e) => btnOK.Enabled = grdProposals.CurrentCell != null && grdProposals.CurrentCell.ColumnIndex > 0;
            Controls.AddRange(new Control[] { grdProposals, btnOK, btnCancel });
            AcceptButton = btnOK;
            CancelButton = btnCancel;
        }

        public DataTable Data
        {
            // Returns null when no source is set.
            get { return (DataTable)grdProposals.DataSource; }
            set { grdProposals.DataSource = value; }
        }

        public Data_ProgramSettings ProgramSettings { get; set; }

        public string ExchangerType
        {
            // Returns an empty string when no cell is current. For columns the grid generates from
            // a DataTable, DataPropertyName is the table column's name.
            get { return grdProposals.CurrentCell == null ? "" : grdProposals.Columns[grdProposals.CurrentCell.ColumnIndex].DataPropertyName; }
        }

        /// <summary>
        /// Load runs before the form is first shown, so ProgramSettings must be assigned before
        /// ShowDialog to change the title; a null value leaves it as "Proposal".
        /// </summary>
        protected override void OnLoad(System.EventArgs e)
        {
            base.OnLoad(e);
            if (ProgramSettings != null)
                Text = "Proposal " + ProgramSettings.CalculationType;
        }
    }
}
