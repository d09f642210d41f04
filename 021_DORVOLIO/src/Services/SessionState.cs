using DORVOLIO.Services;

namespace DORVOLIO.Models
{
    /// <summary>
    /// The store this session works on: its name and connection string (App.连接数据 sets them); fsql is that store,
    /// opened (and on its first opening upgraded) through the Connector's pool.
    /// </summary>
    public class SessionState
    {
        private readonly Connector connector;

        public SessionState(Connector connector)
        {
            this.connector = connector;
        }

        public string dbname { get; set; }
        public string connectionString { get; set; }

        /// <summary>The pooled store of dbname; null while none is chosen or when it can't be opened.</summary>
        public IFreeSql fsql => string.IsNullOrEmpty(dbname) ? null : connector.ib连接数据(dbname, connectionString);
    }
}
