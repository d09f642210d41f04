// Stand-in for a namespace of Rookie.Component (not served) that a C# file imports and uses nothing of. A namespace
// needs a type to exist, so it holds an empty one.
namespace Rookie.Component.ToastMsg
{
    public static class ToastMsgInfo { }
}
