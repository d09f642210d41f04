/*
 * Opens or creates a SQLite database through FreeSql and, when asked, creates the tables for
 * SyncRecord and SyncLogEntry; a private helper appends log rows through a given instance.
 */
using DORVOLIO.Models.SyncDB;
using FreeSql;
using FreeSql.Sqlite;
using System;
namespace DORVOLIO.Services
{
    public class dbFreesql
    {
        /// <summary>
        /// Writes one SyncLogEntry stamped with the local time through the given instance.
        /// </summary>
        private void SyncLog(string _log, string department = "product", double Syncprogress = 0, string _debuginfo = null,IFreeSql _fsql =null)
        {
            _fsql.Insert<SyncLogEntry>().AppendData(new SyncLogEntry
            {
                department = department,
                remark = _log,
                date = DateTime.Now,
            }).ExecuteAffrows();
        }
        public IFreeSql 初始化(String dbname,bool 初始化数据 = false, IFreeSql fsql =null)
        {
             // For dbname "sync" this yields "data source=sync.db".
             var conf = "data source="+ dbname + ".db";

            // A passed instance is reused as is; only a null one causes a new build.
            if(fsql is null)
            fsql =
             new FreeSqlBuilder()
               .UseConnectionString(DataType.Sqlite, conf)
               .UseAutoSyncStructure(true)
               .UseNoneCommandParameter(true)
               .Build();
            // Turns auto sync on for a passed instance too, then creates or updates both tables up
            // front.
            if (初始化数据) fsql.CodeFirst.IsAutoSyncStructure = true;
            if (初始化数据) { 
                fsql.CodeFirst.SyncStructure<SyncRecord>();
                fsql.CodeFirst.SyncStructure<SyncLogEntry>();
            }
            return fsql;


        }
    
    }
}
