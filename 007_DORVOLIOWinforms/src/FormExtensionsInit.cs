/*
 * Public static wrapper that awaits FormExtensions.Get_Densen_png and returns its Image unchanged.
 */
using System.Drawing;
using System.Threading.Tasks;

namespace DORVOLIO.Winforms
{
    public static class FormExtensionsInit
    {
        public static async Task<Image> Get_Densen_png()
        {
            return await FormExtensions.Get_Densen_png();
        }
    }
}
