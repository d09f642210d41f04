using GalaSoft.MvvmLight.Messaging;
using System.Windows.Forms;

namespace DORVOLIO.Ultis
{
    /// <summary>
    /// Sends toast options through the MvvmLight default messenger with the token "总线消息". Only
    /// recipients registered with that exact token receive them.
    /// </summary>
    public class ToastUlti
    {
        public static void ShowToastError(string InfoChn, Form? form = null)
        {
            // A null form is passed on as null; the ! only silences the nullable warning.
            Messenger.Default.Send<Rookie.Component.OptionToast>(new(InfoChn, form: form!, type: Rookie.Component.AlertType.Error), "总线消息");
        }
        public static void ShowToast(string InfoChn, Rookie.Component.AlertType alertType = Rookie.Component.AlertType.Default, Form? form = null, Rookie.Component.AlertDuration duration = Rookie.Component.AlertDuration.Default)
        {
            Messenger.Default.Send<Rookie.Component.OptionToast>(new(InfoChn, form: form!, type: alertType, duration: duration), "总线消息");
        }
        public static void ShowToastLong(string InfoChn, Rookie.Component.AlertType alertType = Rookie.Component.AlertType.Default, Form? form = null)
        {
            // The variants differ only in the duration they send.
            Messenger.Default.Send<Rookie.Component.OptionToast>(new(InfoChn, form: form!, type: alertType, duration: Rookie.Component.AlertDuration.Long), "总线消息");
        }
        public static void ShowToastNeverHide(string InfoChn, Rookie.Component.AlertType alertType = Rookie.Component.AlertType.Default, Form? form = null)
        {
            Messenger.Default.Send<Rookie.Component.OptionToast>(new(InfoChn, form: form!, type: alertType, duration: Rookie.Component.AlertDuration.NeverHide), "总线消息");
        }
    }
}
