// Stand-in for namespaces of Rookie.Component / RookieControls (not served) that the program imports and uses
// nothing of. A namespace needs a type to exist, so each holds an empty one.
namespace Rookie.Component.ToastMsg
{
    public static class ToastMsgInfo { }
}

namespace Rookie.Component.FormExtensions
{
    public static class FormExtensionsInfo { }
}

namespace RookieControls.Notifications
{
    public static class NotificationsInfo { }
}

namespace RookieControls.RookieMessageBox
{
    public static class RookieMessageBoxInfo { }
}
