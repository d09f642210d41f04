namespace DORVOLIO.Winforms
{
    /// <summary>
    /// The program's rounded button: the RookieControls one, under the name the forms of this part give it.
    /// </summary>
    public class RoundButton : RookieControls.RoundButton
    {
    }
}
