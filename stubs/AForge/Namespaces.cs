// Stand-in for AForge.Video and AForge.Video.DirectShow (camera capture, not served): imported by the camera helper
// of 010, nothing of them is used. A namespace needs a type to exist, so each holds an empty one.
namespace AForge.Video
{
    public static class VideoInfo { }
}

namespace AForge.Video.DirectShow
{
    public static class DirectShowInfo { }
}
