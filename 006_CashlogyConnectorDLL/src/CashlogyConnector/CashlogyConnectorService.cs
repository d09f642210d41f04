/*
 * Wraps a Cashlogy cash machine object as a bindable service. The constructor creates the device
 * in the background and binds Prism DelegateCommands that forward to device calls, writing each
 * reply to FootInfo. The collect, add-money and change flows run as numbered steps through string
 * overloads. Those overloads stop the once-per-second polling loop that OnStart runs, call the int
 * overload, then may restart the loop. Each tick picks a query method from the IsMoneyAdding,
 * IsMoneyChangeing and IsPaying flags. IsNointerfaceRefreshBusy keeps queries from overlapping,
 * and OnPaySuccessfulEvent reports how payments and refunds end.
 */
using CashlogyConnectorDLL;

using GalaSoft.MvvmLight.Command;

using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Threading;
using System.Threading.Tasks;
using Prism.Commands;
namespace CashlogyConnector
{
    /// <summary>
    /// CashlogyConnectorService
    /// 拓展CashlogyConnector服务
    /// </summary>
    public class CashlogyConnectorService : BaseService<List<string>> , IDisposable
    {
        /// <summary>
        /// 收银机
        /// </summary>
        public CashlogyConnectorDLL.Cashlogy Cashtor;

        /// <summary>
        /// Backing fields for the bound strings. Moneypay is the amount that 收钱 falls back to when
        /// its argument is not numeric. Moneytotal is filled by 核查总现金Command.
        /// </summary>
        private string moneypay = null;
        private string moneyadd = null;
        private string moneyback = null;
        private string moneybackInfo = null;
        private string moneytotal = null;
        /// <summary>
        /// 初始化连接
        /// </summary>
        public DelegateCommand 初始化连接Command { get; set; }

        /// <summary>
        /// 断开机器命令绑定
        /// </summary>
        public DelegateCommand 断开机器Command { get; set; }

        /// <summary>
        /// 收钱
        /// </summary>
        public DelegateCommand<string> 收钱Command { get; set; }

        /// <summary>
        /// 加钱
        /// </summary>
        public DelegateCommand<string> 加钱Command { get; set; }

        /// <summary>
        /// 退款
        /// </summary>
        public DelegateCommand<string> 退款Command { get; set; }

        /// <summary>
        /// 核查总现金
        /// </summary>
        public DelegateCommand 核查总现金Command { get; set; }

        /// <summary>
        /// 相对统计报表
        /// </summary>
        public DelegateCommand 相对统计报表Command { get; set; }


        /// <summary>
        /// 每天查询保养状态
        /// </summary>
        public DelegateCommand 每天查询保养状态Command { get; set; }

        /// <summary>
        /// 全部日志
        /// </summary>
        public DelegateCommand 全部日志Command { get; set; }

        /// <summary>
        /// 交班结算
        /// </summary>
        public DelegateCommand 交班结算Command { get; set; }

        /// <summary>
        /// 取钱回款
        /// </summary>
        public DelegateCommand 取钱回款Command { get; set; }

        /// <summary>
        /// 清空机器钱箱
        /// </summary>
        public DelegateCommand 清空机器钱箱Command { get; set; }

        /// <summary>
        /// 付款
        /// </summary>
        public DelegateCommand<string> 付款Command { get; set; }

        /// <summary>
        /// 换钱
        /// </summary>
        public DelegateCommand<string> 换钱Command { get; set; }

        /// <summary>
        /// 退钱到钱箱
        /// </summary>
        public DelegateCommand<string> 退钱到钱箱Command { get; set; }

        /// <summary>
        /// 厂商后台
        /// </summary>
        public DelegateCommand 后台Command { get; set; }

        /// <summary>
        /// 管理员后台
        /// </summary>
        public DelegateCommand 管理员后台Command { get; set; }

        /// <summary>
        /// 复位
        /// </summary>
        public DelegateCommand 复位Command { get; set; }

        /// <summary>
        /// 保养机器
        /// </summary>
        public DelegateCommand 保养机器Command { get; set; }

        /// <summary>
        /// 全部类型货币总金额
        /// </summary>
        public DelegateCommand 全部类型货币总金额Command { get; set; }

        /// <summary>
        /// 全部类型货币总金额
        /// </summary>
        public DelegateCommand 全部类型货币总金额IICommand { get; set; }

        /// <summary>
        /// 检查货币数量
        /// </summary>
        public DelegateCommand<int> 检查货币数量Command { get; set; }

        /// <summary>
        /// 执行命令
        /// </summary>
        public DelegateCommand<string> 执行命令Command { get; set; }

        /// <summary>
        /// 取走纸币中转箱
        /// </summary>
        public DelegateCommand 取走纸币中转箱Command { get; set; }

        /// <summary>
        /// 显示错误
        /// </summary>
        public DelegateCommand 显示错误Command { get; set; }

        /// <summary>
        /// 显示所有错误
        /// </summary>
        public DelegateCommand 显示错误全部错误Command { get; set; }


        /// <summary>
        /// 显示一分钟内错误
        /// </summary>
        public DelegateCommand 显示错误一分钟内错误Command { get; set; }

        /// <summary> 确认付款金额 </summary>
        public string Moneypay {
            get { return moneypay; }
            // Every property here assigns through the base class SetProperty, so the bound views
            // can see the change.
            set { this.SetProperty(ref moneypay, value); }
        }

        /// <summary> 加钱数量 </summary>
        public string Moneyadd {
            get { return moneyadd; }
            set { this.SetProperty(ref moneyadd, value); }
        }

        /// <summary> 退款数量 </summary>
        public string Moneyback {
            get { return moneyback; }
            set { this.SetProperty(ref moneyback, value); }
        }

        /// <summary> 退款信息 </summary>
        public string MoneybackInfo {
            get { return moneybackInfo; }
            set { this.SetProperty(ref moneybackInfo, value); }
        }

