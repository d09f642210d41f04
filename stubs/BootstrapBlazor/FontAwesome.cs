// Stand-in for BootstrapBlazor.FontAwesome (icon font package, Blazor only): the models import the namespace and
// use nothing of it. A namespace needs a type to exist, so it holds this empty one.
namespace BootstrapBlazor.FontAwesome
{
    public static class FontAwesomeIcons { }
}
