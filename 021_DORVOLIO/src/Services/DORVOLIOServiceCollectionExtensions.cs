using System;
using CSRedis;
using DORVOLIO.API;
using DORVOLIO.Models;
using Microsoft.Extensions.Configuration;
using Microsoft.Extensions.DependencyInjection;

namespace DORVOLIO.Services
{
    /// <summary>
    /// Registers the program's own services (App.ConfigureServices): settings, session, start-up, the Connector and
    /// its error handler, the log, the web client and what the sync services take (022); and starts the Redis
    /// helper the program's status calls use.
    /// </summary>
    public static class DORVOLIOServiceCollectionExtensions
    {
        public class DorvolioServicesExtensions
        {
            public IConfiguration Configuration { get; set; }
            /// <summary>The Redis connection string; the setting RedisServer, when given, stands in its place.</summary>
            public string RedisServer { get; set; }
        }

        public static IServiceCollection AddDorvolioServices(this IServiceCollection services, DorvolioServicesExtensions options)
        {
            var configuration = options?.Configuration ?? new ConfigurationBuilder().Build();
            services.AddSingleton<IConfiguration>(configuration);
            services.AddSingleton<GlobalValue>();
            services.AddSingleton<SessionState>();
            services.AddSingleton<SystemInit>();
            services.AddSingleton<IConnectorErrHadle, ConnectorErrHadle>();
            services.AddSingleton<Connector>();
            services.AddSingleton<POSLogService>();
            services.AddSingleton<AppResService>();
            services.AddSingleton<ReportService>();
            services.AddSingleton<AppSettingDataService>();
            services.AddSingleton<UserAuthority>();
            services.AddSingleton<SignalRNoticeService>();
            services.AddSingleton<SageDataService>();
            services.AddDorvolioDataServices();

            var redis = configuration["RedisServer"] ?? Redis连接(options?.RedisServer);
            if (!string.IsNullOrEmpty(redis))
            {
                try
                {
                    RedisHelper.Initialization(new CSRedisClient(redis));
                }
                catch (Exception ex)
                {
                    Ultis.Log("Redis: " + ex.Message);
                }
            }
            return services;
        }

        /// <summary>The code's Redis string with its host pointed where the setting Hosts:&lt;host&gt; says (this machine).</summary>
        private static string Redis连接(string redisServer)
        {
            if (string.IsNullOrEmpty(redisServer)) return redisServer;
            var i = redisServer.IndexOfAny(new[] { ':', ',' });
            var host = i < 0 ? redisServer : redisServer.Substring(0, i);
            return Connector.主机(host) + (i < 0 ? "" : redisServer.Substring(i));
        }
    }
}
