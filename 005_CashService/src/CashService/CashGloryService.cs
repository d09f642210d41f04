/*
 * Drives a cash-changing device through an FccOperator, turning each sale into a chain of
 * asynchronous requests and reporting the outcome through the Log and ChangeOperationCompleted
 * callbacks. Init creates the operator with timeouts, opens the event listener when a destination
 * address is set, and starts a status poll; 监听事件 routes every FccEventControler event to a handler
 * here. A sale runs SetItem, then StartCashin, then Change, each started from the previous step's
 * completion handler, and ends in ChangeOperationCompletedEventHandler. The BeginDeposit,
 * ReturnDeposit and FixSales flags and the CancellationTokenSource are shared by these steps and
 * by btnReturnDeposit, which picks the cancel request from FixSales.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;

using FccInterfaceLib;
using System.Threading;

using static FccInterfaceLib.FccConst;

namespace CashService
{

    public class CashGloryService
    {

        /// <summary>
        /// Supplies the service address, the timeouts in minutes and the event destination and
        /// port, all read once by Init, so changes must be made before Init runs.
        /// </summary>
        public CashGlorySettings Settings = new CashGlorySettings();
        /// <summary>
        /// Prints the header and total when cash-in starts and a footer or cancel receipt when it
        /// ends; it receives the Log delegate at the end of Init.
        /// </summary>
        PrintClass printer = new PrintClass();

        /// <summary>
        /// Stays null until Init runs, and every request method dereferences it, so Init must come
        /// first.
        /// </summary>
        public FccOperator fccOperator { get; set; }

        /// <summary>
        /// Reset to zero by 监听事件 and appended to the date in GetSequenceNumber.
        /// </summary>
        int seqNumber { get; set; }
        /// <summary>
        /// The text follows the current culture's date format and changes only once a second, so
        /// requests sent within the same second get equal Ids.
        /// </summary>
        string GetId() { return DateTime.Now.ToString(); }
        /// <summary>
        /// The "000#" format pads to at least four digits without truncating: seqNumber 7 gives the
        /// date followed by "0007", and 12345 gives the date followed by "12345".
        /// </summary>
        string GetSequenceNumber() { var ret = DateTime.Today.ToString("yyyyMMdd"); ret += seqNumber.ToString("000#"); return ret; }

        /// <summary>
        /// Sent in cents as Convert.ToInt32(TotalAmount * 100), which rounds half to even: 12.34
        /// gives 1234, 0.125 gives 12, and the default -0.1 gives -10, so callers set it before a
        /// sale starts.
        /// </summary>
        public decimal TotalAmount { get; set; } = -0.1M;
        /// <summary>
        /// Becomes true through ClearInput, which the first inventory response triggers via
        /// SetInventory; Test waits for it before starting a sale.
        /// </summary>
        public bool BeginDeposit { get; set; }
        public bool ReturnDeposit { get; set; }
        /// <summary>
        /// btnReturnDeposit checks it to choose between cancelling cash-in and cancelling the
        /// change operation.
        /// </summary>
        public bool FixSales { get; set; }
        /// <summary>
        /// Lets SetInventory run ClearInput once, on the first inventory response only.
        /// </summary>
        public bool appInitializing = true;
        /// <summary>
        /// Its token ends the inventory polling loop in StartChangeAsync; startFixSales and
        /// btnReturnDeposit cancel it, and StartChangeAsync replaces it with a fresh one after each
        /// change response.
        /// </summary>
        CancellationTokenSource cts = new CancellationTokenSource();

        public Action<string> Log { get; set; }
        /// <summary>
        /// Receives the result code and the receipt or error text at the end of every change
        /// operation.
        /// </summary>
        public Action<ChangeOperationResultCode, string> ChangeOperationCompleted { get; set; }


        /// <summary>
        /// Console driver: it subscribes to events, then starts a background task that polls
        /// BeginDeposit once a second and calls SetItem once the first inventory response has set
        /// it.
        /// </summary>
        public async void Test()
        {
            this.Init();
            this.监听事件();
            var task = Task.Run(async () =>
            {
                do
                {
                    await Task.Delay(TimeSpan.FromSeconds(1));
                } while (!BeginDeposit);
                SetItem();
            });

            // Typing "0" on the first line cancels the deposit through btnReturnDeposit; the
            // second line is read and discarded.
            var key = Console.ReadLine();
            if (key == "0")
            {
                this.btnReturnDeposit();
            }
            key = Console.ReadLine();

            // As an async void method, Test returns to its caller at its first await, so this
            // delay holds nobody but the method itself.
            await Task.Delay(TimeSpan.FromMinutes(5));
        }

        /// <summary>
        /// exclusionProcessing(true) turns all three flags on, then two are cleared, leaving only
        /// BeginDeposit true as the idle state ready for a new sale.
        /// </summary>
        void ClearInput()
        {
            exclusionProcessing(true);
            this.FixSales = false;
            this.ReturnDeposit = false;
            this.BeginDeposit = true;
        }

        /// <summary>
        /// Reset and beginDeposit call this with false before their request, and ClearInput later
        /// restores the flags.
        /// </summary>
        void exclusionProcessing(bool enabled)
        {
            this.BeginDeposit = enabled;
            this.ReturnDeposit = enabled;
            this.FixSales = enabled;
        }

        /// <summary>
        /// Called every 500 ms by StartChangeAsync's loop and after each finished or cancelled
        /// operation; every response, successful or not, ends in SetInventory.
        /// </summary>
        private async void UpdateInventory()
        {
            var request =
                new InventoryRequest
                {
                    Id = GetId(),
                    SeqNo = GetSequenceNumber(),
                    Option = 0
                };
            // Action
            InventoryResponse response = await fccOperator.GetInventoryAsync(request);
            InventoryOperationCompletedEventHandler(response);
        }


        /// <summary>
        /// Adds fv * Piece for each denomination to the caller's amount and appends a text line per
        /// entry; fv 500 with Piece 2 adds 1000 and gives "5.00Euro 2 Pieces, ". A manual value of
        /// 250 adds 250 and "Manual Input 2.50Euro, ". Returns "Nothing" with amount unchanged when
        /// dnm is null and manual is zero or less, but an empty non-null list gives an empty
        /// string.
        /// </summary>
        string getDetailDenom(List<Denomination> dnm, ref long amount, int manual)
        {
            int i = 0; string str = "";

            if (dnm != null || manual > 0)
            {
                if (dnm != null)
                {
                    for (i = 0; i < dnm.Count; i++)
                    {
                        amount += dnm[i].fv * dnm[i].Piece;
                        str += string.Format("\n  {0:f2}", dnm[i].fv / 100.0) + "Euro " + dnm[i].Piece.ToString() + " Pieces, ";
                    }
                }
                if (manual > 0)
                {
                    amount += manual;
                    str += string.Format("\n  Manual Input {0:f2}", manual / 100.0) + "Euro, ";
                }
            }
            else
            {
                str = "Nothing";
            }

            return str;
        }

        public void SetDeposit(string text)
        {
        }

        public void SetGuidance(string text)
        {
        }

        public void SetStatus(int i, string text)
        {
        }

        /// <summary>
        /// The index is the status code itself, so order matters: 3 is DEPOSIT WAIT, 4 is DEPOSIT
        /// COUNTING, 26 to 29 give empty text and 30 gives AUTORECOVERY. Only the upper bound is
        /// checked; 31 or more gives "Unknown".
        /// </summary>
        public string GetStatusString(int st)
        {
            string[] Status =
                {
                        "INIT", 
                        "IDLE", 
                        "CHANGE", 
                        "DEPOSIT WAIT", 
                        "DEPOSIT COUNTING",
                        "DISPENSE", 
                        "WAIT REMOVING REJECTS", 
                        "WAIT REMOVING DISPENSE", 
                        "RESET", 
                        "DEPOSIT CANCEL",
                        "CALCULATING AMOUNT", 
                        "CASH IN CANCEL", 
                        "COLLECTING", 
                        "ERROR", 
                        "DOWNLOADING FARMWARE",
                        "READING LOGS", 
                        "WAIT REFILL", 
                        "CALCULATING REFILL AMOUNT", 
                        "UNLOCK", 
                        "INVENTORY_WAIT",
                        "FIX_DEPOSITAMOUNT", 
                        "FIX_DISPENSEAMOUNT", 
                        "DISPENSE_WAIT", 
                        "CHANGECANCEL_WAIT", 
                        "COUNTED_CATEGORY",
                        "WAITING_DEPOSIT_END", 
                        "", 
                        "", 
                        "",
                        "", 
                        "AUTORECOVERY"
                    };
            if (Status.Length > st) return Status[st];
            return "Unknown";
        }

        /// <summary>
        /// Maps FccConst status constants to their names; any other id gives "Unknown:" followed by
        /// the number, for example "Unknown:99".
        /// </summary>
        public string GetDeviceStatusIDString(int id)
        {
            string status;
            switch (id)
            {
                case STATUS_INTERNAL_ERROR: status = "STATUS_INTERNAL_ERROR"; break;
                case STATUS_IDLE: status = "STATUS_IDLE"; break;
                case STATUS_COUNTING: status = "STATUS_COUNTING"; break;
                case STATUS_USING_OWN: status = "STATUS_USING_OWN"; break;
                case STATUS_BUSY: status = "STATUS_BUSY"; break;
                case STATUS_ERROR: status = "STATUS_ERROR"; break;
                case STATUS_ERROR_COMMUNICATION: status = "STATUS_ERROR_COMMUNICATION"; break;
                case STATUS_DLL_INITIALIZE_BUSY: status = "STATUS_DLL_INITIALIZE_BUSY"; break;
                default: status = "Unknown:" + id.ToString(); break;
            }
            return status;
        }

        /// <summary>
        /// Maps FccConst device position constants to short names for the status line; unmatched
        /// ids produce "Unknown:" plus the id.
        /// </summary>
        public string GetDevicePositionIDString(int id)
        {
            string status;
            switch (id)
            {
                case DEVICE_ENTRANCE: status = "ENTRANCE"; break;
                case DEVICE_EXIT: status = "EXIT"; break;
                case DEVICE_CPS1_COUNTER: status = "CPS1_COUNTER"; break;
                case DEVICE_CPS2_COUNTER: status = "CPS2_COUNTER"; break;
                case DEVICE_CPS3_COUNTER: status = "CPS3_COUNTER"; break;
                case DEVICE_CPS4_COUNTER: status = "CPS4_COUNTER"; break;
                case DEVICE_CPS5_COUNTER: status = "CPS5_COUNTER"; break;
                case DEVICE_CPS6_COUNTER: status = "CPS6_COUNTER"; break;
                case DEVICE_CPS7_COUNTER: status = "CPS7_COUNTER"; break;
                case DEVICE_CPS8_COUNTER: status = "CPS8_COUNTER"; break;
                case DEVICE_CONTAINER_C1_COUNTER: status = "CONTAINER_C1_COUNTER"; break;
                case DEVICE_CONTAINER_C2_COUNTER: status = "CONTAINER_C2_COUNTER"; break;
                case DEVICE_CONTAINER_C3_COUNTER: status = "CONTAINER_C3_COUNTER"; break;
                case DEVICE_CONTAINER_C4A_COUNTER: status = "CONTAINER_C4A_COUNTER"; break;
                case DEVICE_CONTAINER_C4B_COUNTER: status = "CONTAINER_C4B_COUNTER"; break;
                case DEVICE_CPS1_C3_COUNTER: status = "CPS1_C3_COUNTER"; break;
                case DEVICE_CPS2_C3_COUNTER: status = "CPS2_C3_COUNTER"; break;
                case DEVICE_CPS3_C3_COUNTER: status = "CPS3_C3_COUNTER"; break;
                case DEVICE_CAPTUREBIN_COUNTER: status = "CAPTUREBIN_COUNTER"; break;
                case DEVICE_CONTAINER_FIT_COUNTER: status = "CONTAINER_FIT_COUNTER"; break;
                case DEVICE_COLLECTION_BOX: status = "COLLECTION_BOX"; break;
                default: status = "Unknown:" + id.ToString(); break;
            }
            return status;
        }

        public void ShowRecoveryScreen(string text, string text2)
        {
        }

        public void SetWarningLabel(int proc, string devid, string fv)
        {
        }


        /// <summary>
        /// Runs on every inventory response, including failed ones; on the first response it flips
        /// appInitializing and calls ClearInput, which sets BeginDeposit and releases Test's wait
        /// loop.
        /// </summary>
        public void SetInventory(InventoryResponse response)
        {
            if (appInitializing)    //Initialize
            {
                appInitializing = false;
                ClearInput();
            }

            if (response.result == FccOperator.RESULT_SUCCESS)
            {
                Console.WriteLine("Brue Box 服务库存操作已完成. BrueBoxService InventoryOperation Completed");

                if (response.Cash != null)
                {
                }
            }
        }

        /// <summary>
        /// Timeouts are configured in minutes and sent in milliseconds: a ChangeTimeout of 3
        /// becomes 180000.
        /// </summary>
        public void Init()
        {
            this.fccOperator = new FccOperator(Settings.FCCService);
            fccOperator.SetChangeTimeout(Settings.ChangeTimeout * 60 * 1000);
            fccOperator.SetTimeout(Settings.Timeout * 60 * 1000);

            if (!string.IsNullOrWhiteSpace(Settings.DestinationAddress))
            {
                // The listener opens on AcceptPort before the registration request names that port
                // as the event target.
                FccEventControler.Instance.Listen(Settings.AcceptPort);

                RegisterEventRequest request =
                    new RegisterEventRequest
                    {
                        Id = GetId(),
                        SeqNo = GetSequenceNumber(),
                        Url = Settings.DestinationAddress,
                        Port = Settings.AcceptPort
                    };
                fccOperator.RegisterEvent(request);
            }
            // Starts the status cycle in GetStatusCompletedEventHandler, which keeps polling until
            // the device reports code 1.
            GetStatus();

            // Runs last, so Log must be set before Init for the printer to receive it.
            printer.Log = this.Log;
        }

        public void 监听事件()
        {
            // Each call adds another set of handlers, so calling it twice makes every event run
            // twice.
            seqNumber = 0;

            FccEventControler.Instance.Received_StatusChangeEvent += new Action<StatusChangeEvent>((ev) =>
            {
                StatusChangeEventHandler(ev);
            });
            FccEventControler.Instance.Received_eventWaitForRemoving += new Action<int, eventWaitForRemoving>((devid, ev) =>
            {
                eventWaitForRemovingHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventRemoved += new Action<int, eventRemoved>((devid, ev) =>
            {
                eventRemovedHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventStatusChange += new Action<int, eventStatusChange>((devid, ev) =>
            {
                eventStatusChangeHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventEmpty += new Action<int, eventEmpty>((devid, ev) =>
            {
                eventEmptyHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventLow += new Action<int, eventLow>((devid, ev) =>
            {
                eventLowHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventExist += new Action<int, eventExist>((devid, ev) =>
            {
                eventExistHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventHigh += new Action<int, eventHigh>((devid, ev) =>
            {
                eventHighHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventFull += new Action<int, eventFull>((devid, ev) =>
            {
                eventFullHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventMissing += new Action<int, eventMissing>((devid, ev) =>
            {
                eventMissingHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventDepositCountChange += new Action<int, eventDepositCountChange>((devid, ev) =>
            {
                eventDepositCountChangeHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventReplenishCountChange += new Action<int, eventReplenishCountChange>((devid, ev) =>
            {
                eventReplenishCountChangeHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventError += new Action<int, eventError>((devid, ev) =>
            {
                eventErrorHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventCassetteInserted += new Action<int, eventCassetteInserted>((devid, ev) =>
            {
                eventCassetteInsertedHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventDownloadProgress += new Action<int, eventDownloadProgress>((devid, ev) =>
            {
                eventDownloadProgressHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventLogreadProgress += new Action<int, eventLogreadProgress>((devid, ev) =>
            {
                eventLogreadProgressHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventRequireVerifyDenomination += new Action<int, eventRequireVerifyDenomination>((devid, ev) =>
            {
                eventRequireVerifyDenominationHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventRequireVerifyCollectionContainer += new Action<int, eventRequireVerifyCollectionContainer>((devid, ev) =>
            {
                eventRequireVerifyCollectionContainerHandler(ev, devid);
            });
            // This event carries no payload, so the handler receives null and does not read it, as
            // with the two other payload-free events below.
            FccEventControler.Instance.Received_eventRequireVerifyMixStacker += new Action<int>((devid) =>
            {
                eventRequireVerifyMixStackerHandler(null, devid);
            });
            FccEventControler.Instance.Received_eventExactDenomination += new Action<int>((devid) =>
            {
                eventExactDenominationHandler(null, devid);
            });
            FccEventControler.Instance.Received_eventExactCollectionContainer += new Action<int, eventExactCollectionContainer>((devid, ev) =>
            {
                eventExactCollectionContainerHandler(ev, devid);
            });
            FccEventControler.Instance.Received_eventExactMixStacker += new Action<int>((devid) =>
            {
                eventExactMixStackerHandler(null, devid);
            });
            // Status and inventory responses pushed as events go to the same handlers as the
            // responses to this class's own requests.
            FccEventControler.Instance.Received_StatusResponse += new Action<StatusResponse>((ev) =>
            {
                GetStatusCompletedEventHandler(ev);
            });
            FccEventControler.Instance.Received_InventoryResponse += new Action<InventoryResponse>((ev) =>
            {
                InventoryOperationCompletedEventHandler(ev);
            });
        }


        /// <summary>
        /// Completes through GetStatusCompletedEventHandler, which may call GetStatus again,
        /// forming the retry loop.
        /// </summary>
        private async void GetStatus()
        {
            var request =
                new StatusRequest
                {
                    Id = GetId(),
                    SeqNo = GetSequenceNumber(),
                    Option = 0
                };
            // Action
            StatusResponse response = await fccOperator.GetStatusAsync(request);
            GetStatusCompletedEventHandler(response);
        }

        /// <summary>
        /// Flags are cleared before the request, and ResetOperationCompletedEventHandler restores
        /// them through ClearInput whatever the result.
        /// </summary>
        public async void Reset()
        {
            var request =
                new ResetRequest
                {
                    Id = GetId(),
                    SeqNo = GetSequenceNumber()
                };
            // Action
            this.exclusionProcessing(false); 
            ResetResponse response = await fccOperator.ResetAsync(request);
            ResetOperationCompletedEventHandler(response);
        }

        public async void PowerControlOperation(int type, string message)
        {
            // The type argument becomes the request Option.
            var request =
                new PowerControlRequest
                {
                    Id = GetId(),
                    SeqNo = GetSequenceNumber(),
                    Option = type
                };
            // Action
            PowerControlResponse response = await fccOperator.PowerControlAsync(request);
            PowerControlOperationCompletedEventHandler(response);
        }

        /// <summary>
        /// A negative result shows the error text; the success branch does nothing further.
        /// </summary>
        private void PowerControlOperationCompletedEventHandler(PowerControlResponse response)
        {
            if (response.result < FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"PowerControlOperationCompletedEventHandler Error.\nMsg={response.ErrorMessage}");
            }

            if (response.result == FccOperator.RESULT_SUCCESS)
            {
            }
        }
        /// <summary>
        /// First step of a sale; the amount is the same cent value later sent with the change
        /// request.
        /// </summary>
        public async void SetItem()
        {
            var request =
                new RefreshSalesTotalRequest
                {
                    Id = GetId(),
                    SeqNo = GetSequenceNumber(),
                    Amount = Convert.ToInt32(TotalAmount * 100)
                };
            // Action
            RefreshSalesTotalResponse response = await fccOperator.RefreshSalesTotalAsync(request);
            RefreshSalesTotalOperationCompletedEventHandler(response);
        }
        /// <summary>
        /// A negative result shows two message boxes, since it also fails the non-success check;
        /// beginDeposit runs whatever the result.
        /// </summary>
        private void RefreshSalesTotalOperationCompletedEventHandler(RefreshSalesTotalResponse response)
        {
            if (response.result < FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"RefreshSalesTotalOperationCompletedEventHandler Error.\n刷新销售总额操作已完成事件处理程序错误。\nMsg={response.ErrorMessage}");
            }

            if (response.result != FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"刷新销售总额无法实现.Refresh SalesTotal could not be achieved.");
            }

            beginDeposit();
        }
        // 点投入/取消投入一步一步走
        private async void beginDeposit()
        {
            // Second step of a sale: all flags are off while the cash-in request is pending, and
            // the completion handler decides whether change starts.
            var request =
                new StartCashinRequest
                {
                    Id = GetId(),
                    SeqNo = GetSequenceNumber()
                };
            // Action
            this.exclusionProcessing(false);
            StartCashinResponse response = await fccOperator.StartCashinAsync(request);
            StartCashinOperationCompletedEventHandler(response);
        }
        /// <summary>
        /// Only a successful start prints the header and total and moves on to the change request;
        /// any other result stops the chain with the flags still cleared.
        /// </summary>
        private void StartCashinOperationCompletedEventHandler(StartCashinResponse response)
        {
            if (response.result < FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"启动 Cashin 操作完成事件处理程序错误.\nStartCashinOperationCompletedEventHandler Error.\nMsg={response.ErrorMessage}");
            }

            if (response.result != FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"启动 Cashin 失败.\nStart Cashin failed.");
            }
            else
            {
                printer.PrintHeader();
                printer.PrintTotal(this.TotalAmount);

                // FixSales is set here but startFixSales clears it right away, so btnReturnDeposit
                // takes the change-cancel path once change has started.
                this.ReturnDeposit = true;
                this.FixSales = true;
                
                this.startFixSales();
            }
        }
        /// <summary>
        /// Cancelling the current token ends any inventory loop left from the previous change
        /// before a new one can start.
        /// </summary>
        private void startFixSales()
        {
            cts.Cancel();
            this.FixSales = false;
            StartChangeAsync();
        }
        // 开启Change找零操作
        private async void StartChangeAsync()
        {
            // Awaits the whole change operation; the inventory loop starts only after its result
            // has been handled.
            var request =
                new ChangeRequest
                {
                    Id = GetId(),
                    SeqNo = GetSequenceNumber(),
                    Amount = Convert.ToInt32(TotalAmount * 100)
                };
            // Action
            ChangeResponse response = await fccOperator.ChangeAsync(request);
            ChangeOperationCompletedEventHandler(response);

            // 每隔 500 毫秒刷新库存
            cts = new CancellationTokenSource();
            // The check runs after each pass, so at least one inventory request is sent even if
            // the token is cancelled during the first delay; after that, one request goes out
            // every half second.
            do
            {
                await Task.Delay(500);
                this.UpdateInventory();
            } while (!cts.Token.IsCancellationRequested);
        }
        // 交易完成处理函数
        private void ChangeOperationCompletedEventHandler(ChangeResponse response)
        {
            // A negative result is shown and logged, then also reaches the final else branch,
            // which reports ERROR.
            string str = "";

            if (response.result < FccOperator.RESULT_SUCCESS)
            {
                str = $"ChangeOperationCompletedEventHandler Error.\n收款找钱操作完成事件处理程序 错误.\nMsg={response.ErrorMessage}";
                MessageBox.Show(str);
                Log?.Invoke(str);
            }

            if (response.result == FccOperator.RESULT_SUCCESS)
            {
                // The footer uses the amount from the response, and the receipt text becomes the
                // callback's message.
                str = printer.PrintFooter(true, response.Amount, response.Cash);
                ClearInput();
                this.UpdateInventory();
                ChangeOperationCompleted?.Invoke(ChangeOperationResultCode.SUCCESS, str);
            }
            else if (response.result == 1)
            {
                // Result 1 prints a cancel receipt, resets the flags and reports CANCEL.
                str = printer.PrintCancelCashin(response.Cash);
                ClearInput();
                this.UpdateInventory();
                ChangeOperationCompleted?.Invoke(ChangeOperationResultCode.CANCEL, str);
            }
            else if (response.result == 10 || response.result == 12 || response.result == 100)
            {
                // Results 10, 12 and 100 take this branch; Cash[0] is read as the deposit and
                // Cash[1] as the dispense, so the response must hold at least two entries.
                string strDeposit = "", strDispense = "";
                long depositAMT = 0, dispenseAMT = 0;

                strDeposit = getDetailDenom(response.Cash[0].Denomination, ref depositAMT, response.ManualDeposit);
                strDispense = getDetailDenom(response.Cash[1].Denomination, ref dispenseAMT, 0);
                
                // Shortfall in cents: 2000 inserted, an Amount of 1250 and 500 dispensed leave
                // 250, shown as "2.50" to collect at the desk.
                long DiffAMT = depositAMT - response.Amount - dispenseAMT;
                if (DiffAMT > 0)
                {
                    str = 
                        "由于找钱硬币不足，收款机无法找零.\n放入金额为 " + strDeposit + "\n找钱金额为 " + strDispense
                        + "\n请到在客服处取款 " + string.Format("{0:f2}", DiffAMT / 100.0) + ",给您带来的不便,敬请原谅"
                        + "\n\nCash Changer could not pay changes because of insufficient inventory.\nInserted Amount is " + strDeposit
                        + "\nDispensed Amount is " + strDispense + "\nTake change " + string.Format("{0:f2}", DiffAMT / 100.0) + " at the customer desk.";
               
                    MessageBox.Show(str);
                }

                // The footer gets DiffAMT even when it is zero or negative and no message box was
                // shown.
                str = printer.PrintFooter(false, DiffAMT, response.Cash);
                ClearInput();
                this.UpdateInventory();
                ChangeOperationCompleted?.Invoke(ChangeOperationResultCode.ALARMA, str);
            }
            else if (response.result == 10086)
            {
                // No Cash is passed, so the cancel handler prints nothing; the receipt is printed
                // on the next line and ClearInput runs in that handler only on a successful
                // cancel.
                CancelChangeOperation(true);
                str = printer.PrintCancelCashin(response.Cash);
                ChangeOperationCompleted?.Invoke(ChangeOperationResultCode.TIMEOUT, str);
            }
            else
            {
                str = "Change Operation failed. " + response.result;
                MessageBox.Show(str);
                
                // Only ReturnDeposit is cleared here, and no ClearInput runs, so BeginDeposit and
                // FixSales keep their current values.
                ReturnDeposit = false;
                ChangeOperationCompleted?.Invoke(ChangeOperationResultCode.ERROR, str);
            }
        }

        // 取消投入
        public void btnReturnDeposit()
        {
            // Cancelling the token stops the inventory loop; FixSales still true means cash-in was
            // accepted but change had not started, so cash-in is cancelled, otherwise the change
            // operation is.
            cts.Cancel();
            this.ReturnDeposit = false;

            if (this.FixSales)
            {
                this.FixSales = false;
                CancelCashIn();
            }
            else
            {
                this.CancelChangeOperation(false);
            }
        }

        // Cashin取消操作
        private async void CancelCashIn()
        {
            // Completes in CashinCancelOperationCompletedEventHandler, which decides whether the
            // flags are reset.
            var request =
                new CashinCancelRequest
                {
                    Id = GetId(),
                    SeqNo = GetSequenceNumber()
                };
            // Action
            CashinCancelResponse response = await fccOperator.CashinCancelAsync(request);
            CashinCancelOperationCompletedEventHandler(response);
        }
        /// <summary>
        /// Result 11 only shows a message and leaves the flags as they are; success or 9 prints a
        /// cancel receipt and refreshes inventory, any other result shows a failure, and both of
        /// these paths end in ClearInput.
        /// </summary>
        private void CashinCancelOperationCompletedEventHandler(CashinCancelResponse response)
        {
            if (response.result < FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"Cashin 取消操作完成事件处理程序 错误.\nCashinCancelOperationCompletedEventHandler Error.\nMsg={response.ErrorMessage}");
            }

            if(response.result == 11)
            {
                MessageBox.Show($"取消 现金除外.\nCancel Cashin excluded.");
            }
            else
            {
                if (response.result == FccOperator.RESULT_SUCCESS || response.result == 9)
                {
                    printer.PrintCancelCashin(response.Cash);
                    UpdateInventory();
                }
                else
                {
                    MessageBox.Show($"取消兑现失败.\nCancel Cashin failed.");
                }
                ClearInput();
            }
        }

        // 取消变更操作
        private async void CancelChangeOperation(bool isTimeOut = false, CashList Cash = null)
        {
            // isTimeOut and Cash are passed unchanged to the completion handler, which uses them
            // only when the cancel succeeds.
            var request =
                new ChangeCancelRequest
                {
                    Id = GetId(),
                    SeqNo = GetSequenceNumber()
                };
            // Action
            ChangeCancelResponse response = await fccOperator.ChangeCancelAsync(request);
            ChangeCancelOperationCompletedEventHandler(response, isTimeOut, Cash);
        }
        /// <summary>
        /// Only a successful cancel with isTimeOut set resets the flags and refreshes inventory;
        /// the receipt prints only when Cash is non-null.
        /// </summary>
        private void ChangeCancelOperationCompletedEventHandler(ChangeCancelResponse response, bool isTimeOut = false, CashList Cash = null)
        {
            if (response.result < FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"更改取消操作完成事件处理程序 错误.\nChangeCancelOperationCompletedEventHandler Error.\nMsg={response.ErrorMessage}");
            }

            if (response.result != FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"无法更改取消.\nChange Cancel could not be achieved.");
            }
            else if (isTimeOut)
            {
                if (Cash != null) printer.PrintCancelCashin(Cash);
                ClearInput();
                this.UpdateInventory();
            }
        }

        // device 监听
        private void StatusChangeEventHandler(StatusChangeEvent ev)
        {
            // A null event is reported as a timeout and nothing else is updated.
            if (ev == null)
            {
                MessageBox.Show("StatusChangeEventHandler Timeout.");
                return;
            }
            var user = ev.User;
            switch (ev.Status)
            {
                case 3:
                case 4:
                    {
                        // The amount arrives in cents: 1550 becomes 15.50 and is passed on as
                        // "15.50".
                        double importfee = ev.Amount / 100.0;
                        this.SetDeposit(string.Format("{0:f2}", importfee));
                    }
                    break;
                default:
                    break;
            }
            // Runs for every status, using GetStatusString's table for the guidance text.
            this.SetGuidance(GetStatusString(ev.Status));
        }
        private void eventWaitForRemovingHandler(eventWaitForRemoving ev, int devid = 0)
        {
            // Position-based handlers below share this pattern: the position id is turned into its
            // name and joined to an event label for the device's status line.
            var position = this.GetDevicePositionIDString(ev.DevicePositionID);
            this.SetStatus(devid, "WaitForRemoving " + position);
        }
        private void eventRemovedHandler(eventRemoved ev, int devid = 0)
        {
            var position = this.GetDevicePositionIDString(ev.DevicePositionID);
            this.SetStatus(devid, "Removed " + position);
        }
        private void eventStatusChangeHandler(eventStatusChange ev, int devid = 0)
        {
            // Uses the device status table rather than the position table.
            var stchg = this.GetDeviceStatusIDString(ev.DeviceStatusID);
            this.SetStatus(devid, "StatusChange " + stchg);
        }
        private void eventEmptyHandler(eventEmpty ev, int devid = 0)
        {
            var position = this.GetDevicePositionIDString(ev.DevicePositionID);
            this.SetStatus(devid, "Empty " + position);

        }
        private void eventLowHandler(eventLow ev, int devid = 0)
        {
            var position = this.GetDevicePositionIDString(ev.DevicePositionID);
            this.SetStatus(devid, "Near Empty " + position);
        }
        private void eventExistHandler(eventExist ev, int devid = 0)
        {
            var position = this.GetDevicePositionIDString(ev.DevicePositionID);
            this.SetStatus(devid, "Exist " + position);
        }
        private void eventHighHandler(eventHigh ev, int devid = 0)
        {
            var position = this.GetDevicePositionIDString(ev.DevicePositionID);
            this.SetStatus(devid, "High " + position);

        }
        private void eventFullHandler(eventFull ev, int devid = 0)
        {
            var position = this.GetDevicePositionIDString(ev.DevicePositionID);
            this.SetStatus(devid, "Full " + position);
        }
        private void eventMissingHandler(eventMissing ev, int devid = 0)
        {
            var position = this.GetDevicePositionIDString(ev.DevicePositionID);
            this.SetStatus(devid, "Missing " + position);
        }
        private void eventDepositCountChangeHandler(eventDepositCountChange ev, int devid = 0)
        {
        }
        private void eventReplenishCountChangeHandler(eventReplenishCountChange ev, int devid = 0)
        {
        }
        /// <summary>
        /// ErrorCode is a decimal string; int.Parse throws FormatException if it is not numeric.
        /// The value is shown in hex padded to four digits: "255" gives "FF" and then "00FF".
        /// </summary>
        private void eventErrorHandler(eventError ev, int devid = 0)
        {
            this.SetStatus(devid, "Error " + ev.ErrorCode);
            var hexStr = int.Parse(ev.ErrorCode).ToString("X");
            // Codes with more than four hex digits make padCount negative, so the loop is skipped
            // and the text is not cut.
            int padCount = 4 - hexStr.Length;
            for (int j = 1; j <= padCount; j++)
            {
                hexStr = "0" + hexStr;
            }
            if (!string.IsNullOrEmpty(ev.RecoveryURL))
            {
                this.ShowRecoveryScreen(hexStr, ev.RecoveryURL);
            }
        }
        private void eventCassetteInsertedHandler(eventCassetteInserted ev, int devid = 0)
        {
            // A null event still produces a status line, just without a serial number.
            if (ev != null)
                this.SetStatus(devid, "CassetteInserted " + ev.SerialNo);
            else
                this.SetStatus(devid, "CassetteInserted");
        }
        private void eventDownloadProgressHandler(eventDownloadProgress ev, int devid = 0)
        {
        }
        private void eventLogreadProgressHandler(eventLogreadProgress ev, int devid = 0)
        {
        }
        /// <summary>
        /// Reads only the first Cash entry; First() throws InvalidOperationException when the list
        /// is empty.
        /// </summary>
        private void eventRequireVerifyDenominationHandler(eventRequireVerifyDenomination ev, int devid = 0)
        {
            int i = 0;
            List<Denomination> dnm = ev.Cash.First().Denomination;

            // A general warning with code 3 goes out first, then one warning with code 1 per
            // denomination, giving its device id and face value as text.
            this.SetWarningLabel(3, "", "");
            for (i = 0; i <= dnm.Count - 1; i++)
            {
                Denomination d = null;
                string f = null, d1 = null;
                d = dnm[i];
                f = d.fv.ToString();
                d1 = d.devid.ToString();
                this.SetWarningLabel(1, d1, f);
            }
        }
        /// <summary>
        /// The handlers below each pass a fixed warning code with empty device and face-value text.
        /// </summary>
        private void eventRequireVerifyCollectionContainerHandler(eventRequireVerifyCollectionContainer ev, int devid = 0)
        {
            this.SetWarningLabel(2, "", "");
        }
        private void eventRequireVerifyMixStackerHandler(eventRequireVerifyMixStacker ev, int devid = 0)
        {
            this.SetWarningLabel(5, "", "");
        }
        private void eventExactDenominationHandler(eventExactDenomination ev, int devid = 0)
        {
            this.SetWarningLabel(3, "", "");
        }
        private void eventExactCollectionContainerHandler(eventExactCollectionContainer ev, int devid = 0)
        {
            this.SetWarningLabel(4, "", "");
        }
        private void eventExactMixStackerHandler(eventExactMixStacker ev, int devid = 0)
        {
            this.SetWarningLabel(6, "", "");
        }

        /// <summary>
        /// Code 1 marks the device ready and loads inventory; codes 0 and 8 wait a second and poll
        /// again; any other code sends a reset and then polls again. A failed request also retries
        /// after a second, so the loop does not end until code 1 arrives.
        /// </summary>
        private async void GetStatusCompletedEventHandler(StatusResponse response)
        {
            if (response.result < FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"获取状态完成事件处理程序错误.\nGetStatusCompletedEventHandler Error.\nMsg={response.ErrorMessage}");
            }

            if (response.result == FccOperator.RESULT_SUCCESS)
            {
                this.SetGuidance("Connected");

                if (response.Status.Code == 1)
                {
                    this.SetGuidance("Ready");
                    this.UpdateInventory();
                }
                else if(response.Status.Code == 0 || response.Status.Code == 8)
                {
                    // Thread.Sleep blocks the calling thread for the whole second instead of
                    // yielding.
                    System.Threading.Thread.Sleep(1000);
                    GetStatus();
                }
                else
                {
                    // This reset uses the fixed Id "Initial Reset" and does not clear the flags
                    // beforehand as Reset does.
                    var request =
                        new ResetRequest
                        {
                            Id = "Initial Reset",
                            SeqNo = GetSequenceNumber()
                        };

                    System.Threading.Thread.Sleep(1000);
                    ResetResponse resetResponse = await fccOperator.ResetAsync(request);
                    this.ResetOperationCompletedEventHandler(resetResponse);

                    GetStatus();
                }
            }
            else
            {
                System.Threading.Thread.Sleep(1000);
                GetStatus();
            }
        }

        /// <summary>
        /// SetInventory runs even after an error, so the first response completes initialization
        /// whatever its result.
        /// </summary>
        private void InventoryOperationCompletedEventHandler(InventoryResponse response)
        {
            if (response.result < FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"库存操作完成事件处理程序错误。\nInventoryOperationCompletedEventHandler Error.\nMsg={response.ErrorMessage}");
            }

            SetInventory(response);
        }

        /// <summary>
        /// ClearInput runs whatever the result, so after any reset attempt the class returns to the
        /// state where only BeginDeposit is true.
        /// </summary>
        public void ResetOperationCompletedEventHandler(ResetResponse response)
        {
            if (response.result < FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"ResetOperationCompletedEventHandler Error.重置操作完成事件处理程序错误。\nMsg={response.ErrorMessage}");
            }

            if (response.result != FccOperator.RESULT_SUCCESS)
            {
                MessageBox.Show($"Reset could not be achieved.无法重置。");
            }
            this.ClearInput();
        }
    }
}
