// Stand-in for the other namespaces of Magicodes.IE (not served) that the program imports and uses nothing of.
// A namespace needs a type to exist, so each holds an empty one.
namespace Magicodes.ExporterAndImporter.Core
{
    public static class CoreInfo { }
}

namespace Magicodes.IE.Core
{
    public static class CoreInfo { }
}

namespace Magicodes.IE.Excel
{
    public static class ExcelInfo { }
}

namespace Magicodes.IE.Excel.Config
{
    public static class ConfigInfo { }
}
