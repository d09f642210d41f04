using System;
using Microsoft.Extensions.Configuration;
using Microsoft.Extensions.Logging;

namespace DORVOLIO.Services
{
    /// <summary>
    /// 连接器的错误处理: the Connector hands every connection, upgrade and statement error here.
    /// </summary>
    public interface IConnectorErrHadle
    {
        /// <summary>Null leaves the Connector's own choice of SQL monitoring.</summary>
        bool? isDebug();
        void errHadle连接数据库(string dbname, Exception ex, string 连接类型);
        void errHadle升级POS数据库(string dbname, Exception ex, string ver);
        void errHadle执行语句(string dbname, Exception ex, string 语句);
    }

    /// <summary>
    /// 更新消息: the text of one upgrade step, raised by Connector.UpdateMessage.
    /// </summary>
    public delegate void UpdateMessageHandler(string message);

    /// <summary>
    /// Writes each error to the log; the setting "Debug" (or "RennonoOptions:Debug") turns SQL monitoring on.
    /// </summary>
    public class ConnectorErrHadle : IConnectorErrHadle
    {
        private readonly ILogger<ConnectorErrHadle> logger;
        private readonly IConfiguration configuration;

        public ConnectorErrHadle(ILogger<ConnectorErrHadle> logger, IConfiguration configuration)
        {
            this.logger = logger;
            this.configuration = configuration;
        }

        public bool? isDebug() => configuration?.GetValue<bool?>("Debug") ?? configuration?.GetValue<bool?>("RennonoOptions:Debug");

        public void errHadle连接数据库(string dbname, Exception ex, string 连接类型) =>
            logger?.LogError(ex, $"连接数据库错误 [{连接类型}] {dbname}: {ex?.Message}");

        public void errHadle升级POS数据库(string dbname, Exception ex, string ver) =>
            logger?.LogError(ex, $"升级POS数据库错误 [{ver}] {dbname}: {ex?.Message}");

        public void errHadle执行语句(string dbname, Exception ex, string 语句) =>
            logger?.LogError(ex, $"执行语句错误 [{语句}] {dbname}: {ex?.Message}");
    }
}
