// Stand-in for the DevExpress WinForms suite (XtraEditors), built on Windows Forms.
using System;
using System.Windows.Forms;

namespace DevExpress.XtraEditors
{
    public class TextEdit : TextBox
    {
        public event EventHandler EditValueChanged;

        /// <summary>
        /// EditValue is just Text here, in this TextEdit and in ComboBoxEdit below, so a number set
        /// into it reads back as a string. DevExpress keeps the object as it was set.
        /// </summary>
        public object EditValue
        {
            get { return Text; }
            set { Text = Convert.ToString(value); }
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            EditValueChanged?.Invoke(this, e);
        }
    }

    public class RepositoryItemComboBox
    {
        internal RepositoryItemComboBox(ComboBox owner) { Items = owner.Items; }
        public ComboBox.ObjectCollection Items { get; }
    }

    public class ComboBoxEdit : ComboBox
    {
        public ComboBoxEdit() { Properties = new RepositoryItemComboBox(this); }

        public RepositoryItemComboBox Properties { get; }

        public event EventHandler EditValueChanged;

        public object EditValue
        {
            get { return Text; }
            set { Text = Convert.ToString(value); }
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            EditValueChanged?.Invoke(this, e);
        }
    }

    public class ListBoxControl : ListBox
    {
        public int ItemCount => Items.Count;
    }

    public class CheckEdit : CheckBox { }

    public class LabelControl : Label
    {
        public LabelControl() { AutoSize = true; }
    }

    public class SimpleButton : Button { }

    public class PanelControl : Panel { }

    public class FlyoutPanelControl : Panel { }

    public class FlyoutPanel : Panel
    {
        public FlyoutPanel() { Visible = false; }

        public Control OwnerControl { get; set; }

        public bool IsPopupOpen { get; private set; }

        public void ShowPopup()
        {
            if (Parent == null && OwnerControl != null)
                OwnerControl.Controls.Add(this);
            Visible = IsPopupOpen = true;
            BringToFront();
        }

        public void HidePopup() { Visible = IsPopupOpen = false; }
    }

    public class TileControl : FlowLayoutPanel
    {
        public ControlCollection Groups => Controls;
    }

    public class TileGroup : FlowLayoutPanel
    {
        public TileGroup() { AutoSize = true; }

        public ControlCollection Items => Controls;
    }

    public delegate void TileItemClickEventHandler(object sender, TileItemEventArgs e);

    public class TileItemEventArgs : EventArgs
    {
        public TileItemEventArgs(TileItem item) { Item = item; }
        public TileItem Item { get; }
    }

    public class TileItem : Button
    {
        public event TileItemClickEventHandler ItemClick;

        protected override void OnClick(EventArgs e)
        {
            base.OnClick(e);
            ItemClick?.Invoke(this, new TileItemEventArgs(this));
        }
    }
}
