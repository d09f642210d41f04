// Stand-in for the Microsoft.ReportingServices namespace of the report viewer (not to be had): one file imports it
// and uses nothing of it. A namespace needs a type to exist, so it holds this empty one.
namespace Microsoft.ReportingServices
{
    public static class ReportingInfo { }
}
