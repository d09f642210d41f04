using System;

namespace DORVOLIO.LiHai
{
    /// <summary>
    /// What a change of a stored field (DataTableBase.StField) also affects.
    /// </summary>
    [Flags]
    public enum UI改变
    {
        无 = 0,
        页面绑定可传递 = 1,
        统计 = 2,
    }
}
