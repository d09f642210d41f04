using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using DORVOLIO.TouchScreen;
using Xunit;

public class TouchScreenTests
{
    private static IEnumerable<Control> All(Control parent) =>
        parent.Controls.Cast<Control>().SelectMany(c => new[] { c }.Concat(All(c)));

    // The keys are buttons that never take the focus, so PerformClick skips them: click as the mouse does.
    private static void Click(Button button) =>
        typeof(Button).GetMethod("OnClick", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance)
            .Invoke(button, new object[] { System.EventArgs.Empty });

    [Fact]
    public void TheFloatingKeyboardReportsItsKeysAndClosesOnItsCloseKey()
    {
        var form = new FormKeyboard();
        form.Show();
        var keyboard = All(form).OfType<UcKeyboard>().Single();
        keyboard.OnPressOnly = true;
        keyboard.Reload(clear: true);
        var pressed = new List<string>();
        keyboard.Press += pressed.Add;

        var buttons = All(keyboard).OfType<Button>().ToList();
        Click(buttons.First(b => b.Name == "ButtonPad_q"));
        Assert.Equal(new[] { "q" }, pressed);

        keyboard.OnPressOnly = false;
        Click(buttons.First(b => b.Name == "ButtonPad_×"));
        Assert.True(form.IsDisposed || !form.Visible);
    }
}
