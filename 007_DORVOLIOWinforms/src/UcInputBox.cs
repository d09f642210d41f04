using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    /// <summary>
    /// A caption over a text box: the form sets InputLabel's text and binds InputValue.
    /// </summary>
    public class UcInputBox : UserControl
    {
        public Label InputLabel { get; } = new Label { Dock = DockStyle.Top, AutoSize = false, Height = 24 };
        public TextBox InputValue { get; } = new TextBox { Dock = DockStyle.Top };

        public UcInputBox()
        {
            Controls.Add(InputValue);
            Controls.Add(InputLabel);
        }
    }
}
