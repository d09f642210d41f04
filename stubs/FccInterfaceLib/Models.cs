// Stand-in for the request, response, event and cash types of FccInterfaceLib (the Glory cash recycler's client
// library): the members 005 reads and writes, nothing more.
using System.Collections.Generic;

namespace FccInterfaceLib
{
    public class Denomination
    {
        /// <summary>Face value in cents.</summary>
        public int fv { get; set; }
        public int Piece { get; set; }
        public int devid { get; set; }
        public int type { get; set; }
    }

    public class DenominationList : List<Denomination> { }

    public class Cash
    {
        /// <summary>1: cash in, 2: cash returned.</summary>
        public int type { get; set; }
        public DenominationList Denomination { get; set; } = new DenominationList();
    }

    public class CashList : List<Cash> { }

    public class Status
    {
        public int Code { get; set; }
    }

    public abstract class FccRequest
    {
        public string Id { get; set; }
        public string SeqNo { get; set; }
    }

    public abstract class FccResponse
    {
        public int result { get; set; }
        public string ErrorMessage { get; set; }
    }

    public class InventoryRequest : FccRequest { public int Option { get; set; } }
    public class StatusRequest : FccRequest { public int Option { get; set; } }
    public class ResetRequest : FccRequest { }
    public class PowerControlRequest : FccRequest { public int Option { get; set; } }
    public class RefreshSalesTotalRequest : FccRequest { public int Amount { get; set; } }
    public class StartCashinRequest : FccRequest { }
    public class ChangeRequest : FccRequest { public int Amount { get; set; } }
    public class CashinCancelRequest : FccRequest { }
    public class ChangeCancelRequest : FccRequest { }
    public class RegisterEventRequest : FccRequest
    {
        public string Url { get; set; }
        public int Port { get; set; }
    }

    public class InventoryResponse : FccResponse { public CashList Cash { get; set; } }
    public class StatusResponse : FccResponse { public Status Status { get; set; } = new Status(); }
    public class ResetResponse : FccResponse { }
    public class PowerControlResponse : FccResponse { }
    public class RefreshSalesTotalResponse : FccResponse { }
    public class StartCashinResponse : FccResponse { }
    public class ChangeResponse : FccResponse
    {
        /// <summary>The sale amount in cents.</summary>
        public int Amount { get; set; }
        public CashList Cash { get; set; }
        public int ManualDeposit { get; set; }
    }
    public class CashinCancelResponse : FccResponse { public CashList Cash { get; set; } }
    public class ChangeCancelResponse : FccResponse { }
    public class RegisterEventResponse : FccResponse { }

    public class StatusChangeEvent
    {
        public string User { get; set; }
        public int Status { get; set; }
        /// <summary>Cents deposited so far.</summary>
        public int Amount { get; set; }
    }

    public class DeviceEvent
    {
        public int DevicePositionID { get; set; }
        public int DeviceStatusID { get; set; }
        public string ErrorCode { get; set; }
        public string RecoveryURL { get; set; }
        public string SerialNo { get; set; }
        public CashList Cash { get; set; }
    }

    public class eventWaitForRemoving : DeviceEvent { }
    public class eventRemoved : DeviceEvent { }
    public class eventStatusChange : DeviceEvent { }
    public class eventEmpty : DeviceEvent { }
    public class eventLow : DeviceEvent { }
    public class eventExist : DeviceEvent { }
    public class eventHigh : DeviceEvent { }
    public class eventFull : DeviceEvent { }
    public class eventMissing : DeviceEvent { }
    public class eventDepositCountChange : DeviceEvent { }
    public class eventReplenishCountChange : DeviceEvent { }
    public class eventError : DeviceEvent { }
    public class eventCassetteInserted : DeviceEvent { }
    public class eventDownloadProgress : DeviceEvent { }
    public class eventLogreadProgress : DeviceEvent { }
    public class eventRequireVerifyDenomination : DeviceEvent { }
    public class eventRequireVerifyCollectionContainer : DeviceEvent { }
    public class eventRequireVerifyMixStacker : DeviceEvent { }
    public class eventExactDenomination : DeviceEvent { }
    public class eventExactCollectionContainer : DeviceEvent { }
    public class eventExactMixStacker : DeviceEvent { }

    /// <summary>Status and device position codes of the machine.</summary>
    public static class FccConst
    {
        public const int STATUS_INTERNAL_ERROR = 0;
        public const int STATUS_IDLE = 1;
        public const int STATUS_COUNTING = 2;
        public const int STATUS_USING_OWN = 3;
        public const int STATUS_BUSY = 4;
        public const int STATUS_ERROR = 5;
        public const int STATUS_ERROR_COMMUNICATION = 6;
        public const int STATUS_DLL_INITIALIZE_BUSY = 7;

        public const int DEVICE_ENTRANCE = 1;
        public const int DEVICE_EXIT = 2;
        public const int DEVICE_CPS1_COUNTER = 3;
        public const int DEVICE_CPS2_COUNTER = 4;
        public const int DEVICE_CPS3_COUNTER = 5;
        public const int DEVICE_CPS4_COUNTER = 6;
        public const int DEVICE_CPS5_COUNTER = 7;
        public const int DEVICE_CPS6_COUNTER = 8;
        public const int DEVICE_CPS7_COUNTER = 9;
        public const int DEVICE_CPS8_COUNTER = 10;
        public const int DEVICE_CONTAINER_C1_COUNTER = 11;
        public const int DEVICE_CONTAINER_C2_COUNTER = 12;
        public const int DEVICE_CONTAINER_C3_COUNTER = 13;
        public const int DEVICE_CONTAINER_C4A_COUNTER = 14;
        public const int DEVICE_CONTAINER_C4B_COUNTER = 15;
        public const int DEVICE_CPS1_C3_COUNTER = 16;
        public const int DEVICE_CPS2_C3_COUNTER = 17;
        public const int DEVICE_CPS3_C3_COUNTER = 18;
        public const int DEVICE_CAPTUREBIN_COUNTER = 19;
        public const int DEVICE_CONTAINER_FIT_COUNTER = 20;
        public const int DEVICE_COLLECTION_BOX = 21;
    }
}
