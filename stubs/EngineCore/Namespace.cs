// Stand-in for EngineCore (an outside library, not served): imported by the object-storage service, nothing of it
// is used. A namespace needs a type to exist, so it holds this empty one.
namespace EngineCore
{
    public static class EngineInfo { }
}
