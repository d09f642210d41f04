/*
 * Holds endpoint and timeout settings for a cash device link, with fixed defaults or a constructor
 * that builds full URLs from host parts.
 */
using System;

namespace CashService
{
    public class CashGlorySettings
    {
        public int AcceptPort { get; set; } = 55561;
        public string DestinationAddress { get; set; } = "192.168.0.1";
        public string FCCService { get; set; } = "http://203.0.113.10:10097/axis2/services/BrueBoxService";
        public string CustomerPage { get; set; } = "http://203.0.113.10:10105/customer";

        public int Timeout { get; set; } = 5;
        public int ChangeTimeout { get; set; } = 10;

        public CashGlorySettings() { }

        public CashGlorySettings(int acceptPort, string destinationAddress, string fCCService, int timeout, int changeTimeout, string customerPage)
        {
            AcceptPort = acceptPort;
            DestinationAddress = destinationAddress ?? throw new ArgumentNullException(nameof(destinationAddress));
            FCCService = fCCService ?? throw new ArgumentNullException(nameof(fCCService));
            
            FCCService = "http://" + fCCService + "/axis2/services/BrueBoxService";
            CustomerPage = "http://" + customerPage + "/customer";
            // Zero becomes 1; negative values pass through unchanged.
            Timeout = timeout == 0 ? 1 : timeout;
            ChangeTimeout = changeTimeout == 0 ? 1 : changeTimeout;
        }
    }
}
