using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using DORVOLIO.Models.Sage;
using Microsoft.AspNetCore.SignalR.Client;
using Microsoft.Extensions.Configuration;
using Microsoft.Extensions.Logging;

namespace DORVOLIO.Services
{
    /// <summary>The program's access to its store, as the main program gives it (027 DBConnectorNF).</summary>
    public interface IDBConnector
    {
    }

    /// <summary>What the signed-in user may do (the sync services keep it).</summary>
    public class UserAuthority
    {
        public string UserName { get; set; }
        public bool IsAdmin { get; set; }
    }

    /// <summary>
    /// Tells the shops' screens (a SignalR group per DSID) that a sync is done. The hub is the setting SignalR:Hub;
    /// with none set, each notice is only logged.
    /// </summary>
    public class SignalRNoticeService
    {
        private readonly HubConnection connection;
        private readonly ILogger<SignalRNoticeService> logger;

        public SignalRNoticeService(IConfiguration configuration, ILogger<SignalRNoticeService> logger)
        {
            this.logger = logger;
            var hub = configuration?["SignalR:Hub"];
            if (!string.IsNullOrEmpty(hub))
                connection = new HubConnectionBuilder().WithUrl(hub).WithAutomaticReconnect().Build();
        }

        public async void SendMessageToGroup(string group, string method, string message, string user)
        {
            logger?.LogInformation($"SignalR {group} {method} {message} {user}");
            if (connection == null) return;
            try
            {
                if (connection.State == HubConnectionState.Disconnected)
                    await connection.StartAsync();
                await connection.InvokeAsync("SendMessageToGroup", group, method, message, user);
            }
            catch (Exception ex)
            {
                logger?.LogError(ex, "SignalR: " + ex.Message);
            }
        }
    }

    /// <summary>
    /// The Sage ERP's data as the sync reads it: the Sage store (Connector.ib连接Sage) read into the sage_* rows. A
    /// code names one prepared batch; IsFin tells whether Sage has finished it.
    /// </summary>
    public class SageDataService
    {
        private readonly Connector connector;

        public SageDataService(Connector connector)
        {
            this.connector = connector;
        }

        private IFreeSql Sage => connector.ib连接Sage();

        /// <summary>The batch's finish time; null while Sage is still preparing it (or it is unknown).</summary>
        public DateTime? IsFin(int? code)
        {
            try { return Sage.Select<sage_PROTO_ZITMNAPPCH>().Where(a => code == null || a.CODE == code).Max(a => a.UPDDATTIM_0); }
            catch { return null; }
        }

        public bool CLIENTESIsFin(int? code) => Sage.Select<sage_PROTO_ZBPCNAPP>().Where(a => code == null || a.CODE == code).Count() > 0;

        public List<sage_PROTO_ZITMNAPPCH> GetProducts(int? code) => Sage.Select<sage_PROTO_ZITMNAPPCH>().Where(a => code == null || a.CODE == code).ToList();

        public List<sage_PROTO_ZBPCNAPP> GetCustomers(int? code = null) => Sage.Select<sage_PROTO_ZBPCNAPP>().Where(a => code == null || a.CODE == code).ToList();

        public List<sage_Categories> GetCategorys(int? code) => Sage.Select<sage_Categories>().ToList();

        public List<sage_PROTO_ZSOHNAPP_Dto> GetOrdersStatus(int? code) => Sage.Select<sage_PROTO_ZSOHNAPP_Dto>().Where(a => code == null || a.CODE == code).ToList();
    }
}

namespace NLogUsage.CommonUtils
{
    /// <summary>Writes a line of the sync's log through NLog, with its kind and the shop (DSID) it is about.</summary>
    public static class NLogUtil
    {
        private static readonly NLog.Logger logger = NLog.LogManager.GetLogger("DBLog");

        public static void WriteDBLog(NLog.LogLevel level, DORVOLIO.Enums.LogType type, string message, Exception ex, string dsid)
        {
            var e = new NLog.LogEventInfo(level, logger.Name, message) { Exception = ex };
            e.Properties["LogType"] = type.ToString();
            e.Properties["DSID"] = dsid;
            logger.Log(e);
        }
    }
}
