/*
 * Builds T-SQL script text, one CREATE STATISTICS statement per call plus a fixed primary-key
 * script, and publishes progress text by storing it in the shared message field before raising
 * UpdateMessage.
 */
using System;


namespace DORVOLIO.Services
{
    public partial class Connector
    {
        /// <summary>
        /// 创建统计对象脚本
        /// </summary>
        public string TableDta_STATISTICS(string tablename, string columnsName)
        {
            // The statistics name is the column list with brackets, commas and spaces removed,
            // while the ON clause keeps it unchanged; e.g. "Stock" with "[A], [B]" gives "CREATE
            // STATISTICS [_dta_stat_Stock_AB] ON [dbo].[Stock]([A], [B]);".
            string str = "CREATE STATISTICS [_dta_stat_" + tablename + "_" + columnsName?.Replace("[", "").Replace("]", "").Replace(",", "").Replace(" ", "") + "] ON [dbo].[" + tablename + "](" + columnsName + ");";
            return str;
        }



        public string 处理主键()
        {
            // Workload is keyed on WorkloadID; each other table is keyed on ID.
            string PK = @"ALTER TABLE [DayReportCode] ADD CONSTRAINT PK_DayReportCode PRIMARY KEY CLUSTERED (ID) ON [PRIMARY];
ALTER TABLE [OrderAnalytics] ADD CONSTRAINT PK_OrderAnalytics PRIMARY KEY CLUSTERED (ID) ON [PRIMARY];
ALTER TABLE [ProductUpdateLog] ADD CONSTRAINT PK_ProductUpdateLog PRIMARY KEY CLUSTERED (ID) ON [PRIMARY];
ALTER TABLE [Stock] ADD CONSTRAINT PK_Stock PRIMARY KEY CLUSTERED (ID) ON [PRIMARY];
ALTER TABLE [Workload] ADD CONSTRAINT PK_WorkloadID PRIMARY KEY CLUSTERED (WorkloadID) ON [PRIMARY];
ALTER TABLE [Sys_log] ADD CONSTRAINT PK_Sys_log PRIMARY KEY CLUSTERED (ID) ON [PRIMARY];
ALTER TABLE [Sys_log_All] ADD CONSTRAINT PK_Sys_log_All PRIMARY KEY CLUSTERED (ID) ON [PRIMARY];
ALTER TABLE [Sys_log_All_B] ADD CONSTRAINT PK_log_All_B PRIMARY KEY CLUSTERED (ID) ON [PRIMARY];
";
            return PK;
        }

        /// <summary>
        /// 更新消息
        /// </summary>
        public event UpdateMessageHandler UpdateMessage;

        protected void OnUpdateMessageEvent(string value)
        {
            // Assigned before invoking, so handlers reading message see the new value.
            message = value;
            UpdateMessage?.Invoke(value);
        }


    }
}
