using System;
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;

namespace DORVOLIO.Services
{
    /// <summary>The settings screen's (007 UcLocalSettings) copy of this machine's settings into the store.</summary>
    public partial class AppSettingDataService
    {
        private readonly SessionState state;

        public AppSettingDataService(GlobalValue 公共, SessionState state) : this(公共)
        {
            this.state = state;
        }

        /// <summary>Stores the local settings as a new row of the AppSetting table (the roaming settings); its ID, 0 when
        /// there is no store.</summary>
        public int SaveLocalSettingsToRoaming(AppSetting appSetting)
        {
            var fsql = state?.fsql;
            if (fsql == null || appSetting == null) return 0;
            return (int)fsql.Insert(appSetting).ExecuteIdentity();
        }
    }
}