        /// <summary> 总现金数量 </summary>
        public string Moneytotal {
            get { return moneytotal; }
            set { this.SetProperty(ref moneytotal, value); }
        }


        /// <summary>
        /// Set true by 收钱金额查询, 加钱金额查询 and 换钱金额查询 while they await the "#Q#" reply, and cleared
        /// afterwards. The query methods return early while it is set, and step 2 of 收钱II waits
        /// until it clears.
        /// </summary>
        private bool isNointerfaceRefreshBusy = false;
        /// <summary> 无界面的业务下正在刷新 </summary>
        public bool IsNointerfaceRefreshBusy {
            get { return isNointerfaceRefreshBusy; }
            set
            {
                this.SetProperty( ref isNointerfaceRefreshBusy , value );
            }
        }

        private bool isCashtorBusy = false;
        /// <summary> 收银机内部正在动作 </summary>
        public bool IsCashtorBusy {
            get { return isCashtorBusy; }
            set
            {
                this.SetProperty( ref isCashtorBusy , value );
            }
        }

        /// <summary>
        /// The amount due, as a decimal string in whole currency units. 自动收钱II sets it. 收钱II(int)
        /// and the collect queries read it. It is reset to null after a successful settlement, so
        /// each new payment needs a fresh amount.
        /// </summary>
        private string moneypayII = null;
        /// <summary> 应收款 </summary>
        public string MoneypayII {
            get { return moneypayII; }
            set { this.SetProperty(ref moneypayII, value); }
        }

        /// <summary>
        /// Backs OrderTotal. It is 0 while a payment is running or after one is cancelled, holds
        /// the due amount after settlement, and holds the negative total after a refund in 自动收钱II.
        /// </summary>
        private decimal moneypayIILast = 0;
        /// <summary> 刷新不点击的情况下记录金额 </summary>
        public decimal OrderTotal {
            get { return moneypayIILast; }
            set {
                this.SetProperty( ref moneypayIILast , value );
            }
        }

        /// <summary>
        /// The amount inserted so far. The query methods first store the raw device reply here,
        /// then overwrite it with the value divided by 100 and formatted N2. Step 1 and step 2 of
        /// 收钱II parse it back with Convert.ToDecimal.
        /// </summary>
        private string moneypayIIin = null;
        /// <summary> 已收款 </summary>
        public string MoneypayIIin {
            get { return moneypayIIin; }
            set { this.SetProperty(ref moneypayIIin, value); }
        }

        /// <summary>
        /// Backs OrderPaid. It is 0 at the start or cancel of a payment and holds the received
        /// amount after settlement. 自动收钱II sets it to the negative refund total.
        /// </summary>
        private decimal moneypayIIinLast = 0;
        /// <summary> 刷新不点击的情况下记录金额 </summary>
        public decimal OrderPaid {
            get { return moneypayIIinLast; }
            set {
                this.SetProperty( ref moneypayIIinLast , value );
            }
        }

        /// <summary>
        /// Live payment text shown to the user. It is rebuilt on every collect query and at each
        /// step of 收钱II.
        /// </summary>
        private string moneypayIIinfo = "Listo!";
        /// <summary> 应收款信息 </summary>
        public string MoneypayIIinfo {
            get { return moneypayIIinfo; }
            set { this.SetProperty(ref moneypayIIinfo, value); }
        }

        /// <summary>
        /// Holds the final payment message. After auto settlement the polling loop copies
        /// MoneypayIIinfo here, and df clears the live text 5 s later, so this copy is what remains
        /// on screen.
        /// </summary>
        private string moneypayIILastinfo = "Listo!";
        /// <summary> 应收款信息 </summary>
        public string MoneypayIILastinfo
        {
            get { return moneypayIILastinfo; }
            set { this.SetProperty(ref moneypayIILastinfo, value); }
        }

        /// <summary>
        /// True from step 0 of 收钱II until it settles or is cancelled. While true, each polling tick
        /// calls 收钱金额查询, unless an add or change flow has priority.
        /// </summary>
        private bool isPaying = false;
        /// <summary> 是否正在付款 </summary>
        public bool IsPaying
        {
            get { return isPaying; }
            set { this.SetProperty(ref isPaying, value); }
        }

        /// <summary> 是否正在付款 </summary>
        public bool IsPayingInv {
            // Computed from isPaying on every read; it has no backing field of its own.
            get { return !isPaying; }
        }

        /// <summary>
        /// 收钱金额查询 sets this once the inserted amount reaches the amount due. The polling loop then
        /// runs step 1 on the same tick. Step 0 and a successful settlement reset it to false.
        /// </summary>
        private bool isAutoPay = false;
        /// <summary> 是否自动结算 </summary>
        public bool IsAutoPay
        {
            get { return isAutoPay; }
            set { this.SetProperty(ref isAutoPay, value); }
        }

        #region 付款完成事件
        /// <summary> 付款完成事件时间 </summary>
        public event PaySuccessfulHandler OnPaySuccessfulEvent;
        /// <summary>
        /// The status is true for a settled payment or a refund whose reply is not "0". It is false
        /// when a payment is cancelled in step 2.
        /// </summary>
        public delegate void PaySuccessfulHandler(bool status);

        /// <summary> 传值 </summary>
        /// <param name="message"></param>
        protected void OnPayEvent(bool message)
        {
            // With no subscribers the null-conditional invoke does nothing.
            OnPaySuccessfulEvent?.Invoke(message);
        }
        #endregion

        /// <summary>
        /// Amount inserted during the add-money flow. It holds the raw "#Q#" reply, then the N2
        /// value in currency units, and is reset to "0" at step 0 and when the flow ends.
        /// </summary>
        private string moneyaddII = null;
        /// <summary> 加钱金额 </summary>
        public string MoneyaddII
        {
            get { return moneyaddII; }
            set { this.SetProperty(ref moneyaddII, value); }
        }

