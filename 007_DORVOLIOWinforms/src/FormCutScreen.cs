using System.Windows.Forms;

namespace DORVOLIO.Winforms;

public partial class FormCutScreen : Form
{
    /// <summary>
    /// Runs only the designer setup: an empty form with an 800 by 450 client area.
    /// </summary>
    public FormCutScreen()
    {
        InitializeComponent();
    }
}
