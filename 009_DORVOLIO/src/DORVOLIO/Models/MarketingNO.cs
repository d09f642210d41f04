/*
 * Holds an integer ID and a 状态 string; the shared static 状态List gives nine status strings, indexed
 * from 0.
 */
namespace DORVOLIO.Models
{
    public class MarketingNO
    {
        public static string[] 状态List = new string[] {
            "正常",// 0
            "预定",
            "停产",
            "断货",
            "状态",
            "特价",
            "促销",
            "热卖",
            "新品"
        };
        public int ID { get; set; }
        public string 状态 { get; set; }

    }
}