        /// <summary>
        /// Text shown when the add-money flow ends or is cancelled.
        /// </summary>
        private string moneyaddIIinfo = null;
        /// <summary> 加钱信息 </summary>
        public string MoneyaddIIinfo
        {
            get { return moneyaddIIinfo; }
            set { this.SetProperty(ref moneyaddIIinfo, value); }
        }

        /// <summary>
        /// True between step 0 and step 1 or 2 of 加钱II. It has the highest priority in 定时金额查询.
        /// </summary>
        private bool isMoneyAdding = false;
        /// <summary> 获取是否正在进行操作 </summary>
        public bool IsMoneyAdding
        {
            get { return isMoneyAdding; }
            set { this.SetProperty(ref isMoneyAdding, value); }
        }

        /// <summary> 获取是否正在进行操作 </summary>
        public bool IsMoneyAddingInv
        {
            get { return !isMoneyAdding; }
        }

        /// <summary>
        /// Amount inserted during the change flow, polled the same way as MoneyaddII. Step 1 of
        /// 换钱II dispenses this amount back.
        /// </summary>
        private string moneyChangeII = null;
        /// <summary> 换钱金额 </summary>
        public string MoneyChangeII
        {
            get { return moneyChangeII; }
            set { this.SetProperty(ref moneyChangeII, value); }
        }

        /// <summary>
        /// Text shown after the change flow returns the money.
        /// </summary>
        private string moneyChangeIIinfo = null;
        /// <summary> 换钱金额信息信息 </summary>
        public string MoneyChangeIIinfo
        {
            get { return moneyChangeIIinfo; }
            set { this.SetProperty(ref moneyChangeIIinfo, value); }
        }

        /// <summary>
        /// True between step 0 and step 1 of 换钱II. 定时金额查询 checks it after IsMoneyAdding and before
        /// IsPaying.
        /// </summary>
        private bool isMoneyChangeing = false;
        /// <summary> 获取是否正在进行操作 </summary>
        public bool IsMoneyChangeing
        {
            get { return isMoneyChangeing; }
            set { this.SetProperty(ref isMoneyChangeing, value); }
        }


        /// <summary> 货币下限提示 </summary>
        public List<CurrencyLevel> 货币下限警告 { get; set; } = new List<CurrencyLevel>();

