// Stand-in for FccEventControler of FccInterfaceLib: the machine's event push. Here the in-process machine
// (FccOperator) raises the events itself; Listen only records the port the program asked for.
using System;

namespace FccInterfaceLib
{
    public class FccEventControler
    {
        public static FccEventControler Instance { get; } = new FccEventControler();

        public int Port { get; private set; }
        public bool Listening { get; private set; }

        public void Listen(int port)
        {
            Port = port;
            Listening = true;
        }

        public event Action<StatusChangeEvent> Received_StatusChangeEvent;
        public event Action<int, eventWaitForRemoving> Received_eventWaitForRemoving;
        public event Action<int, eventRemoved> Received_eventRemoved;
        public event Action<int, eventStatusChange> Received_eventStatusChange;
        public event Action<int, eventEmpty> Received_eventEmpty;
        public event Action<int, eventLow> Received_eventLow;
        public event Action<int, eventExist> Received_eventExist;
        public event Action<int, eventHigh> Received_eventHigh;
        public event Action<int, eventFull> Received_eventFull;
        public event Action<int, eventMissing> Received_eventMissing;
        public event Action<int, eventDepositCountChange> Received_eventDepositCountChange;
        public event Action<int, eventReplenishCountChange> Received_eventReplenishCountChange;
        public event Action<int, eventError> Received_eventError;
        public event Action<int, eventCassetteInserted> Received_eventCassetteInserted;
        public event Action<int, eventDownloadProgress> Received_eventDownloadProgress;
        public event Action<int, eventLogreadProgress> Received_eventLogreadProgress;
        public event Action<int, eventRequireVerifyDenomination> Received_eventRequireVerifyDenomination;
        public event Action<int, eventRequireVerifyCollectionContainer> Received_eventRequireVerifyCollectionContainer;
        public event Action<int> Received_eventRequireVerifyMixStacker;
        public event Action<int> Received_eventExactDenomination;
        public event Action<int, eventExactCollectionContainer> Received_eventExactCollectionContainer;
        public event Action<int> Received_eventExactMixStacker;
        public event Action<StatusResponse> Received_StatusResponse;
        public event Action<InventoryResponse> Received_InventoryResponse;

        internal void RaiseStatusChange(StatusChangeEvent ev) => Received_StatusChangeEvent?.Invoke(ev);

        internal void RaiseDepositCountChange(int devid, eventDepositCountChange ev) => Received_eventDepositCountChange?.Invoke(devid, ev);

        internal void RaiseError(int devid, eventError ev) => Received_eventError?.Invoke(devid, ev);
    }
}
