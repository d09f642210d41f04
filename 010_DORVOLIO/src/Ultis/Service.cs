using System;
using System.Linq;
using System.ServiceProcess;

namespace DORVOLIO.Ultis
{
    /// <summary>
    /// 系统服务操作
    /// </summary>
    public class Service
    {
        /// <summary>
        /// 查看服务状态
        /// </summary>
        public static (ServiceController?, bool, bool) CheckServerState(string ServiceName, bool forcestart = false)
        {
            ServiceController? s = null;
            ServiceController[] services = ServiceController.GetServices();
            bool _returnState = false;
            bool exists = false;
            // Matches on either display name or service name, ignoring case. The loop stops at the
            // first running match; otherwise s ends up as the last match.
            foreach (ServiceController service in services.Where(a => a.DisplayName.ToUpper() == ServiceName.ToUpper() || a.ServiceName.ToUpper() == ServiceName.ToUpper()))
            {

                exists = true;
                s = service;
                if (service.Status == ServiceControllerStatus.Running)
                {
                    _returnState = true;
                    break;
                }
                if (forcestart)
                {
                    switch (s!.Status)
                    {
                        case ServiceControllerStatus.Paused:
                        case ServiceControllerStatus.PausePending:
                            // TickCount is in milliseconds, so Continue or Start is sent only
                            // after more than 50 seconds of uptime. For example, 60000 gives 60.
                            if (Environment.TickCount / 1000 > 50)
                                s.Continue();
                            break;
                        // Start is requested but not waited for, so the state returned by this
                        // call stays false.
                        case ServiceControllerStatus.Stopped:
                        case ServiceControllerStatus.StopPending:
                            if (Environment.TickCount / 1000 > 50)
                                s.Start();
                            break;
                    }
                }
            }
            // Returns the matched controller (null if none), whether any service matched, and
            // whether it was running.
            return (s, exists, _returnState);
        }
    }
}
