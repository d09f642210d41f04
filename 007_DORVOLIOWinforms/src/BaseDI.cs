/*
 * Gives user controls a shared set of application services taken from a dependency-injection
 * container. A control built with the IServiceProvider constructor resolves each service once into
 * protected fields that derived controls read directly. The parameterless constructor resolves
 * nothing, so every field stays null. Resolution is skipped in design mode.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Drawing;
using System.Windows.Forms;
using System.Threading.Tasks;
using DORVOLIO.API;
using static DORVOLIO.Services.Connector;
using DORVOLIO.Data;
using DORVOLIO.Models;
using DORVOLIO.Services;
using DORVOLIO.Winforms;
using FontAwesome.Sharp;
using Microsoft.Extensions.DependencyInjection;
using Microsoft.Extensions.Logging;
using System.Drawing.Drawing2D;

namespace DORVOLIO.Winforms
{
    public class BaseDI : UserControl
    {
        protected GlobalValue _公共 = null;
        protected SessionState _state = null;
        protected ReportService _reportService = null;
        protected AppResService _restService = null;
        protected POSLogService _log = null;
        protected ILogger<BaseDI> _logger = null;
        protected Services.Connector _connector = null;
        protected ExternalDatasService _externalDatasService = null;
        protected ImportExportsService _importExportService = null;
        protected AppSettingDataService _appSettingAPIDataService = null;
        protected CacheService _CacheService = null;
        protected IServiceProvider _serviceProvider = null;

        public BaseDI() { }
        /// <summary>
        /// The provider is stored before RequiredService runs, because that method reads every
        /// service from it.
        /// </summary>
        public BaseDI(IServiceProvider _serviceProvider)
        {
            this._serviceProvider = _serviceProvider;
            if (!DesignMode)
            {
                RequiredService();
            }
        }
        private void RequiredService()
        {
            if (this.DesignMode) return;
            // GetRequiredService throws when a type is not registered, so any service missing from
            // the container stops construction of the control.
            _公共 = _serviceProvider.GetRequiredService<GlobalValue>();
            _state = _serviceProvider.GetRequiredService<SessionState>();
            _reportService = _serviceProvider.GetRequiredService<ReportService>();
            _restService = _serviceProvider.GetRequiredService<AppResService>();
            _log = _serviceProvider.GetRequiredService<POSLogService>();
            _logger = _serviceProvider.GetRequiredService<ILogger<BaseDI>>();
            _connector = _serviceProvider.GetRequiredService<Services.Connector>();
            _externalDatasService = _serviceProvider.GetRequiredService<ExternalDatasService>();
            _importExportService = _serviceProvider.GetRequiredService<ImportExportsService>();
            _appSettingAPIDataService = _serviceProvider.GetRequiredService<AppSettingDataService>();
            // CacheService is the one optional lookup: GetService returns null when it is not
            // registered, so code using _CacheService must allow for null.
            _CacheService = _serviceProvider.GetService<CacheService>();
        }
    }
}
