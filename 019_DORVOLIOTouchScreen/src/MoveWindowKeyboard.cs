namespace DORVOLIO.TouchScreen
{
    /// <summary>
    /// The floating keyboard's window: dragged like a MoveWindow, and shown without taking the focus from the
    /// control that receives the keys.
    /// </summary>
    public class MoveWindowKeyboard : DORVOLIO.win.Util.MoveWindow
    {
        protected override bool ShowWithoutActivation => true;
    }
}
