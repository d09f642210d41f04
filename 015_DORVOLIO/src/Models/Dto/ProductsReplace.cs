/*
 * Carries only a product ID, used to identify a product for restocking.
 */
namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// 补货
    /// </summary>
    public class ProductsReplace
    {
        public int ProductID
        {
            get;
            set;
        }
    }
}
