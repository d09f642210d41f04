/*
 * Adds behaviour to a search bar control whose controls the designer builds: pressing Return in
 * the search box clicks the search button, and focusing or clicking the box selects all its text.
 */
using System;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public partial class UcSearchBar : UserControl
    {
        /// <summary>
        /// These hold the check boxes' states as of Load; nothing here updates them afterwards.
        /// </summary>
        public bool CheckBox1Cache;
        public bool CheckBox2Cache;
        public bool CheckBox3Cache;
        public UcSearchBar()
        {
            InitializeComponent();
            Load += UcSearchBar_Load;
            TxtBoxSearch.KeyDown += TxtBoxSearch_KeyDown;
            TxtBoxSearch.Enter += TxtBoxSearch_Enter;
            TxtBoxSearch.MouseDown += TxtBoxSearch_MouseDown;
            // Blanks the designer's placeholder text so the label starts empty.
            StatusLabel.Text = string.Empty;
        }

        private void UcSearchBar_Load(object? sender, EventArgs e)
        {
            CheckBox1Cache = SearchBarCheckBox1.Checked;
            CheckBox2Cache = CheckBox2.Checked;
            CheckBox3Cache = CheckBox3.Checked;
        }

        private void TxtBoxSearch_KeyDown(object? sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Return)
            {
                // Raises btnSearch's Click handlers, so Return runs the same search as the button.
                btnSearch.PerformClick();
            }
        }

        private void TxtBoxSearch_Enter(object? sender, EventArgs e)
        {
            TxtBoxSearch.SelectAll();
        }

        private void TxtBoxSearch_MouseDown(object? sender, MouseEventArgs e)
        {
            TxtBoxSearch.SelectAll();
        }
    }
}
