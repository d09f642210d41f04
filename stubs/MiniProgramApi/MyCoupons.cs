// Stand-in for MiniProgramApi's coupon model (a mini-program coupon service, not to be had): FormOrders only holds a
// list of this type; no member of it is read.
namespace MiniProgramApi.Model.Requests.CouponRequests
{
    public class MyCoupons { }
}
