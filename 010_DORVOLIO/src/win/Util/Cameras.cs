using AForge.Video;
using AForge.Video.DirectShow;
using RookieControls;
using System.Windows.Forms;
using ZXing;

//自定义摄像头
namespace DORVOLIO.win.Util
{
    public class Cameras
    {

    }

}
