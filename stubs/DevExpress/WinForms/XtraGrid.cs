// Stand-in for the DevExpress WinForms suite (XtraGrid), built on Windows Forms.
using System;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid
{
    public class GridControl : Control
    {
        readonly DataGridView grid = new DataGridView { Dock = DockStyle.Fill, AllowUserToAddRows = false, BindingContext = new BindingContext() };
        GridView view;
        object dataSource;

        public GridControl()
        {
            Controls.Add(grid);
            grid.CellFormatting += (s, e) => view?.FormatCell(e);
            MainView = new GridView();
        }

        public GridView MainView
        {
            get { return view; }
            set { view = value; view.Grid = grid; }
        }

        public GridView FocusedView => view;

        public object DataSource
        {
            get { return dataSource; }
            set { dataSource = value; grid.DataSource = value; }
        }
    }
}

namespace DevExpress.XtraGrid.Columns
{
    public class OptionsColumn
    {
        readonly DataGridViewColumn column;
        internal OptionsColumn(DataGridViewColumn column) { this.column = column; }

        public bool AllowEdit
        {
            get { return !column.ReadOnly; }
            set { column.ReadOnly = !value; }
        }
    }

    public class GridColumn
    {
        internal readonly DataGridViewColumn Column;
        internal GridColumn(DataGridViewColumn column) { Column = column; OptionsColumn = new OptionsColumn(column); }
        public OptionsColumn OptionsColumn { get; }
    }

    public class GridColumnCollection
    {
        readonly DataGridView grid;
        internal GridColumnCollection(DataGridView grid) { this.grid = grid; }
        /// <summary>
        /// Each lookup wraps the column in a new GridColumn, whereas DevExpress returns the same
        /// column object every time.
        /// </summary>
        public GridColumn this[string fieldName] => Wrap(grid.Columns[fieldName]);
        public GridColumn this[int index] => Wrap(grid.Columns[index]);
        static GridColumn Wrap(DataGridViewColumn c) => c == null ? null : new GridColumn(c);
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    public class AppearanceObject
    {
        public Color BackColor { get; set; }
        public Color BackColor2 { get; set; }
    }

    public class RowStyleEventArgs : EventArgs
    {
        public RowStyleEventArgs(int rowHandle) { RowHandle = rowHandle; }
        public int RowHandle { get; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
    }

    public delegate void RowStyleEventHandler(object sender, RowStyleEventArgs e);

    public class GridView
    {
        DataGridView grid;

        public event RowStyleEventHandler RowStyle;

        internal DataGridView Grid
        {
            get { return grid; }
            set { grid = value; Columns = new GridColumnCollection(value); }
        }

        public GridColumnCollection Columns { get; private set; }

        public void BestFitColumns() { grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells); }

        public string GetRowCellDisplayText(int rowHandle, GridColumn column)
        {
            if (column == null || rowHandle < 0 || rowHandle >= grid.Rows.Count) return "";
            // This gives the raw cell value as a string, without the display format DevExpress
            // applies to display text.
            return Convert.ToString(grid.Rows[rowHandle].Cells[column.Column.Index].Value);
        }

        internal void FormatCell(DataGridViewCellFormattingEventArgs e)
        {
            // Row handles here are plain DataGridView row indexes, and BackColor2 is ignored. In
            // DevExpress, row handles can differ from indexes, and BackColor2 is used for
            // gradients.
            if (RowStyle == null || e.RowIndex < 0) return;
            var args = new RowStyleEventArgs(e.RowIndex);
            RowStyle(this, args);
            if (!args.Appearance.BackColor.IsEmpty) e.CellStyle.BackColor = args.Appearance.BackColor;
        }
    }
}
