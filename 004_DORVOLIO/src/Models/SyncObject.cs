/*
 * Carries sync status: info, warning and debug text, three integer values, a completion flag and a
 * department that defaults to "product".
 */
namespace DORVOLIO.Models
{
    public class SyncObject
    {
        public string info { get; set; }
        public int 波 { get; set; }
        public int 已处理 { get; set; }
        public int 总文件 { get; set; }
        public string warning { get; set; }
        public string debuginfo { get; set; }
        public bool 已完成 { get; set; }
        public string department { get; set; } = "product";
    }
}
