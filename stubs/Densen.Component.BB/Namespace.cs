// Stand-in for Densen.Component.BB (a BootstrapBlazor add-on, not served): imported by the report models, nothing
// of it is used. A namespace needs a type to exist, so it holds this empty one.
namespace Densen.Component.BB
{
    public static class ComponentInfo { }
}
