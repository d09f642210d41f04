// Stand-in for FccOperator of FccInterfaceLib, the client of the Glory cash recycler's SOAP service. There is no
// machine here: this class is the machine. It keeps a float of euro coins and notes, takes the cash a customer puts
// in (Insert) while a cash-in is open, and pays the change of a sale from its float.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;

namespace FccInterfaceLib
{
    public class FccOperator
    {
        public const int RESULT_SUCCESS = 0;
        /// <summary>Change could not be paid in full (the program shows the shortfall).</summary>
        private const int RESULT_CHANGE_SHORTAGE = 10;
        /// <summary>Cancelled by the operator.</summary>
        private const int RESULT_CANCEL = 1;
        /// <summary>No cash came in within the change timeout.</summary>
        private const int RESULT_TIMEOUT = 10086;

        private static readonly int[] Values = { 5000, 2000, 1000, 500, 200, 100, 50, 20, 10, 5, 2, 1 };

        private readonly object gate = new object();
        private readonly Dictionary<int, int> inventory = Values.ToDictionary(v => v, v => 10);
        private readonly List<int> deposited = new List<int>();
        private TaskCompletionSource<bool> depositDone;
        private bool cancelled;

        public string Url { get; }
        public int Timeout { get; private set; }
        public int ChangeTimeout { get; private set; } = 600000;
        public int SalesTotal { get; private set; }
        public int StatusCode { get; set; } = FccConst.STATUS_IDLE;
        public bool AcceptingCash { get; private set; }
        public RegisterEventRequest RegisteredEvent { get; private set; }

        public FccOperator(string url)
        {
            Url = url;
        }

        public void SetTimeout(int milliseconds) => Timeout = milliseconds;

        public void SetChangeTimeout(int milliseconds) => ChangeTimeout = milliseconds;

        public RegisterEventResponse RegisterEvent(RegisterEventRequest request)
        {
            RegisteredEvent = request;
            return new RegisterEventResponse();
        }

        /// <summary>The customer puts cash in: pieces of the face value in cents. Refused while no cash-in is open.</summary>
        public bool Insert(int fv, int pieces = 1)
        {
            int total;
            lock (gate)
            {
                if (!AcceptingCash || !inventory.ContainsKey(fv)) return false;
                for (var i = 0; i < pieces; i++) deposited.Add(fv);
                total = deposited.Sum();
            }
            FccEventControler.Instance.RaiseStatusChange(new StatusChangeEvent { Status = 4, Amount = total });
            if (total >= SalesTotal) depositDone?.TrySetResult(true);
            return true;
        }

        public Task<StatusResponse> GetStatusAsync(StatusRequest request) =>
            Task.FromResult(new StatusResponse { Status = new Status { Code = StatusCode } });

        public Task<InventoryResponse> GetInventoryAsync(InventoryRequest request)
        {
            lock (gate)
                return Task.FromResult(new InventoryResponse { Cash = new CashList { ToCash(1, inventory) } });
        }

        public Task<ResetResponse> ResetAsync(ResetRequest request)
        {
            StatusCode = FccConst.STATUS_IDLE;
            return Task.FromResult(new ResetResponse());
        }

        public Task<PowerControlResponse> PowerControlAsync(PowerControlRequest request) =>
            Task.FromResult(new PowerControlResponse());

        public Task<RefreshSalesTotalResponse> RefreshSalesTotalAsync(RefreshSalesTotalRequest request)
        {
            SalesTotal = request.Amount;
            return Task.FromResult(new RefreshSalesTotalResponse());
        }

        public Task<StartCashinResponse> StartCashinAsync(StartCashinRequest request)
        {
            lock (gate)
            {
                deposited.Clear();
                cancelled = false;
                depositDone = new TaskCompletionSource<bool>();
                AcceptingCash = true;
            }
            return Task.FromResult(new StartCashinResponse());
        }

        /// <summary>Waits until the cash in covers the amount, then pays the difference back from the float.</summary>
        public async Task<ChangeResponse> ChangeAsync(ChangeRequest request)
        {
            SalesTotal = request.Amount;
            var wait = depositDone?.Task ?? Task.FromResult(false);
            lock (gate)
                if (deposited.Sum() >= request.Amount) depositDone?.TrySetResult(true);
            var finished = await Task.WhenAny(wait, Task.Delay(ChangeTimeout));

            lock (gate)
            {
                AcceptingCash = false;
                var taken = Count(deposited);
                if (finished != wait || cancelled)
                {
                    // The cash that came in goes back out as it came.
                    var back = new CashList { ToCash(1, taken), ToCash(2, taken) };
                    deposited.Clear();
                    return new ChangeResponse { result = cancelled ? RESULT_CANCEL : RESULT_TIMEOUT, Amount = request.Amount, Cash = back };
                }

                foreach (var v in deposited) inventory[v]++;
                var change = deposited.Sum() - request.Amount;
                var paid = new Dictionary<int, int>();
                foreach (var v in Values)
                    while (change >= v && inventory[v] > 0)
                    {
                        inventory[v]--;
                        paid[v] = paid.TryGetValue(v, out var n) ? n + 1 : 1;
                        change -= v;
                    }

                deposited.Clear();
                return new ChangeResponse
                {
                    result = change == 0 ? RESULT_SUCCESS : RESULT_CHANGE_SHORTAGE,
                    Amount = request.Amount,
                    Cash = new CashList { ToCash(1, taken), ToCash(2, paid) }
                };
            }
        }

        public Task<CashinCancelResponse> CashinCancelAsync(CashinCancelRequest request)
        {
            lock (gate)
            {
                var taken = Count(deposited);
                deposited.Clear();
                AcceptingCash = false;
                return Task.FromResult(new CashinCancelResponse { Cash = new CashList { ToCash(1, taken), ToCash(2, taken) } });
            }
        }

        public Task<ChangeCancelResponse> ChangeCancelAsync(ChangeCancelRequest request)
        {
            cancelled = true;
            depositDone?.TrySetResult(false);
            return Task.FromResult(new ChangeCancelResponse());
        }

        private static Dictionary<int, int> Count(IEnumerable<int> pieces) =>
            pieces.GroupBy(v => v).ToDictionary(g => g.Key, g => g.Count());

        private static Cash ToCash(int type, Dictionary<int, int> pieces)
        {
            var cash = new Cash { type = type };
            foreach (var p in pieces.Where(p => p.Value > 0).OrderByDescending(p => p.Key))
                cash.Denomination.Add(new Denomination { fv = p.Key, Piece = p.Value, devid = p.Key >= 500 ? 1 : 2, type = p.Key >= 500 ? 1 : 0 });
            return cash;
        }
    }
}
