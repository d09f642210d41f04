// Stand-in for the controls of Rookie.Component and RookieControls (not served): InputNumber is a NumericUpDown in a
// user control; RoundButton is a plain button, which the library also names DORVOLIO.Winforms.RoundButton (the
// forms' designers create the one and declare the other).
using System.Windows.Forms;

namespace Rookie.Component
{
    public class InputNumber : UserControl
    {
        public NumericUpDown numericUpDown1 = new NumericUpDown { Dock = DockStyle.Fill };

        public InputNumber()
        {
            Controls.Add(numericUpDown1);
        }

        public decimal Maximum { get => numericUpDown1.Maximum; set => numericUpDown1.Maximum = value; }
        public decimal Minimum { get => numericUpDown1.Minimum; set => numericUpDown1.Minimum = value; }
        public decimal Step { get => numericUpDown1.Increment; set => numericUpDown1.Increment = value; }
    }
}

namespace RookieControls
{
    public class RoundButton : DORVOLIO.Winforms.RoundButton { }
}

namespace DORVOLIO.Winforms
{
    public class RoundButton : Button { }
}