        /// <summary>
        /// 构造
        /// </summary>
        public CashlogyConnectorService()
        {
            // The constructor starts device setup and binds every command. The commands all use
            // Cashtor, which InitCashlogyAsync assigns inside a background task.
            Title = "主界面";

            // IsRefreshing starts true. 收钱II(string), 退款II and 自动收钱II therefore keep waiting until
            // InitCashlogyAsync sees the device no longer busy.
            IsRefreshing = true;
            FootInfo = isES() ? "Inicializando...Espere..." : "正在初始化...请稍等...";

            // This is async void, so the constructor returns before the device is created or
            // ready. It does not wait for the result.
            InitCashlogyAsync();

            // Each command wraps an async lambda. Most of them write the device reply straight
            // into FootInfo for display.
            初始化连接Command = new DelegateCommand( async ( ) => await 初始化() );
            断开机器Command = new DelegateCommand( async ( ) => await 断开机器() );
            收钱Command = new DelegateCommand<string>( async ( value ) => await 收钱II( value ) );
            加钱Command = new DelegateCommand<string>( async ( value ) => await 加钱II( value ) );
            退款Command = new DelegateCommand<string>( async ( value ) => await 退款II( value ) );
            核查总现金Command = new DelegateCommand( async ( ) =>
            {
                // The checked total is shown both as Moneytotal and in the footer.
                decimal result = await Cashtor.核查总现金Async( "#T#" );
                Moneytotal = FootInfo = result.ToString();
            } );
            相对统计报表Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( "#N#" ) );
            每天查询保养状态Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.每天查询保养状态Async() );
            全部日志Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( "#L#" ) );
            // The replies from 交班结算Async, 取钱回款Async, 取走纸币中转箱Async and 付款Async are shown through
            // ToString.
            交班结算Command = new DelegateCommand( async ( ) => FootInfo = (await Cashtor.交班结算Async()).ToString() );
            取钱回款Command = new DelegateCommand( async ( ) =>
            {
                var result = await Cashtor.取钱回款Async();
                FootInfo = result.ToString();
            } );
            清空机器钱箱Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( "#V#1#" ) );
            退钱到钱箱Command = new DelegateCommand<string>( async ( value ) => FootInfo = await Cashtor.发送并处理命令Async( "#V#1#" ) );
            取走纸币中转箱Command = new DelegateCommand( async ( ) =>
            {
                var result = await Cashtor.取走纸币中转箱Async();
                FootInfo = result.ToString();
            } );
            付款Command = new DelegateCommand<string>( async ( value ) =>
            {
                var result = await Cashtor.付款Async( value );
                FootInfo = result.ToString();
            } );
            换钱Command = new DelegateCommand<string>( async ( value ) =>
            {
                // This goes through the step dispatcher 换钱II(string), so FootInfo ends up showing
                // the bool it returns.
                var result = await this.换钱II( value );
                FootInfo = result.ToString();
            } );
            复位Command = new DelegateCommand( async ( ) => await 复位() );
            后台Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( "#G#" ) );
            // The 命令 constants are passed to 发送并处理命令Async unchanged, the same way as the literal
            // command strings above.
            管理员后台Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( 命令.参数命令.管理员后台 ) );
            保养机器Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( 命令.参数命令.保养机器 ) );
            全部类型货币总金额Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( 命令.查询命令.全部类型货币总金额 ) );
            执行命令Command = new DelegateCommand<string>( async ( cmd ) => FootInfo = await Cashtor.发送并处理命令Async( cmd ) );
            显示错误Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( "#L#3#" ) );
            显示错误一分钟内错误Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( "#?#SHOW#" ) );
            显示错误全部错误Command = new DelegateCommand( async ( ) => FootInfo = await Cashtor.发送并处理命令Async( "#?#SHOW#" ) );


            // Shows the result of 货币总金额II through ToString.
            全部类型货币总金额IICommand = new DelegateCommand( async ( ) => FootInfo = (await Cashtor.货币总金额II()).ToString() );

            // The command passes a lower limit to the device check. It then copies Cashtor's
            // 货币下限警告 list reference into this service's property, so it reflects the latest check.
            检查货币数量Command = new DelegateCommand<int>( async ( 下限 ) =>
            {
                FootInfo = (await Cashtor.检查货币数量( 下限 )).ToString();
                this.货币下限警告 = Cashtor.货币下限警告;
            } );


        }



        /// <summary>
        /// 收钱
        /// </summary>
        public async Task 收钱(string value)
        {
            // An argument that is not numeric falls back to the bound Moneypay. The method stops
            // only if that is not numeric either.
            if ( !value.IsNumeric() )
                value = Moneypay;

            if ( !value.IsNumeric() )
            {
                FootInfo = isES() ? "Datos ilegales" : "数据不合法";
                return;
            }

            decimal pay = Convert.ToDecimal(value);

            // The operator and till identifiers are fixed values. The method waits until the
            // device returns a list or null.
            List<decimal> payres = await Cashtor.收钱Async( "operador1", "caja1", pay );

            // A null reply shows a failure message. Otherwise payres[0] is shown as received and
            // payres[1] as change, and their difference as paid. For example, pay 12 with payres
            // [20, 8] shows paid 12, received 20 and change 8.
            FootInfo = payres == null ? isES() ? "Pago error" : "收款失败" : $"{(isES() ? "Cobrar" : "应收")}" + pay + Environment.NewLine + $"{ (isES() ? "Pagado" : "实收")}" + (payres[0] - payres[1]) + Environment.NewLine + $"{ (isES() ? "Recibir" : "收款")}" + (payres[0]) + Environment.NewLine + $"{ (isES() ? "Cambio" : "找零")}" + (payres[1]);
        }


        /// <summary>
        /// 初始化
        /// </summary>
        public async Task 初始化()
        {
            // IsRefreshing stays true while the device initialises. Afterwards IsConnected becomes
            // true whatever the reply text says.
            IsRefreshing = true;
            FootInfo = isES() ? "Inicializando..." : "正在初始化...";
            FootInfo = await Cashtor.初始化Async();
            IsRefreshing = false;
            IsConnected = true;
        }


        /// <summary>
        /// 断开机器
        /// </summary>
        public async Task 断开机器()
        {
            // With no device object this returns without changing any state.
            if ( Cashtor == null )
                return;
            FootInfo = isES() ? "Desconexión de la máquina..." : "正在断开机器...";
            string res = await Cashtor.断开机器Async();
            // A reply of exactly "0" counts as a successful disconnect. IsConnected becomes false
            // in either case.
            FootInfo = res.Equals( "0" ) ? "断开收银机成功" : "断开收银机失败";
            IsConnected = false;
        }



        /// <summary>
        /// 取消操作
        /// </summary>
        public async Task 取消操作()
        {
            IsRefreshing = true;
            FootInfo = isES() ? "Cancelación de la operación..." : "正在取消操作...";
            // The reply to "#!#" is discarded. After a fixed 2 s pause the method simply reports
            // OK.
            await Cashtor.发送并处理命令Async( "#!#" );

            await Task.Delay( TimeSpan.FromSeconds( 2 ) );
            FootInfo = "OK";
            IsRefreshing = false;
        }



        /// <summary>
        /// 复位
        /// </summary>
        public async Task 复位()
        {
            IsRefreshing = true;
            FootInfo = isES() ? "Restableciendo y inicialización..." : "正在复位初始化...";
            // "#!#" is sent first. "#Z#" then goes out only if the device is not busy afterwards,
            // and its reply replaces the footer.
            await Cashtor.发送并处理命令Async( "#!#" );

            if ( !Cashtor.IsBusy )
                FootInfo = await Cashtor.发送并处理命令Async( "#Z#" );

            // 发送命令Async returns a 返回结果 whose 状态 marks success and whose 信息 list holds the reply
            // lines.
            返回结果 res1 = await Cashtor.发送命令Async( "#GV#General#" );

            if ( res1.状态 != 状态.成功 )
            {
                // If "#GV#General#" fails, the reply to "#I#" is shown with a "Ver " prefix. If
                // that fails too, FootInfo is set to null.
                返回结果 res = await Cashtor.发送命令Async( "#I#" );
                FootInfo = res.状态 == 状态.成功 ? "Ver " + res.信息.FirstOrDefault() : null;
            } else
            {
                try
                {
                    // The first reply line is parsed as JSON into SerialNumberbject, and the
                    // serial number of its first General entry is shown.
                    SerialNumberbject data = JsonConvert.DeserializeObject<SerialNumberbject>( res1.信息.FirstOrDefault() );
                    FootInfo = "SerialNumber : " + data.General[0].SerialNumber;
                }
                catch ( Exception )
                {
                    // If parsing or indexing throws, the footer shows the third reply line when
                    // more than two exist, and otherwise the first.
                    FootInfo = res1.信息.Count > 2 ? res1.信息[2] : res1.信息[0];
                }
            }


            // Like 初始化, this ends with IsConnected true regardless of the replies.
            IsRefreshing = false;
            IsConnected = true;
        }

        /// <summary>
        /// Owned by OnStart, OnClickCancel and Dispose. It is null whenever no polling loop has
        /// been started or the last one was stopped.
        /// </summary>
        private CancellationTokenSource CancelTokenSource { get; set; }

        /// <summary>
        /// 开始业务
        /// </summary>
        private void OnStart( )
        {
            //重置标识
            CancelTokenSource?.Cancel();
            // Cancelling and disposing the previous source first stops any earlier loop, so one
            // loop is polling per started flow.
            CancelTokenSource?.Dispose();
            CancelTokenSource = new CancellationTokenSource();
            var token = CancelTokenSource.Token;

            // The loop runs on the thread pool and captures this token. Replacing
            // CancelTokenSource later does not stop it unless the old source was cancelled.
            Task.Run(async () =>
            {
                while (!token.IsCancellationRequested)
                {
                    // Cancelling during this delay makes it throw. That throw ends the Task.Run
                    // body instead of leaving the loop normally.
                    await Task.Delay( TimeSpan.FromSeconds( 1 ), token );

                    // Checked again after the delay, so a cancel that lands right at the wake-up
                    // skips the query.
                    if (!token.IsCancellationRequested)
                    {
                        await this.定时金额查询();

                        //判断是否结束付款
                        if (IsPaying && IsAutoPay && !token.IsCancellationRequested)
                        {
                            Debug.WriteLine( "自动结算--关闭刷新" );
                            FootInfo = isES() ? "Automática liquidación" : "自动结算--关闭刷新";
                            // The loop cancels its own source before settling, so no further ticks
                            // poll while step 1 talks to the device.
                            CancelTokenSource?.Cancel();//取消继续展现支付信息，收款不取消是因为请求参数需要
                            await this.收钱II( step: 1 );
                            this.MoneypayIILastinfo = this.MoneypayIIinfo;
                            // df waits 5 s and clears the live text. The final message stays in
                            // MoneypayIILastinfo, copied just above.
                            await Task.Run( this.df );
                        }
                    }
                }
            });
        }

        /// <summary>
        /// 止动
        /// </summary>
        private void OnClickCancel()
        {
            // Setting the source to null makes later ?. calls on it do nothing until OnStart
            // creates a new one.
            CancelTokenSource?.Cancel();
            CancelTokenSource?.Dispose();
            CancelTokenSource = null;
        }

        /// <summary>
        /// 释放
        /// </summary>
        public void Dispose()
        {
            // Stops any running polling loop in the same way as OnClickCancel.
            CancelTokenSource?.Cancel();
            CancelTokenSource?.Dispose();
            CancelTokenSource = null;
        }


        /// <summary>
        /// 定时得到状态金额
        /// </summary>
        /// <returns></returns>
        public async Task 定时金额查询()
        {
            // Only one query runs per tick, chosen in priority order: add-money, then change, then
            // collect.
            if ( IsMoneyAdding )
                await 加钱金额查询( null );
            else if ( IsMoneyChangeing )
                await 换钱金额查询( null );
            else if ( IsPaying )
                await 收钱金额查询();
        }

        /// <summary> 收钱时的金额查询 </summary>
        public async Task 收钱金额查询()
        {
            // The query is skipped while another query is in flight, once auto settlement has been
            // triggered, or when no payment is running.
            if ( !IsNointerfaceRefreshBusy && !IsAutoPay && IsPaying )
            {
                IsNointerfaceRefreshBusy = true;
                MoneypayIIin = await Cashtor.发送并处理命令Async( "#Q#" );
                if ( MoneypayIIin.IsNumeric() )
                {
                    // The reply is a count in hundredths. For example, "1250" becomes 12.50 and is
                    // stored as "12.50".
                    decimal payin = Convert.ToDecimal( MoneypayIIin ) / 100;
                    MoneypayIIin = payin.ToString( "N2" );

                    decimal pay = Convert.ToDecimal( MoneypayII );

                    // The sign of returnMoney picks the third line. Zero shows the exact-amount
                    // text, positive shows the change, and negative shows what is still missing.
                    // For example, due 10 and inserted 7.50 shows 2.50 missing.
                    decimal returnMoney = payin - pay;

                    MoneypayIIinfo = $"{( isES() ? "Cobrar: " : "应收 "           )}{pay  :N2}{Environment.NewLine}" +
                                     $"{( isES() ? "Recibir:  " : "已收 "           )}{payin:N2}{Environment.NewLine}" +
                                     ( returnMoney == decimal.Zero ? isES() ? "Cobrar: " : "!Bien!" : returnMoney > decimal.Zero ? $"{( isES() ? "Combio: " : "找零 " )}{( payin - pay ):N2}" : $"{( isES() ? "Falta:    " : "还差 " )}{( pay - payin ):N2}" ) +
                                     $"{Environment.NewLine}";

                    Debug.WriteLine( MoneypayIIinfo );

                    // Reaching or passing the amount due switches on auto settlement. The polling
                    // loop acts on it as soon as this method returns.
                    if ( returnMoney >= 0 )
                    {
                        IsAutoPay = true;
                    }
                } else
                {
                    // The wait happens with IsNointerfaceRefreshBusy still true. During these 5 s
                    // the other query methods return early and step 2 of 收钱II keeps waiting.
                    await Task.Delay( TimeSpan.FromSeconds( 5 ) );
                    await this.收钱金额查询();
                }
                IsNointerfaceRefreshBusy = false;
            }
        }

        /// <summary> 收钱时的金额查询仅查询不做自动操作 </summary>
        public void 收钱金额仅查询( object money )
        {
            // Builds the same display as 收钱金额查询 from an amount in hundredths that the caller
            // supplies. It touches neither the busy flag nor IsAutoPay. Step 1 of 收钱II passes it
            // the "#J#" reply.
            MoneypayIIin = money.ToString();
            if ( MoneypayIIin.IsNumeric() )
            {
                decimal payin = Convert.ToDecimal( MoneypayIIin ) / 100;
                MoneypayIIin = payin.ToString( "N2" );

                decimal pay = Convert.ToDecimal( MoneypayII );

                decimal returnMoney = payin - pay;

                MoneypayIIinfo = $"{( isES() ? "Cobrar: " : "应收 "           )}{pay  :N2}{Environment.NewLine}" +
                                 $"{( isES() ? "Recibir:  " : "已收 "           )}{payin:N2}{Environment.NewLine}" +
                                 ( returnMoney == decimal.Zero ? isES() ? "Cobrar: " : "!Bien!" : returnMoney > decimal.Zero ? $"{( isES() ? "Combio: " : "找零 " )}{( payin - pay ):N2}" : $"{( isES() ? "Falta:    " : "还差 " )}{( pay - payin ):N2}" ) +
                                 $"{Environment.NewLine}";

                Debug.WriteLine( MoneypayIIinfo );
            }
        }

        /// <summary>
        /// Only the exact culture name es-ES selects the Spanish texts. Any other culture,
        /// including other Spanish ones such as es-MX, gets the Chinese texts.
        /// </summary>
        bool isES() => Thread.CurrentThread.CurrentUICulture.Name.Equals("es-ES", StringComparison.OrdinalIgnoreCase);

        /// <summary> 金额为负数则执行退款，否则自动收钱,为零直接通过 </summary>
        public async Task<bool> 自动收钱II( string value )
        {
            // A value that is not numeric is rejected before any waiting.
            if ( !value.IsNumeric() )
                return false;

            // The do-while always waits at least 1 s, then keeps waiting while startup or a reset
            // is still refreshing.
            do
                await Task.Delay( TimeSpan.FromSeconds( 1 ) );
            while ( IsRefreshing == true );

            decimal total = Convert.ToDecimal( value );

            // A negative total refunds its absolute value; for example, "-5" sends 退款Async("5").
            if ( total < 0 )
            {
                var res = await Cashtor.退款Async( ( -total ).ToString() );
                MoneybackInfo = res.ToString();

                // After a refund, both order figures hold the negative total, which separates
                // refunds from payments.
                OrderPaid = total;

                OrderTotal = total;

                // A refund reply of "0" is treated as failure, both for the message and for the
                // event status.
                MoneypayIILastinfo = MoneybackInfo != "0" ? $"{( isES() ? "Reembolso" : "退款" )} {-total:N2}" : isES() ? "Error de reembolso" : "退款出错";

                OnPayEvent( MoneybackInfo != "0" );
                // After the numeric check, a refund returns true whatever the device replied. The
                // outcome only shows in the event status.
                return true;

            } else if ( total > 0 )
            {
                // A positive total becomes the amount due. Step 0 runs through the string
                // overload, which also starts the polling loop when step 0 succeeds.
                MoneypayII = value;
                return await this.收钱II( "0" );
            } else
                return true;
        }

        /// <summary> 退款 </summary>
        public async Task<bool> 退款II( string value )
        {
            // Same order as 自动收钱II: the input is checked first, then the method waits for
            // IsRefreshing to drop.
            if ( !value.IsNumeric() )
                return false;

            do
                await Task.Delay( TimeSpan.FromSeconds( 1 ) );
            while ( IsRefreshing == true );

            var res = await Cashtor.退款Async( value );
            MoneybackInfo = res.ToString();
            // The outcome is captured before MoneybackInfo is overwritten with display text. A
            // reply of "0" means the refund failed.
            bool refunded = MoneybackInfo != "0";

            MoneybackInfo = MoneybackInfo != "0" ? $"{( isES() ? "Reembolso" : "退款" )} {value}" : isES() ? "Error de reembolso" : "退款出错";
            OnPayEvent( refunded );
            // After the numeric check, this returns true whether or not the refund succeeded.
            return true;
        }


        /// <summary>
        /// 收钱
        /// </summary>
        public async Task<bool> 收钱II( string value )
        {
            // Unlike the other string dispatchers, this one waits for IsRefreshing to drop before
            // it validates the step.
            do
                await Task.Delay( TimeSpan.FromSeconds( 1 ) );
            while ( IsRefreshing == true );

            if ( !value.IsNumeric() )
                return false;

            int step = Convert.ToInt32( value );

            // Steps above 0 stop the polling loop first, so no query runs against the device
            // during settlement or cancellation.
            if ( step > 0 ) OnClickCancel();

            bool res = await 收钱II( step );

            // A successful step 0 starts polling. Step 1 always restarts the loop, so a shortfall
            // keeps polling. After settlement or step 2, IsPaying is false, and later ticks do
            // nothing unless another flow sets its flag.
            switch (step)
            {
                case 0:
                    if(res) OnStart();
                    break;
                case 1:
                    OnStart();
                    break;
                case 2:
                    if(res) OnStart();
                    break;
                default:
                break;
            }
            // Returns true for any numeric step, whatever the inner result.
            return true;
        }



        /// <summary>
        /// 收钱分步操作
        /// </summary>
        public async Task<bool> 收钱II( int step , string value = null )
        {

            MoneypayIIinfo = isES() ? "Listo!" : "一切就绪";
            // The value argument only takes part in the validity check, with MoneypayII as its
            // fallback. The amount actually used below is always MoneypayII.
            if ( !value.IsNumeric() )
                value = MoneypayII;

            if ( !value.IsNumeric() )
            {
                MoneypayIIinfo = isES() ? "Datos ilegales" : "数据不合法";
                return false;
            }

            decimal pay = Convert.ToDecimal( MoneypayII );

            switch (step)
            {
                //第0步 开始摆渡引导顾客付款
                case 0:
                    // Step 0 clears the inserted amount, the order figures and IsAutoPay, so
                    // polling starts from zero. It then sends "#B#" and shows the reply.
                    MoneypayIIin = "0";
                    MoneypayIIinfo = $"{( isES() ? "Cobrar" : "应收" )} {pay:N2}";
                    IsPaying = true;
                    IsAutoPay = false;
                    OrderPaid = 0;
                    OrderTotal = 0;
                    FootInfo = await Cashtor.发送并处理命令Async( "#B#" );
                    break;
                //第1步 自动结算
                case 1:
                    // MoneypayIIin holds the last polled N2 amount. That amount is compared with
                    // the amount due to choose between settling and waiting for more money.
                    decimal payin = Convert.ToDecimal( MoneypayIIin );
                    if ( payin > pay )
                    {
                        // The "#J#" reply, in hundredths, is passed through 收钱金额仅查询, which
                        // rewrites MoneypayIIin. The change below is then worked out from that
                        // fresh figure rather than the polled one.
                        收钱金额仅查询( await Cashtor.发送并处理命令Async( "#J#" ) );//查询刷新
                        payin = Convert.ToDecimal( MoneypayIIin );

                        MoneypayIIin = "0";
                        MoneypayIIinfo = $"{( isES() ? "Cobrar" : "应收" )} {pay  :N2}{Environment.NewLine}" +
                                         $"{( isES() ? "Recibir" : "收款" )} {payin:N2}{Environment.NewLine}" +
                                         $"{( isES() ? "Cambio" : "找零" )} {( payin - pay ):N2}{Environment.NewLine}";

                        Debug.WriteLine( MoneypayIIinfo );
                        // The change goes to 找钱 in hundredths. For example, due 10.00 and received
                        // 12.50 gives 找钱(250), and the reply is added to the footer.
                        FootInfo += Environment.NewLine + await Cashtor.发送并处理命令Async( 命令.算账.找钱( Convert.ToInt32( ( payin - pay ) * 100 ) ) );
                        IsPaying = false;
                        IsAutoPay = false;
                        OrderPaid = payin;
                        OrderTotal = pay;

                        // Clearing the amount due and raising true ends the payment.
                        MoneypayII = null;
                        OnPayEvent( true );
                    } else if ( payin == pay )
                    {
                        // Exact payment follows the same refresh and reset as the overpaid branch,
                        // with no change dispensed.
                        收钱金额仅查询( await Cashtor.发送并处理命令Async( "#J#" ) );//查询刷新
                        payin = Convert.ToDecimal( MoneypayIIin );
                        MoneypayIIin = "0";
                        MoneypayIIinfo = $"{ ( isES() ? "Cobrar" : "应收")} {pay:N2}{Environment.NewLine}" +
                                         $"{( isES() ? "Recibir" : "收款")} {payin:N2}{Environment.NewLine}";
                        Debug.WriteLine( "结束算账 " + MoneypayIIinfo );
                        IsPaying = false;
                        IsAutoPay = false;
                        OrderPaid = payin;
                        OrderTotal = pay;

                        MoneypayII = null;
                        OnPayEvent( true );
                    } else
                    {
                        // Shortfall: nothing is sent to the device and false is returned. The
                        // string overload still restarts polling for step 1.
                        MoneypayIIinfo = isES() ? "Importe falta, continuar cobrando" : "金额未达到,继续收款";
                        MoneypayIILastinfo = MoneypayIIinfo;
                        Debug.WriteLine( "金额未达到,继续收款" );
                        return false;
                    }
                    break;
                //第2步 中断摆渡
                case 2:

                    // Waits at least 1 s, and longer while a polling query is still in flight, so
                    // the cancel does not interleave with a "#Q#" exchange.
                    do
                    {
                        await Task.Delay( TimeSpan.FromSeconds( 1 ) );
                        FootInfo = "El sistema está ocupado, inténtalo de nuevo más tarde";
                    } while (IsNointerfaceRefreshBusy);//当好定时查询进行时不要取消，查询结束后提出现金
                    
                    // After "#!#", the last polled amount is handed back through 找钱 in hundredths;
                    // for example, 7.50 becomes 找钱(750).
                    FootInfo = await Cashtor.发送并处理命令Async( "#!#" );

                    decimal payin1 = Convert.ToDecimal( MoneypayIIin );
                    MoneypayIIinfo = $"{( isES() ? "Pago cancelado, devuelto" : "付款取消,退回" )} {payin1:N2}{Environment.NewLine}";
                    MoneypayIILastinfo = MoneypayIIinfo;
                    FootInfo = await Cashtor.发送并处理命令Async( 命令.算账.找钱( Convert.ToInt32( payin1 * 100 ) ) );

                    MoneypayIIin = "0";
                    OrderPaid = 0;
                    OrderTotal = 0;
                    IsPaying = false;
                    // A cancelled payment raises false, after the order figures are zeroed and
                    // IsPaying is cleared.
                    OnPayEvent( false );
                    break;
            }
            return true;
        }





        /// <summary>
        /// 加钱
        /// </summary>
        public async Task<bool> 加钱II( string value )
        {
            // Unlike 收钱II(string), this does not wait for IsRefreshing before it acts.
            if ( !value.IsNumeric() )
                return false;

            int step = Convert.ToInt32( value );

            if ( step > 0 ) OnClickCancel();

            bool res = await 加钱II( step );

            // 加钱II(int) returns true on every path. So steps 1 and 2 never restart polling, and
            // only a successful step 0 starts it.
            switch (step)
            {
                case 0:
                    if(res) OnStart();
                    break;
                case 1:
                    if( !res ) OnStart();
                    break;
                case 2:
                    if( !res ) OnStart();
                    break;
                default:
                break;
            }
            return res;
        }



        /// <summary>
        /// 加钱分步操作
        /// </summary>
        public async Task<bool> 加钱II( int step )
        {

            switch (step)
            {
                //第0步 开始摆渡引导顾客付款
                case 0:
                    // Step 0 resets the polled amount and sets IsMoneyAdding, so each tick calls
                    // 加钱金额查询. It then sends "#A#2#".
                    MoneyaddII = "0";
                    IsMoneyAdding = true;
                    FootInfo = await Cashtor.发送并处理命令Async( "#A#2#" );
                    break;
                //第1步 自动结算
                case 1:
                    // The "#J#" reply is read as hundredths, so "2000" is shown as 20.00 in the
                    // end message.
                    MoneyaddIIinfo = await Cashtor.发送并处理命令Async( "#J#" );
                    MoneyaddIIinfo = $"{( isES() ? "Fin de añadir " : "结束加钱 " )}" + ( Convert.ToDecimal( MoneyaddIIinfo ) / 100 ).ToString( "N2" );
                    Debug.WriteLine( MoneyaddIIinfo );
                    IsMoneyAdding = false;
                    MoneyaddII = "0";
                    break;
                //第2步 中断摆渡
                case 2:
                    FootInfo = await Cashtor.发送并处理命令Async( "#!#" );

                    // Cancel hands back the last polled amount, converted to hundredths, through
                    // 找钱.
                    decimal payin1 = Convert.ToDecimal( MoneyaddII );
                    MoneyaddIIinfo = $"{( isES() ? "Añadir cancelar, devolver " : "加钱取消,退回" )}{payin1:N2}{Environment.NewLine}";

                    FootInfo = await Cashtor.发送并处理命令Async( 命令.算账.找钱( Convert.ToInt32( payin1 * 100 ) ) );
                    MoneyaddII = "0";
                    IsMoneyAdding = false;
                    break;
            }
            return true;
        }

        /// <summary>
        /// 加钱时的金额查询
        /// </summary>
        public async Task 加钱金额查询( object state )
        {
            // Like the other queries, this skips its tick while another query holds the busy flag.
            // It clears the flag when it finishes.
            if ( IsNointerfaceRefreshBusy )
                return;
            IsNointerfaceRefreshBusy = true;
            MoneyaddII = await Cashtor.发送并处理命令Async( "#Q#" );
            if ( MoneyaddII.IsNumeric() )
            {
                // The reply is read as hundredths and stored as an N2 string in currency units.
                decimal payin = Convert.ToDecimal( MoneyaddII ) / 100;
                MoneyaddII = payin.ToString( "N2" );
                Debug.WriteLine( MoneyaddII );
            }
            IsNointerfaceRefreshBusy = false;
        }


        /// <summary> 换钱 </summary>
        public async Task<bool> 换钱II( string value )
        {
            if ( !value.IsNumeric() )
                return false;

            // Step 1 is the only step that stops the loop and then leaves it stopped, because
            // 换钱II(int) always returns true.
            int step = Convert.ToInt32( value );

            if ( step > 0 ) OnClickCancel();

            bool res = await 换钱II( step );

            switch (step)
            {
                case 0:
                    if(res) OnStart();
                    break;
                case 1:
                    if( !res ) OnStart();
                    break;
                default:
                break;
            }
            return res;
        }



        /// <summary> 换钱 </summary>
        public async Task<bool> 换钱II( int step )
        {

            switch (step)
            {
                // Step 0 sends the same "#A#2#" as add-money, but sets IsMoneyChangeing, so
                // polling goes to 换钱金额查询.
                case 0:
                    MoneyChangeII = "0";
                    IsMoneyChangeing = true;
                    FootInfo = await Cashtor.发送并处理命令Async( "#A#2#" );
                    break;
                case 1:
                    // Step 1 sends "#!#", then dispenses the whole polled amount through 找钱 in
                    // hundredths; for example, 5.00 becomes 找钱(500). Steps other than 0 and 1 do
                    // nothing and return true.
                    FootInfo = await Cashtor.发送并处理命令Async( "#!#" );

                    decimal payin1 = Convert.ToDecimal( MoneyChangeII );
                    MoneyChangeIIinfo = $"{( isES() ? "Cambio" : "换钱" )}{payin1:N2}{Environment.NewLine}";

                    FootInfo = await Cashtor.发送并处理命令Async( 命令.算账.找钱( Convert.ToInt32( payin1 * 100 ) ) );
                    MoneyChangeII = "0";
                    IsMoneyChangeing = false;
                    break;
            }
            return true;
        }

        /// <summary>   换钱时的金额查询 </summary>
        public async Task 换钱金额查询( object state )
        {
            // Same guard and conversion as 加钱金额查询, writing into MoneyChangeII instead.
            if ( IsNointerfaceRefreshBusy )
                return;
            IsNointerfaceRefreshBusy = true;
            MoneyChangeII = await Cashtor.发送并处理命令Async( "#Q#" );
            if ( MoneyChangeII.IsNumeric() )
            {
                decimal payin = Convert.ToDecimal( MoneyChangeII ) / 100;
                MoneyChangeII = payin.ToString( "N2" );
                Debug.WriteLine( MoneyChangeII );
            }
            IsNointerfaceRefreshBusy = false;
        }


        /// <summary>
        /// 初始化连接
        /// </summary>
        public async void InitCashlogyAsync()
        {
            //加载
            await Task.Run(() =>
            {
                // The device object is built on the thread pool. Its initial IsBusy becomes
                // IsRefreshing, and its message is shown in the footer.
                Cashtor = new Cashlogy();
                IsRefreshing = Cashtor.IsBusy;
                FootInfo = Cashtor.message + "   ";
            });
            await Task.Delay(300);

            // Polls the device every 0.5 s until it is no longer busy. This releases the methods
            // that wait on IsRefreshing.
            while ( IsRefreshing)
            {
                Debug.WriteLine("c.收银机开机初始化...");
                await Task.Delay( TimeSpan.FromSeconds( 0.5 ) );
                IsRefreshing = Cashtor.IsBusy;
            }

            // IsConnected is set true once the wait ends, and IsError is copied from the device. A
            // device in error still counts as connected.
            IsConnected = true;
            IsError = Cashtor.IsError;
            // IsConnected was just set, so this only requires the device to be idle before the
            // maintenance status is added to the footer.
            if ( !Cashtor.IsBusy && IsConnected )
                FootInfo += await Cashtor.每天查询保养状态Async();
        }


        /// <summary>
        /// Called after auto settlement. It waits 5 s, then clears the live payment text.
        /// </summary>
        private async Task df()
        {
            await Task.Delay( TimeSpan.FromSeconds( 5 ) );
            this.MoneypayIIinfo = null;
        }
    }
}
