/*
 * Copies catalogue, customer, app-user and order-status data from a source into a target FreeSql
 * database, and checks or downloads product pictures on disk. Sync同步数据 matches source products to
 * target rows in memory by UserCode or BarCode, builds update and insert lists, then writes them
 * in slices with a pause between slices, reporting progress through SyncDBEvent, logs and a
 * SignalR group named after DSID. The _新版 methods pull Sage lists from SageDataService when none
 * are passed, and 同步Sage队列任务 runs categories then products only when Sage data is not older than
 * the last recorded SystemEvents row. The source product list is cached under DSID +
 * "_SyncProducts", a key that 检查图片 also reads and 清除缓存 deletes. Progress text lives in the
 * inherited SyncInfo and Syncprogress members, which several methods overwrite.
 */
using static DORVOLIO.Enums;
using DORVOLIO.Models;
using DORVOLIO.Models.Sage;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using FreeSql;
using Microsoft.Extensions.Logging;
using NLog;
using NLogUsage.CommonUtils;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq.Expressions;
using System.Text;
using System.Data;
using System.Linq;
using System.Threading;
using System.Diagnostics;
using System.Threading.Tasks;
using DORVOLIO.Helpers;
using Microsoft.AspNetCore.SignalR.Client;
using System.IO;
using LogLevel = NLog.LogLevel;

namespace DORVOLIO.Services
{
    /// <summary>
    /// Service built on BaseService&lt;CategoriesLite&gt;; its own query pages through categories,
    /// while its sync methods write products, customers, app users and orders into other databases.
    /// </summary>
    public class SyncDatabaseSageService : BaseService<CategoriesLite>
    {
        /// <summary>
        /// Optional SignalR notifier; Sync同步数据 and 计划同步测试 both check it for null before sending.
        /// </summary>
        private readonly SignalRNoticeService SignalRconnection; 
        /// <summary>
        /// Supplies the Sage lists and the readiness checks (IsFin, CLIENTESIsFin) used by the _新版
        /// methods.
        /// </summary>
        private readonly SageDataService sageDataService;
        /// <summary>
        /// Slice size of 1000 rows used by 强制同步商品_新版, 同步客户_新版 and 同步APP客户_新版; inside Sync同步数据 a
        /// parameter of the same name (default 500) shadows it, and 检查图片 takes its own.
        /// </summary>
        private readonly int 批量更新 = 1000;

        /// <summary>
        /// Calls the parameterless base constructor and then fills the inherited members itself;
        /// appSetting is read from 公共, so 公共 must be non-null.
        /// </summary>
        public SyncDatabaseSageService(GlobalValue 公共, IDBConnector 连接, UserAuthority userAuthority,
                IdleBus<IFreeSql> ib, ILogger<CategoriesLite> logger, SignalRNoticeService SignalRconnection, Connector connector,
                SageDataService sageDataService, POSLogService _log)
            : base()
        {
            Title = "Sage数据同步";
            this.公共 = 公共;
            this.连接 = 连接; 
            this.userAuthority = userAuthority;
            this.appSetting = 公共.appSetting;
            this.ib = ib; 
            this.Logger = logger;
            this.SignalRconnection = SignalRconnection;
            this._connector = connector;
            this.sageDataService = sageDataService;
            this._log = _log;
        }

        public override void 自定义查询(BindingList<CategoriesLite> itemList)
        { 
            // Ordered by CategoryID descending, Count(out 记录数量) stores the total row count for
            // paging, and Page(页码, 1) with Limit(1) returns the single row of page 页码.
            var ms = Fsql.Select<CategoriesLite>().OrderByDescending(a => a.CategoryID).Count(out 记录数量).Page(this.页码, 1).Limit(1).ToList();
            foreach (var item in ms)
            {
                if (item.CategoryName2 != null && appSetting.IgnoreSecondLevelCategories)
                {
                    // With IgnoreSecondLevelCategories on, only the text before the first
                    // backslash is kept, e.g. "Food\Fruit" becomes "Food"; a name without a
                    // backslash is unchanged.
                    item.CategoryName2 = item.CategoryName2.Split('\\')[0];
                }
                _itemList.Add(item);
                ItemListOb.Add(item);
            }
        }

        #region 事件回调;
        /// <summary>
        /// number carries the caller's 序号, status the progress or result text.
        /// </summary>
        public delegate void SyncDBHandler(int number, string status);
        public event SyncDBHandler SyncDBEvent;
        /// <summary>
        /// With no subscribers the call does nothing.
        /// </summary>
        protected void OnSyncDBEvent(int number, string message)
        {
            SyncDBEvent?.Invoke(number, message);
        }

        /// <summary>
        /// Deletes the cached product list shared by Sync同步数据 (120 s) and 检查图片 (600 s), so the next
        /// call of either queries the source table again.
        /// </summary>
        public static void 清除缓存(string DSID)
        {
            RedisHelper.Del(DSID + "_SyncProducts");
        }
        /// <summary>
        /// Synchronises products from 来源 into 目标[0] and, when lists are given, replaces categories
        /// and customers first. Only the first entries of 目标名称 and 目标 are used, so both need at
        /// least one element. With 预览 true the trimming, category, customer, truncate and
        /// slice-write steps are skipped while matching, counting and the report still run. The
        /// return value is the final report, also stored in SyncInfo.
        /// </summary>
        public string Sync同步数据(string DSID, List<string> 目标名称, IFreeSql 来源, List<IFreeSql> 目标, bool 强制类别同步 = true, bool 强制客户同步 = true
            , bool 强制商品同步 = false, bool 预览 = false, int 序号 = 0, bool 同步进货价 = true, bool 同步状态 = true, int SyncPrice = 1
            , string 不同步价格商品标签 = "", bool 同步名称 = true, int 批量更新 = 500, int 批次更新执行间隔 = 2000, List<sage_Categories> 来源类别 = null, List<sage_Customer> 来源客户 =null)
        {
            if (!预览)
            {
                // Trims spaces from UserCode and BarCode in both databases before comparing,
                // because the matching below uses exact string equality and " A1" would not equal
                // "A1".
                来源.Ado.ExecuteNonQuery("UPDATE Products SET usercode=ltrim(rtrim(usercode));UPDATE Products SET barcode=ltrim(rtrim(barcode));");
                目标[0].Ado.ExecuteNonQuery("UPDATE Products SET usercode=ltrim(rtrim(usercode));UPDATE Products SET barcode=ltrim(rtrim(barcode));");
            }
            var sw = new Stopwatch();
            sw.Start();
            // Suffix appended to every log line of this run.
            var 一般信息 = "| 来源 : " + DSID + " | 目标 : " + 目标名称[0];
            Syncprogress = 0;
            SyncInfo = "开始" + (预览 ? "预览" : "导入完成");
            OnSyncDBEvent(序号, SyncInfo);
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 开始更新" + 一般信息, null, DSID);

            // res序号 counts updates, err序号 source rows matching several target rows, 预处理冲突序号
            // barcode conflicts fixed beforehand, 新添序号 inserts; the slice loops later subtract
            // failed slices from res序号 and 新添序号.
            var res序号 = 0;
            var err序号 = 0;
            var 预处理冲突序号 = 0;
            var 新添序号 = 0;
            StringBuilder sbErr = new StringBuilder();
            StringBuilder sb预处理 = new StringBuilder();
            // Category and customer replacement needs the flag, no preview and a non-null list;
            // 计划同步 passes no lists, so these steps are skipped there.
            if (强制类别同步 && !预览)
            {
                if (来源类别 != null) 
                {
                    同步类别_新版(DSID, 来源类别, 目标[0], sw, 一般信息);
                }
            }

            if (强制客户同步 && !预览)
            {
                if (来源客户 != null)
                {
                    同步客户(DSID, 来源客户, 目标[0], sw, 一般信息);
                }
            }

            // After this TRUNCATE the target snapshot read below is empty, so every source product
            // goes to the insert list.
            if (强制商品同步 && !预览)
            {
                NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 商品清空" + 一般信息, null, DSID);
                目标[0].Ado.ExecuteNonQuery("TRUNCATE TABLE Products;");
            }

            // Source products come from the cache when present, otherwise they are queried ordered
            // by ProductID and cached for 120 seconds; a second run within that time works on the
            // cached list, not fresh source rows.
            var resSource = RedisHelper.CacheShell(DSID + "_SyncProducts", 120, () =>
            {
                return 来源.Select<ProductsLite>().OrderBy(a => a.ProductID).ToList();
            });
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 读取来源商品列表完毕" + 一般信息, null, DSID);
            // The whole target table is loaded once and all matching runs on this in-memory
            // snapshot; barcode changes made inside the loop are not reflected in it.
            var 插入目标 = 目标[0].Select<ProductsLite>().ToList();
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 读取目标商品列表完毕" + 一般信息, null, DSID);
            var 商品列表 = new List<ProductsLite>();
            var 插入列表 = new List<ProductsLite>();
            // These builders are handed to 出错重试 for single-row retries, and update is also reused
            // for the slice writes and the null fixes at the end.
            var insert = 目标[0].Insert<ProductsLite>();
            var update = 目标[0].Update<ProductsLite>();

            foreach (var item来源 in resSource)
            {
                // Incremented for every source row, including rows skipped as ambiguous.
                Syncprogress += 1;
                // A target row matches when its UserCode equals the source UserCode or the source
                // BarCode; source A1/123 matches target rows with UserCode "A1" or "123".
                var res目标 = 插入目标.Where(a => (a.UserCode == item来源.UserCode || a.UserCode == item来源.BarCode)).ToList();
                // Ambiguous matches are listed in sbErr for manual correction and the source row
                // is skipped entirely.
                if (res目标.Count > 1)
                {
                    err序号++;
                    sbErr.AppendLine(Environment.NewLine + "(" + err序号 + ") 对应有" + res目标.Count + "个商品");
                    sbErr.AppendLine("   来源 " + item来源.UserCode + " / " + item来源.BarCode + " / " + item来源.ProductName);
                    foreach (var item in res目标)
                    {
                        sbErr.AppendLine("   " + item.UserCode + " / " + item.BarCode + " / " + item.ProductName);
                    }
                    NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | (" + err序号 + ") " + item来源.UserCode + " / " + item来源.BarCode + " 对应有" + res目标.Count + "个商品" + 一般信息, null, DSID);
                    continue;
                }

                // Conflict: target rows carrying the source barcode that are not the matched
                // product and whose barcode is not simply their own code. Example: source A1 with
                // barcode 123 and target B7 with barcode 123, so B7's barcode becomes "B7" and 123
                // is left to A1.
                var 冲突 = 插入目标.Where(a => a.BarCode == item来源.BarCode && a.UserCode != a.BarCode && a.UserCode != item来源.UserCode).ToList();
                if (冲突.Count > 0)
                {
                    预处理冲突序号++;
                    sb预处理.AppendLine(Environment.NewLine + "(" + 预处理冲突序号 + ") 预处理冲突 : 条码 " + 冲突.First().BarCode + " 改为编号 " + 冲突.First().UserCode);
                    sb预处理.AppendLine("   来源 " + item来源.UserCode + " / " + item来源.BarCode + " / " + item来源.ProductName);
                    foreach (var item in 冲突)
                    {
                        sb预处理.AppendLine("   " + item.UserCode + " / " + item.BarCode + " / " + item.ProductName);
                    }
                    if (!预览)
                    {
                        // In FreeSql, Set(a => a.BarCode == a.UserCode) assigns each selected
                        // row's UserCode to its BarCode.
                        目标[0].Update<ProductsLite>().Set(a => a.BarCode == a.UserCode).Where(a => a.BarCode == item来源.BarCode && a.UserCode != a.BarCode && a.UserCode != item来源.UserCode).ExecuteAffrows();
                    }
                    NLogUtil.WriteDBLog(NLog.LogLevel.Warn, LogType.Operate, 耗时(sw) + " | (" + 预处理冲突序号 + ") 预处理冲突 : 条码 " + 冲突.First().BarCode + " 改为编号 " + 冲突.First().UserCode + 一般信息, null, DSID);
                }

                // Any exception while preparing this row goes to 出错重试, which writes the row to the
                // target on its own.
                try
                {
                    if (res目标.Count > 0)
                    {
                        res序号++;
                        //保留原键值
                        var temp = res目标.First();
                        var i = temp.ProductID;
                        temp = item来源;
                        temp.ProductID = i;
                        //根据客户选择是否保留单价
                        if ((SyncPrice == 0 || SyncPrice == 1) && !string.IsNullOrEmpty(item来源.ProductName2)
                            && !string.IsNullOrEmpty(不同步价格商品标签) && item来源.ProductName2.ToLower().Contains(不同步价格商品标签.ToLower()))
                        {
                            temp.UnitPrice = res目标.First().UnitPrice;
                            temp.UnitPrice2 = res目标.First().UnitPrice2 ?? 0;
                            temp.UnitPrice3 = res目标.First().UnitPrice3 ?? 0;
                            temp.UnitPrice4 = res目标.First().UnitPrice4 ?? 0;
                            temp.UnitPrice5 = res目标.First().UnitPrice5 ?? 0;
                            temp.UnitPrice6 = res目标.First().UnitPrice6 ?? 0;
                            temp.UnitPrice7 = res目标.First().UnitPrice7 ?? 0;
                            temp.UnitPrice8 = res目标.First().UnitPrice8 ?? 0;
                        }
                        
                        // SyncPrice 2 to 8 copies that tier into UnitPrice, falling back to the
                        // source UnitPrice when the tier is null; other values leave UnitPrice
                        // alone. SyncPrice 3 with UnitPrice3 4.5 gives 4.5; with UnitPrice3 null
                        // the source UnitPrice stays.
                        switch (SyncPrice)
                        {
                            case 2:
                                temp.UnitPrice = item来源.UnitPrice2 ?? item来源.UnitPrice;
                                break;
                            case 3:
                                temp.UnitPrice = item来源.UnitPrice3 ?? item来源.UnitPrice;
                                break;
                            case 4:
                                temp.UnitPrice = item来源.UnitPrice4 ?? item来源.UnitPrice;
                                break;
                            case 5:
                                temp.UnitPrice = item来源.UnitPrice5 ?? item来源.UnitPrice;
                                break;
                            case 6:
                                temp.UnitPrice = item来源.UnitPrice6 ?? item来源.UnitPrice;
                                break;
                            case 7:
                                temp.UnitPrice = item来源.UnitPrice7 ?? item来源.UnitPrice;
                                break;
                            case 8:
                                temp.UnitPrice = item来源.UnitPrice8 ?? item来源.UnitPrice;
                                break;
                        }
                        商品列表.Add(temp);
                    }
                    else
                    {
                        // New products start with zero stock and zero on order whatever the source
                        // holds.
                        新添序号++;
                        var temp = item来源;
                        temp.UnitsOnOrder = 0;
                        temp.UnitsInStock = 0;
                        // With purchase-price or status sync off, new rows get PricePurchase 0 or
                        // MarketingNO 商品状态.正常 instead of the source values.
                        if (!同步进货价)
                        {
                            temp.PricePurchase = 0;
                        }
                        if (!同步状态)
                        {
                            temp.MarketingNO = 商品状态.正常;
                        }

                        //根据客户选择是否保留单价
                        if ((SyncPrice == 0 || SyncPrice == 1) && !string.IsNullOrEmpty(item来源.ProductName2)
                            && !string.IsNullOrEmpty(不同步价格商品标签) && item来源.ProductName2.ToLower().Contains(不同步价格商品标签.ToLower()))
                        {
                            temp.UnitPrice = 0;
                            temp.UnitPrice2 = 0;
                            temp.UnitPrice3 =0;
                            temp.UnitPrice4 = 0;
                            temp.UnitPrice5 = 0;
                            temp.UnitPrice6 = 0;
                            temp.UnitPrice7 = 0;
                            temp.UnitPrice8 = 0;
                        }

                        // Same tier selection as for matched products.
                        switch (SyncPrice)
                        {
                            case 2:
                                temp.UnitPrice = item来源.UnitPrice2 ?? item来源.UnitPrice;
                                break;
                            case 3:
                                temp.UnitPrice = item来源.UnitPrice3 ?? item来源.UnitPrice;
                                break;
                            case 4:
                                temp.UnitPrice = item来源.UnitPrice4 ?? item来源.UnitPrice;
                                break;
                            case 5:
                                temp.UnitPrice = item来源.UnitPrice5 ?? item来源.UnitPrice;
                                break;
                            case 6:
                                temp.UnitPrice = item来源.UnitPrice6 ?? item来源.UnitPrice;
                                break;
                            case 7:
                                temp.UnitPrice = item来源.UnitPrice7 ?? item来源.UnitPrice;
                                break;
                            case 8:
                                temp.UnitPrice = item来源.UnitPrice8 ?? item来源.UnitPrice;
                                break;
                        }

                        插入列表.Add(temp);
                    }
                }
                catch (Exception ex)
                {
                    出错重试(DSID, 目标, sw, 一般信息, sbErr, insert, update, item来源, res目标, ex);
                }
            }

            // Reports the planned counts before any slice is written; the final report carries the
            // counts after failed slices are subtracted.
            OnSyncDBEvent(序号, "预处理: 新添" + 新添序号 + " | 更新" + res序号 + " | 需手工修正" + err序号 + " | 处理冲突" + 预处理冲突序号);

            if (!预览)
            {
                try
                {
                    // Columns left out of the slice update: stock and on-order always, plus
                    // PricePurchase, MarketingNO or ProductName when the matching flag is false; a
                    // true flag contributes an empty string. Example: 同步名称 false keeps the names
                    // already in the target.
                    var ignoreColumnsU = new string[] { nameof(ProductsLite.UnitsOnOrder), nameof(ProductsLite.UnitsInStock),
                        同步进货价?"":nameof(ProductsLite.PricePurchase),同步状态?"":nameof(ProductsLite.MarketingNO),同步名称?"":nameof(ProductsLite.ProductName)};

                    // Writes updates in slices of 批量更新 rows and sleeps 批次更新执行间隔 ms after each
                    // successful slice; 1,200 rows at 500 per slice give slices at 0, 500 and
                    // 1,000 and about six seconds of pauses at the 2,000 ms default.
                    for (int i = 0; i < 商品列表.Count; i += 批量更新)
                    {
                        try
                        {
                            update.SetSource(商品列表.Skip(i).Take(批量更新)).IgnoreColumns(ignoreColumnsU).ExecuteAffrows();
                            System.Diagnostics.Debug.WriteLine(DateTime.Now.ToString() +
                                string.Format(" : 批量更新 {0}/{1}", i, 商品列表.Count / 批量更新));
                            Thread.Sleep(批次更新执行间隔);
                        }
                        catch (Exception ex)
                        {
                            // A failed slice is taken off the count: with 1,200 rows and 500 per
                            // slice, a failure at i = 1,000 subtracts Math.Min(500, 200) = 200,
                            // and the loop carries on with the next slice.
                            res序号 -= Math.Min(批量更新, 商品列表.Count - i);
                            sbErr.AppendLine("批量更新商品异常 : " + ex.Message);
                        }
                    }
                    // ProductID is left out so the database assigns keys to new products.
                    var ignoreColumnsI = new string[] { nameof(ProductsLite.ProductID) };
                    for (int i = 0; i < 插入列表.Count; i += 批量更新)
                    {
                        try
                        {
                            目标[0].Insert<ProductsLite>(插入列表.Skip(i).Take(批量更新)).IgnoreColumns(ignoreColumnsI).ExecuteAffrows();
                            System.Diagnostics.Debug.WriteLine(DateTime.Now.ToString() +
                                string.Format(" : 批量添加 {0}/{1}", i, 插入列表.Count / 10));
                            Thread.Sleep(批次更新执行间隔);
                        }
                        catch (Exception ex)
                        {
                            新添序号 -= Math.Min(批量更新, 插入列表.Count - i);
                            sbErr.AppendLine("批量新添商品异常 : " + ex.Message);
                        }
                    }
                }
                catch (Exception ex)
                {
                    var strDetail = 耗时(sw) + " | 异常 " + 一般信息;
                    sbErr.AppendLine(strDetail + "异常 : " + ex.Message);
                    NLogUtil.WriteDBLog(LogLevel.Warn, LogType.Operate, strDetail, new Exception(strDetail, ex), DSID);
                }

                // Target rows with null UnitsInStock or UnitsOnOrder get default(int), which is 0.
                update.Set(a => a.UnitsInStock, default(int)).Where(a => a.UnitsInStock == null).ExecuteAffrows();
                update.Set(a => a.UnitsOnOrder, default(int)).Where(a => a.UnitsOnOrder == null).ExecuteAffrows();
            }

            Console.WriteLine(sbErr.ToString());
            sw.Stop();
            // Final report: elapsed time, source and target, errors, the chosen options and
            // counts, then the barcode-conflict details.
            SyncInfo = 耗时(sw) + " | " + (预览 ? "预览" : "导入完成") + "！" + 一般信息 + Environment.NewLine + sbErr.ToString()+ Environment.NewLine +
                " | 价格" + SyncPrice + " | 同步进货价" + 同步进货价 + " | 同步名称" + 同步名称 + " | 同步状态" + 同步状态 + " | 新添" + 新添序号 + " | 更新" + res序号 + " | 需手工修正" + err序号 + " | 处理冲突" + 预处理冲突序号 + Environment.NewLine + sb预处理.ToString();
            NLogUtil.WriteDBLog(LogLevel.Info, LogType.Operate, SyncInfo, null, DSID);
            OnSyncDBEvent(序号, SyncInfo);

            // Notifies the DSID group only after a real import and only when a SignalR connection
            // was injected.
            if (!预览 && SignalRconnection is not null)
            {
                SignalRconnection.SendMessageToGroup(DSID, "Success", "同步" + 目标名称[0] + "完成", "robot");
                SignalRconnection.SendMessageToGroup(DSID, "refreshInfo", "", "");
            }

            return SyncInfo;
        }

        /// <summary>
        /// Handles a row whose preparation threw: logs the error, resets the barcode of every
        /// target row holding the source barcode to its own UserCode, then updates or inserts that
        /// single row at once instead of through the slices. These writes happen whether or not the
        /// caller is previewing; a second failure is only logged and added to sbErr.
        /// </summary>
        private static void 出错重试(string DSID, List<IFreeSql> 目标, Stopwatch sw, string 一般信息, StringBuilder sbErr, IInsert<ProductsLite> insert, IUpdate<ProductsLite> update, ProductsLite item来源, List<ProductsLite> res目标, Exception ex)
        {
            sbErr.AppendLine((res目标.Count > 0 ? "更新商品" : "新添商品") + "异常, " + item来源.UserCode + " 异常 : " + ex.Message);
            var strDetail = 耗时(sw) + " | " + (res目标.Count > 0 ? "更新商品" : "新添商品") + "异常:" + item来源.UserCode + " /  " + item来源.BarCode + 一般信息;
            NLogUtil.WriteDBLog(LogLevel.Error, LogType.Operate, strDetail, new Exception(strDetail, ex), DSID);
            //对修改条形码的再次重试
            目标[0].Update<ProductsLite>().Set(a => a.BarCode == a.UserCode).Where(a => a.BarCode == item来源.BarCode).ExecuteAffrows();
            try
            {
                if (res目标.Count > 0)
                {
                    // Same key-keeping step as in the main loop: the source object receives the
                    // matched row's ProductID.
                    var temp = res目标.First();
                    var i = temp.ProductID;
                    temp = item来源;
                    temp.ProductID = i;
                    update.SetSource(temp).ExecuteAffrows();
                }
                else
                {
                    // ProductID, stock and on-order columns are left to the database.
                    insert.AppendData(item来源).IgnoreColumns(a => new { a.ProductID, a.UnitsOnOrder, a.UnitsInStock }).ExecuteAffrows();
                }
                strDetail = 耗时(sw) + " | " + (res目标.Count > 0 ? "更新商品" : "新添商品") + "再次处理成功:" + item来源.UserCode + " /  " + item来源.BarCode + 一般信息;
                NLogUtil.WriteDBLog(LogLevel.Info, LogType.Operate, strDetail, new Exception(strDetail, ex), DSID);
            }
            catch (Exception e)
            {
                sbErr.AppendLine((res目标.Count > 0 ? "更新商品" : "新添商品") + "再次处理异常, " + item来源.UserCode + " 异常 : " + e.Message);
                strDetail = 耗时(sw) + " | " + (res目标.Count > 0 ? "更新商品" : "新添商品") + "再次处理异常:" + item来源.UserCode + " /  " + item来源.BarCode + 一般信息;
                NLogUtil.WriteDBLog(LogLevel.Warn, LogType.Operate, strDetail, new Exception(strDetail, e), DSID);
            }
        }

        /// <summary>
        /// First-time synchronisation from already-loaded Sage lists: categories, customers and,
        /// only when 强制商品同步 is true, a full product replacement. Each step needs its flag set and
        /// its list non-null; nothing is compared with existing rows.
        /// </summary>
        public string Sync初次同步数据(string DSID, IFreeSql 来源, List<IFreeSql> 目标, bool 强制类别同步 = true, bool 强制客户同步 = true, bool 强制商品同步 = false
            , List<sage_Categories> 来源类别 = null, List<sage_Customer> 来源客户 = null, List<sage_Products> 来源商品 = null)
        {
            var sw = new Stopwatch();
            sw.Start();
            // Uses 20 characters from position 20 of each connection string as a label; a
            // connection string shorter than 40 characters makes Substring throw before anything
            // is synced.
            var 一般信息 = "| 来源 : " + 来源.Ado.ConnectionString.Substring(20, 20) + " | 目标 : " + 目标[0].Ado.ConnectionString.Substring(20, 20);
            Syncprogress = 0;
            SyncInfo = "开始初次同步数据";
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, "开始初次同步数据" + 一般信息, null, DSID);
            if (强制类别同步)
            {
                if (来源类别 != null) 
                {
                    同步类别_新版(DSID, 来源类别, 目标[0], sw, 一般信息);
                }
            }

            if (强制客户同步)
            {
                if (来源客户 != null)
                {
                    同步客户(DSID, 来源客户, 目标[0], sw, 一般信息);
                }
            }

            if (强制商品同步)
            {
                if (来源商品 != null)
                {
                    强制同步商品(DSID, 来源商品, 目标[0], sw, 一般信息);
                }
            }

            sw.Stop();
            SyncInfo = 耗时(sw) + " | 导入完成！" + 一般信息;
            NLogUtil.WriteDBLog(LogLevel.Info, LogType.Operate, SyncInfo, null, DSID);

            return SyncInfo;
        }

        /// <summary>
        /// Formats elapsed time as minutes:seconds':milliseconds without padding; 1 min 5.25 s
        /// gives "1:5':250". Elapsed.Minutes drops whole hours, so 1 h 2 min shows as 2.
        /// </summary>
        private static string 耗时(Stopwatch sw)
        {
            return string.Format("{0}:{1}':{2}", sw.Elapsed.Minutes, sw.Elapsed.Seconds, sw.Elapsed.Milliseconds);
        }
        /// <summary>
        /// /共享图片显示并更新图片列 app会使用UserCode.jpg尝试查询图片显示
        /// </summary>
        public string 检查图片是否存在(bool 预览 = true)
        {
            // Runs 检查图片 against this DSID's own database and the folder
            // FolderPath/DSIDsin/Product, previewing by default; errors are logged and returned as
            // text rather than thrown.
            var sw = new Stopwatch();
            sw.Start();
            try
            {
                var strResult = 检查图片(公共.appSetting.DSID, _connector.ib连接数据(公共.appSetting.DSID), 预览, Path.Combine(公共.FolderPath, 公共.appSetting.DSIDsin), "Product");
                return (预览 ? "预览" : "检查图片") + "总耗时" + 耗时(sw) + Environment.NewLine + strResult;
            }
            catch (Exception e)
            {
                Logger.LogError("检查图片.  错误: " + e.Message);
                return "检查图片.  错误: " + e.Message;
            }
        }

        /// <summary>
        /// 共享图片显示并更新图片列 app会使用UserCode.jpg尝试查询图片显示
        /// </summary>
        public static string 检查图片(string DSID, IFreeSql 来源, bool 预览 = false, string CurrentRootReal = "", string 子目录 = "Product", int 批量更新 = 500, int 批次更新执行间隔 = 2000)
        {
            // Sets each cached product's Picture to "Exist" or "NoExist" depending on whether
            // <root>/<子目录>/<UserCode>.jpg is on disk, and lists the missing codes. It shares the
            // "_SyncProducts" cache key with Sync同步数据 but caches for 600 seconds; in preview only
            // counts and the list are produced.
            var sw = new Stopwatch();
            sw.Start();
            var sb图片存在 = 0;
            var sb图片不存在 = 0;
            var 存在图片 = RedisHelper.CacheShell(DSID + "_SyncProducts", 600, () =>
            {
                return 来源.Select<ProductsLite>().OrderBy(a => a.ProductID).ToList();
            });
            var sb = new StringBuilder();
            var update = 来源.Update<ProductsLite>();
            var update列表 = new List<ProductsLite>();
            foreach (var item in 存在图片)
            {
                // A null UserCode gives the file name ".jpg".
                if (!System.IO.File.Exists(Path.Combine(CurrentRootReal, 子目录, item.UserCode + ".jpg")))
                {
                    sb.AppendLine(item.UserCode ?? "");
                    sb图片不存在 += 1;
                    if (!预览)
                    {
                        item.Picture = "NoExist";
                    }
                }
                else
                {
                    sb图片存在 += 1;
                    if (!预览)
                    {
                        item.Picture = "Exist";
                    }
                }
                update列表.Add(item);
            }
            if (!预览)
            {
                for (int i = 0; i < update列表.Count; i += 批量更新)
                {
                    try
                    {
                        // Only the Picture column is written; a failed slice is skipped silently
                        // and the loop moves on.
                        update
                            .SetSource(update列表.Skip(i).Take(批量更新))
                            .UpdateColumns(a => new { a.Picture })
                            .ExecuteAffrows();
                        System.Diagnostics.Debug.WriteLine(DateTime.Now.ToString() +
                            string.Format(" : 批量更新 {0}/{1}", i, update列表.Count / 批量更新));
                        Thread.Sleep(批次更新执行间隔);
                    }
                    catch { ; }
                }
            }
            // Found count, missing count, then one missing UserCode per line.
            string strResult =
               "图片存在 : " + sb图片存在 + System.Environment.NewLine + System.Environment.NewLine +
               "图片不存在 :  " + sb图片不存在 + System.Environment.NewLine + System.Environment.NewLine +
               sb.ToString();
            return strResult;
        }

        /// <summary>
        /// 添加计划任务;
        /// </summary>
        public string 计划同步(string DSID, int 目标ID)
        {
            // Scheduled runs always force category and customer sync and never the product
            // truncate.
            bool 强制类别同步, 强制客户同步, 强制商品同步;
            强制类别同步 = true;
            强制客户同步 = true;
            强制商品同步 = false;
            // Settings come from uploads/<DSID>.ini under HostEnvironment with ':', ',', '.' and
            // '*' removed, so DSID "ab:1.2" reads "ab12.ini".
            string appSettingIni = System.IO.Path.Combine(公共.HostEnvironment, "uploads",
                    DSID.Replace(":", "").Replace(",", "").Replace(".", "").Replace("*", "") + ".ini");
            AppSetting appSetting = new AppSetting();
            appSetting = appSetting.Web读取设置(appSettingIni);
            // 目标ID indexes COREIDS and must be in range; an empty COREID or a null connection
            // returns an error text before any sync.
            if (string.IsNullOrEmpty(appSetting.COREIDS[目标ID].COREID))
            {
                return "故障,请重试!";
            }
            var DB目标 = _connector.ib连接数据(appSetting.COREIDS[目标ID].COREID);
            if (DB目标 is null)
            {
                return "故障II,请重试!";
            }
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Update, "同步 " + appSetting.COREIDS[目标ID].COREID + " ", null, DSID);
            var strResult = "";
            // Positional arguments: 预览 false, 序号 0, then purchase-price, status, price tier,
            // no-price tag and name options from the settings. No category or customer lists are
            // passed, so those steps inside Sync同步数据 do nothing. The report is only logged;
            // callers get "OK" whenever Sync同步数据 returns.
            strResult += Sync同步数据(DSID, new() { appSetting.COREIDS[目标ID].COREID }, _connector.ib连接数据(DSID),
                                new() { DB目标 }, 强制类别同步, 强制客户同步, 强制商品同步,false,0, appSetting.SyncPricePurchase,
                                appSetting.SyncStatus, appSetting.COREIDS[目标ID].SyncPrice, appSetting.UnsyncPriceTag, appSetting.COREIDS[目标ID].SyncProductName);
            Logger.LogInformation(strResult);
            return "OK";
        }

        public string 计划同步测试(string DSID)
        {
            // Sends only the refreshInfo message and touches no data.
            SignalRconnection?.SendMessageToGroup(DSID, "refreshInfo", "", "");
            return "ok";
        }
        #endregion
        #region 回调处理 处理
        //显示类别
        public delegate void SyncHandler2(int number, int count, string status);

        /// <summary>
        /// Raised by 导入app图片 once per product with the running index, the total and the failure
        /// count.
        /// </summary>
        public  event SyncHandler2 SyncEvent2;

        protected void OnSyncEvent2(int number, int count, string message)
        {
            SyncEvent2?.Invoke(number, count, message);
        }
        public string 更新类别格式()
        {
            // Strips one trailing backslash from category paths in this service's own database:
            // "Food\Fruit\" becomes "Food\Fruit", and a name ending in two backslashes keeps one.
            Fsql.Update<Categories>().Set(a => a.CategoryName2.Substring(0, a.CategoryName2.Length - 1)).Where(a => a.CategoryName2.EndsWith("\\")).ExecuteAffrows();
            return "更新类别格式 OK";
        }
        public async Task<string> 导入app图片(string appPhotoUrl = null)
        {
            // Falls back to AppPhotoUrl from the settings; with neither set nothing is downloaded.
            appPhotoUrl = appPhotoUrl ?? 公共.appSetting.AppPhotoUrl;
            if (string.IsNullOrEmpty(appPhotoUrl))
            {
                return "导入来源未设置,停止导入! (例如:https://photos.example/sync/uxxx/sync/)";
            }
            // Codes and picture names of products with a Picture value, cached for an hour under a
            // key of their own.
            var Products来源 = RedisHelper.CacheShell(公共.appSetting.DSID + "_DownloadAppPhoto_Product", 3600, () =>
            {
                return Fsql.Select<ProductsLite>().Where(a => !string.IsNullOrEmpty(a.Picture)).ToList(a => new { a.UserCode, a.Picture });
            });
            var FileName = Path.Combine(公共.FolderPath, 公共.appSetting.DSIDsin, "Product");
            var 序号 = 0;
            var 失败 = 0;
            foreach (var item in Products来源)
            {
                序号++;
                // Downloads <url>/<Picture>.jpg into the Product folder as <UserCode>.jpg, one
                // file at a time.
                var res = await DownloadImags(appPhotoUrl + "/" + item.Picture + ".jpg", Path.Combine(FileName, item.UserCode + ".jpg"));
                if (!res)
                {
                    失败++;
                };
                OnSyncEvent2(序号, Products来源.Count, "失败:" + 失败);
            }

            return "导入APP图片 OK";
        }
        /// <summary>
        /// Returns true without a request when the file already exists and is non-empty. Otherwise
        /// the whole response is read into memory and written out; any failure is printed and
        /// reported as false, never thrown.
        /// </summary>
        static async Task<bool> DownloadImags(string url, string savefilename)
        {
            try
            {
                if (System.IO.File.Exists(savefilename) && new System.IO.FileInfo(savefilename).Length > 0)
                {
                    return true;
                }
                using (System.Net.Http.HttpClient client = new System.Net.Http.HttpClient())
                {
                    // EscapeUriString percent-encodes characters such as spaces in the picture
                    // name before the request.
                    System.Uri uri = new System.Uri(System.Uri.EscapeUriString(url));
                    byte[] urlContents = await client.GetByteArrayAsync(uri);
                    using (System.IO.FileStream fs = new System.IO.FileStream(savefilename, System.IO.FileMode.OpenOrCreate))
                    {
                        fs.Write(urlContents, 0, urlContents.Length);
                    }
                }
            }
            catch (Exception e)
            {
                System.Console.WriteLine(savefilename + "  " + e.Message);
                return false;
            }
            return true;
        }
        #endregion
        #region sage数据库
        /// <summary>
        /// Replaces the whole target Products table with the given Sage products, skipping entries
        /// with a blank CategoryID; the return text reports the inserted row count.
        /// </summary>
        public static string 强制同步商品(string DSID, List<sage_Products> 来源, IFreeSql 目标, Stopwatch sw, string 一般信息)
        {
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 商品清空" + 一般信息, null, DSID);
            List<ProductsLite> res = new List<ProductsLite>();
            var 序号 = 0;
            foreach (var item in 来源.Where(a => !string.IsNullOrWhiteSpace(a.CategoryID)).ToList())
            {
                var tempProducts = new ProductsLite
                {
                    UserCode = item.UserCode,
                    BarCode = item.BarCode,
                    ProductName = item.ProductName,
                    ProductName2 = item.ProductName2,
                    QuantityPerUnit = item.QuantityPerUnit,
                    QuantityPerUnit2nd = item.QuantityPerUnit2nd,
                    PricePurchase = item.PricePurchase,
                    UnitPrice = item.UnitPrice,
                    UnitPrice2 = item.UnitPrice2,
                    UnitPrice3 = item.UnitPrice3,
                    UnitPrice4 = item.UnitPrice4,
                    Tax = Convert.ToSingle(item.Tax),
                    Discount = item.Discount.ToInt(),
                    UnitsInStock = (double)item.UnitsInStock,
                    StorageLocation = item.StorageLocation,
                    Remark = item.Remark,
                    CategoryID = item.CategoryID.ToInt()
                };
                res.Add(tempProducts);
            }
            // The truncate and the insert run inside one FreeSql transaction, which rolls back if
            // either throws.
            目标.Transaction(() =>
            {
                目标.Ado.ExecuteNonQuery("TRUNCATE TABLE Products;");
                序号 += 目标.Insert<ProductsLite>(res).ExecuteAffrows();
            });

            var SyncInfo = 耗时(sw) + " | 强制同步商品" + 一般信息 + ".成功" + 序号;
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, SyncInfo, null, DSID);
            return SyncInfo;
        }
        
        /// <summary>
        /// Returns null when DSID is set and SageDataService reports data for code; otherwise an
        /// error text, so callers treat any non-null result as failure.
        /// </summary>
        public string 同步预处理_新版(string DSID, int? code = null) 
        { 
            if (string.IsNullOrEmpty(DSID))
            {
                return "同步预处理故障,请重试!";
            }
            if (sageDataService.IsFin(code) == null)
            {
                return "同步预处理:Sage数据未就绪,请稍后重试!";
            }

            return null;
        }

        /// <summary>
        /// Shortcut that fetches products for code and uses this DSID's database.
        /// </summary>
        public string 强制同步商品_新版(string DSID,int code) =>
           强制同步商品_新版(DSID, null, null, null, null, code);
        /// <summary>
        /// Merges Sage products into the target: rows matched by UserCode (case-insensitive against
        /// the Sage user code or barcode) are overwritten, the rest inserted, in slices of the
        /// 1000-row field with 2 s pauses. Null parameters are filled from SageDataService and the
        /// DSID connection, and readiness is checked only when no list is passed. Rows with a blank
        /// SUBCATEGID_0 are ignored.
        /// </summary>
        public string 强制同步商品_新版(string DSID, List<sage_PROTO_ZITMNAPPCH> 来源=null, IFreeSql 目标=null,Stopwatch sw=null,string 一般信息=null,int? code = null)
        {
            sw ??= new Stopwatch();
            sw.Start();
            一般信息 ??= "| 来源 : Sage | 目标 : " + DSID;
            var count更新 = 0;
            var count新添 = 0;
            var 批次更新执行间隔 = 2000;
            var sbErr = new StringBuilder();
            if (string.IsNullOrEmpty(DSID))
            {
                return "强制同步商品故障,请重试!";
            }
            if ( 来源 is null && sageDataService.IsFin(code) == null)
            {
                return "强制同步商品:Sage数据未就绪,请稍后重试!";
            }
            目标 ??= _connector.ib连接数据(DSID);
            来源 ??= sageDataService.GetProducts(code);
            var 目标商品列表 = 目标.Select<ProductsLite>().ToList(); 
            var Insert列表 = new List<ProductsLite>();
            var Update列表 = new List<ProductsLite>();
            var update = 目标.Update<ProductsLite>();
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 商品清空" + 一般信息, null, DSID);
            foreach (var item_ in 来源.Where(a => !string.IsNullOrWhiteSpace(a.SUBCATEGID_0)).ToList())
            {
                // More than one match is written to the target's sale log and the Sage row is
                // skipped.
                var tempProduct = 目标商品列表.Where(a => a.UserCode.Equals(item_.USERCODE_0, StringComparison.OrdinalIgnoreCase) || a.UserCode.Equals(item_.BARCODE_0, StringComparison.OrdinalIgnoreCase)).ToList();
                if (tempProduct.Count > 1)
                {
                    var strDuplicate = item_.USERCODE_0 + " / " + item_.BARCODE_0 + " 对应有" + tempProduct.Count + "个商品" + 一般信息;
                    POSLogService.saleLog(目标, "Sage同步商品: " + strDuplicate + " ", SysLog类型.同步故障, 0, 0);
                    continue;
                }
                else if(tempProduct.Count > 0)
                { 
                    // Updates the loaded row in place, keeping its ProductID; both pack-size
                    // fields take QTYPERUNIT_0, ProductName3 holds ZFECRECEP_0 as "yyyy-MM-dd
                    // HH:mm:ss", and a new UUID is issued on every run.
                    var item = tempProduct.First();
                    item.UserCode = item_.USERCODE_0;
                    item.BarCode = item_.BARCODE_0 ;
                    item.ProductName = item_.PRODUCTNAME_0 ;
                    item.ProductName2 = item_.PRODUCTNAME_ES ;
                    item.QuantityPerUnit = item_.QTYPERUNIT_0; ;
                    item.QuantityPerUnit2nd = item_.QTYPERUNIT_0;
                    item.UnitsInStock = (double)item_.UNITSINSTOCK_0;
                    item.ProductName3 = item_.ZFECRECEP_0.ToString("yyyy-MM-dd HH:mm:ss");
                    // ZESTADO_0 wins; ADDINFO_0 is used only when ZESTADO_0 is blank.
                    item.Leng5Remark = string.IsNullOrWhiteSpace (item_.ZESTADO_0)? item_.ADDINFO_0 : item_.ZESTADO_0;
                    item.CategoryID = item_.SUBCATEGID_0.ToInt();
                    item.PricePurchase = item_.PRICEPURCHAS_0;
                    item.UnitPrice = item_.PV_0;
                    item.UnitPrice2 = item_.PMM_0;
                    item.UnitPrice3 = item_.PMG_0;
                    item.Leng2Remark = "已同步";
                    item.UUID = Guid.NewGuid();
                    Update列表.Add(item);
                }
                else
                {
                    var item = new ProductsLite
                    {
                        UserCode = item_.USERCODE_0,
                        BarCode = item_.BARCODE_0,
                        ProductName = item_.PRODUCTNAME_0,
                        ProductName2 = item_.PRODUCTNAME_ES,
                        QuantityPerUnit = item_.QTYPERUNIT_0,
                        QuantityPerUnit2nd = item_.QTYPERUNIT_0,
                        UnitsInStock = (double)item_.UNITSINSTOCK_0,
                        ProductName3 = item_.ZFECRECEP_0.ToString("yyyy-MM-dd HH:mm:ss"),
                        Leng5Remark = string.IsNullOrWhiteSpace(item_.ZESTADO_0) ? item_.ADDINFO_0 : item_.ZESTADO_0,
                        CategoryID = item_.SUBCATEGID_0.ToInt(),
                        PricePurchase = item_.PRICEPURCHAS_0,
                        UnitPrice = item_.PV_0,
                        UnitPrice2 = item_.PMM_0,
                        UnitPrice3 = item_.PMG_0,
                        UUID = Guid.NewGuid(),
                        Leng2Remark = "已同步",
                    };
                    Insert列表.Add(item);
                }
            }
            try
            {
                // Every target product is first set to zero stock and "未同步"; rows written below
                // set "已同步" and their stock again, so products absent from Sage end with stock 0
                // and "未同步". This reset stays in place if later slices fail.
                目标.Update<ProductsLite>().Set(a => new ProductsLite { UnitsInStock = 0, Leng2Remark = "未同步" }).Where(a => true).ExecuteAffrows();
                var ignoreColumns = new string[] { nameof(ProductsLite.ProductID) };
                for (int i = 0; i < Update列表.Count; i += 批量更新)
                {
                    try
                    {
                        // Shows the slice index, e.g. i = 2000 with 5,500 rows gives "2/5".
                        SyncInfo = DateTime.Now.ToString() + string.Format(" : 批量更新 {0}/{1}", i / 批量更新, Update列表.Count / 批量更新);
                        System.Diagnostics.Debug.WriteLine(SyncInfo);
                        count更新 += update.SetSource(Update列表.Skip(i).Take(批量更新)).ExecuteAffrows();
                        Thread.Sleep(批次更新执行间隔);
                    }
                    catch  (Exception ex)
                    {
                        var strDetail = 耗时(sw) + " | 异常 " + 一般信息;
                        sbErr.AppendLine(strDetail + "异常 : " + ex.Message);
                        NLogUtil.WriteDBLog(LogLevel.Warn, LogType.Operate, strDetail, new Exception(strDetail, ex), DSID);
                    }
                }

                for (int i = 0; i < Insert列表.Count; i += 批量更新)
                {
                    try
                    {
                        count新添 +=
                        目标.Insert<ProductsLite>(Insert列表.Skip(i).Take(批量更新)).IgnoreColumns(ignoreColumns).ExecuteAffrows();
                        Thread.Sleep(批次更新执行间隔);
                    }
                    catch (Exception ex)
                    {
                        var strDetail = 耗时(sw) + " | 异常 " + 一般信息;
                        sbErr.AppendLine(strDetail + "异常 : " + ex.Message);
                        NLogUtil.WriteDBLog(LogLevel.Warn, LogType.Operate, strDetail, new Exception(strDetail, ex), DSID);
                    }
                }
            }
            catch (Exception ex)
            {
                var strDetail = 耗时(sw) + " | 异常 " + 一般信息;
                sbErr.AppendLine(strDetail + "异常 : " + ex.Message);
                NLogUtil.WriteDBLog(LogLevel.Warn, LogType.Operate, strDetail, new Exception(strDetail, ex), DSID);
            }
            // Summary with inserted and updated counts and errors, logged under SysLog类型.同步故障
            // whatever the outcome.
            SyncInfo = string.Format("{0} | 同步商品_新版{1}.新添{2}，更新{3}，错误 {4}", 耗时(sw), 一般信息, count新添, count更新, sbErr);
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, SyncInfo, null, DSID);
            POSLogService.saleLog(目标, "Sage同步商品: " + SyncInfo + " ", SysLog类型.同步故障, 0, 0);
            return SyncInfo;
        }

        /// <summary>
        /// Price tier from TIPOTARIFA_0: "PV" gives 1, "PMM" 2, "PMG" 3, anything else 4. The
        /// comparison is case-sensitive, so "pv" gives 4.
        /// </summary>
        private static int 价格规则(sage_PROTO_ZBPCNAPP item) =>
            item.TIPOTARIFA_0.Equals("PMM") ? 2 : item.TIPOTARIFA_0.Equals("PMG") ? 3 : item.TIPOTARIFA_0.Equals("PV") ? 1 : 4;

        /// <summary>
        /// Same mapping for sage_Customer.
        /// </summary>
        private static int 价格规则(sage_Customer item) =>
            item.TIPOTARIFA_0.Equals("PMM") ? 2 : item.TIPOTARIFA_0.Equals("PMG") ? 3 : item.TIPOTARIFA_0.Equals("PV") ? 1 : 4;

        /// <summary>
        /// Replaces all customers except CustomerID 1 with the Sage list in one transaction,
        /// skipping entries without CUSTOMERID_0. The customer id becomes the login name and also
        /// the password when USERPASSW_0 is blank; VIPID keeps the Sage ROWID.
        /// </summary>
        public static string 同步客户(string DSID, List<sage_Customer> 来源, IFreeSql 目标, Stopwatch sw, string 一般信息)
        {
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 客户清空" + 一般信息, null, DSID);
            List<CustomersLite> res = new List<CustomersLite>();
            var 序号 = 0;
            foreach (var item in 来源.Where(a => !string.IsNullOrWhiteSpace(a.CUSTOMERID_0)).ToList())
            {
                var tempsage_Customer = new CustomersLite
                {
                    CompanyName = item.CUSTOMERNAME_0,
                    Phone = item.TEL_0,
                    TaxNumber = item.CRN_0,
                    Address = item.ADDRESS_0,
                    City = item.CITY_0,
                    VIPID = item.ROWID.ToString(),
                    app = true,
                    username = item.CUSTOMERID_0,
                    pw = string.IsNullOrWhiteSpace(item.USERPASSW_0) ? item.CUSTOMERID_0 : item.USERPASSW_0
                };
                res.Add(tempsage_Customer);
            }
            目标.Transaction(() =>
            {
                目标.Delete<CustomersLite>().Where(a => a.CustomerID != 1).ExecuteAffrows();
                序号 += 目标.Insert<CustomersLite>(res).ExecuteAffrows();
            });
            var SyncInfo = 耗时(sw) + " | 同步客户" + 一般信息 + ".成功" + 序号;
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, SyncInfo, null, DSID);
            return SyncInfo;
        }

        public string 同步客户_新版(string DSID, int code) =>
            同步客户_新版(DSID, null, null, null, null, code);
        /// <summary>
        /// Same replacement as 同步客户 plus price tier and email, with list and connection filled in
        /// when not passed. The inserts run in 1000-row slices inside the delete's transaction, so
        /// a failing slice rolls back the whole step.
        /// </summary>
        public string 同步客户_新版(string DSID, List<sage_PROTO_ZBPCNAPP> 来源 =null, IFreeSql 目标=null,Stopwatch sw=null,string 一般信息 = null,int? code = null)
        {
            sw ??= new Stopwatch();
            sw.Start();
            一般信息 ??= "| 来源 : Sage | 目标 : " + DSID;
            List<CustomersLite> res = new List<CustomersLite>();
            if (string.IsNullOrEmpty(DSID))
            {
                return "同步客户故障,请重试!";
            }
            if (来源 is null && sageDataService.IsFin(code) == null)
            {
                return "同步客户:Sage数据未就绪,请稍后重试!";
            }
            目标 ??= _connector.ib连接数据(DSID);
            来源 ??= sageDataService.GetCustomers(code);
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 客户清空" + 一般信息, null, DSID);
            var count = 0;
            foreach (var item in 来源.Where(a => !string.IsNullOrWhiteSpace(a.CUSTOMERID_0)).ToList())
            {
                var tempsage_Customer = new CustomersLite
                {
                    CompanyName = item.CUSTOMERNAME_0,
                    Phone = item.TEL_0,
                    TaxNumber = item.CRN_0,
                    Address = item.ADDRESS_0,
                    City = item.CITY_0,
                    VIPID = item.ROWID.ToString(),
                    app = true,
                    username = item.CUSTOMERID_0,
                    pw = string.IsNullOrWhiteSpace(item.USERPASSW_0) ? item.CUSTOMERID_0 : item.USERPASSW_0,
                    PriceType = 价格规则(item),
                    email = item.MAIL_0
                };
                res.Add(tempsage_Customer);
            }
            目标.Transaction(() =>
            {
                目标.Delete<CustomersLite>().Where(a => a.CustomerID != 1).ExecuteAffrows();
                
                {                    
                    for (int i = 0; i < res.Count; i += 批量更新)
                    {                    
                        // With 2,500 customers the trace shows 0/2, 1/2 and 2/2.
                        var s1 = $"同步客户,分批{i / 批量更新}/{res.Count / 批量更新},更新开始";
                        Logger.LogTrace(s1); 
                        count += 目标.Insert<CustomersLite>(res.Skip(i).Take(批量更新).ToList()).ExecuteAffrows();
                    }
                }
            });


            var SyncInfo = string.Format("{0} | 同步客户_新版{1}.成功{2}", 耗时(sw), 一般信息, count);
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, SyncInfo, null, DSID);
            return SyncInfo;
        }

        /// <summary>
        /// Replaces app users and addresses that came from Sage: deletes rows marked "sage", then
        /// inserts new ones keeping ROWID as both user ID and address MiniUserID. All steps share
        /// one transaction.
        /// </summary>
        public static string 同步APP客户(string DSID, List<sage_Customer> 来源, IFreeSql 目标, Stopwatch sw, string 一般信息)
        {
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | APP客户清空" + 一般信息, null, DSID);
            List<MiniUsers> res = new List<MiniUsers>();
            List<MiniUsersAddres> miniUsersAddress = new List<MiniUsersAddres>();
            var 序号 = 0;
            foreach (var item in 来源.Where(a => !string.IsNullOrWhiteSpace(a.CUSTOMERID_0)).ToList())
            {
                var temp_MiniUsers = new MiniUsers
                {
                    ID = item.ROWID,
                    SellerID = 1,
                    openId = item.CUSTOMERID_0,
                    name = "vip",
                    username = item.CUSTOMERID_0,
                    hash = string.IsNullOrWhiteSpace(item.USERPASSW_0) ? item.CUSTOMERID_0 : item.USERPASSW_0,
                    description = item.CUSTOMERNAME_0,
                    avatar = StaticURL.DefaultUserIcon,
                    source = "sage",
                    pricetype = 价格规则(item)
                };
                var temp_MiniUsersAddress = new MiniUsersAddres
                {
                    MiniUserID = item.ROWID,
                    CompanyName = item.CUSTOMERNAME_0,
                    CustomerName = item.CUSTOMERNAME_0,
                    LinkmanPhone = item.TEL_0,
                    Adder = item.ADDRESS_0,
                    City = item.CITY_0,
                    Street = item.ADDRESS_0,
                    TaxNumber = item.CRN_0,
                    source = "sage"
                };
                res.Add(temp_MiniUsers);
                miniUsersAddress.Add(temp_MiniUsersAddress);
            }
            目标.Transaction(() =>
            {
                目标.Delete<MiniUsers>().Where(a => a.description == "sage" || a.source == "sage").ExecuteAffrows();
                目标.Delete<MiniUsersAddres>().Where(a => a.source == "sage").ExecuteAffrows();
                // Identity insert lets the Sage ROWID be stored as the MiniUsers ID and is
                // switched off again inside the same transaction.
                目标.Ado.ExecuteNonQuery($"set identity_insert {nameof(MiniUsers)} ON;");
                序号 += 目标.Insert<MiniUsers>(res).InsertIdentity().ExecuteAffrows();
                目标.Insert<MiniUsersAddres>(miniUsersAddress).ExecuteAffrows();
                目标.Ado.ExecuteNonQuery($"set identity_insert {nameof(MiniUsers)} OFF;");
            });
            var SyncInfo = 耗时(sw) + " | 同步APP客户" + 一般信息 + ".成功" + 序号;
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, SyncInfo, null, DSID);
            return SyncInfo;
        }

        public string 同步APP客户_新版(string DSID, int code) =>
            同步APP客户_新版(DSID, null, null, null, null, code);
        /// <summary>
        /// Upserts Sage customers as app users instead of deleting them, so existing users keep
        /// their IDs and addresses. Readiness is checked with CLIENTESIsFin when no list is passed.
        /// </summary>
        public string 同步APP客户_新版(string DSID, List<sage_PROTO_ZBPCNAPP> 来源 = null, IFreeSql 目标 = null,Stopwatch sw=null,string 一般信息 = null,int? code = null)
        {
            sw ??= new Stopwatch();
            sw.Start();
            一般信息 ??= "| 来源 : Sage | 目标 : " + DSID;
            if (string.IsNullOrEmpty(DSID))
            {
                return "同步APP客户故障,请重试!";
            }
            if (来源 is null && !sageDataService.CLIENTESIsFin(code))
            {
                return "同步APP客户:Sage数据未就绪,请稍后重试!";
            }
            目标 ??= _connector.ib连接数据(DSID);
            来源 ??= sageDataService.GetCustomers(code);
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | APP客户清空" + 一般信息, null, DSID);
            List<MiniUsers> res = new List<MiniUsers>();
            List<MiniUsersAddres> miniUsersAddress = new List<MiniUsersAddres>();
            var count = 0;
            foreach (var item in 来源.Where(a => !string.IsNullOrWhiteSpace(a.CUSTOMERID_0)).ToList())
            {
                var temp_MiniUsers = new MiniUsers
                {
                    SellerID = 1,
                    openId = item.CUSTOMERID_0,
                    name = "vip",
                    username = item.CUSTOMERID_0,
                    hash = string.IsNullOrWhiteSpace(item.USERPASSW_0) ? item.CUSTOMERID_0 : item.USERPASSW_0,
                    description = item.CUSTOMERNAME_0,
                    avatar = StaticURL.DefaultUserIcon,
                    source = "sage",
                    mail = item.MAIL_0,
                    pricetype = 价格规则(item),
                    ModifyDate = DateTime.Now
                };
                var temp_MiniUsersAddress = new MiniUsersAddres
                {
                    openId = item.CUSTOMERID_0,
                    CompanyName = item.CUSTOMERNAME_0,
                    CustomerName = item.CUSTOMERNAME_0,
                    LinkmanPhone = string.IsNullOrWhiteSpace(item.TEL_0) ? "0000" : item.TEL_0,
                    Adder = string.IsNullOrWhiteSpace(item.ADDRESS_0) ? "none" : item.ADDRESS_0,
                    City = string.IsNullOrWhiteSpace(item.CITY_0) ? "none" : item.CITY_0,
                    Street = string.IsNullOrWhiteSpace(item.ADDRESS_0) ? "none" : item.ADDRESS_0,
                    TaxNumber = string.IsNullOrWhiteSpace(item.CRN_0) ? "none" : item.CRN_0,
                    source = "sage",
                    Province = "none",
                    Country =string.IsNullOrWhiteSpace(item.COUNTRY_0) ? "none" : item.COUNTRY_0,
                    Zip = string.IsNullOrWhiteSpace(item.POSCOD_0) ? "0000" : item.POSCOD_0,
                    Email = item.MAIL_0
                };
                res.Add(temp_MiniUsers);
                miniUsersAddress.Add(temp_MiniUsersAddress);
            }
            // Collects usernames flagged as deletion requests, without the "[APP申请删除账号]" suffix,
            // and re-appends the suffix to matching incoming users so the flag survives the sync;
            // stored "C100[APP申请删除账号]" turns incoming "C100" into "C100[APP申请删除账号]".
            List<String> APP申请删除账号列表 = 目标.Select<MiniUsers>().Where(a => a.username.Contains("APP申请删除账号")).ToList(a => a.username.Replace("[APP申请删除账号]", ""));
            res.ForEach(a => {
                if (APP申请删除账号列表.Contains(a.username)) {
                    a.username += "[APP申请删除账号]";
                }
            });
            var APP客户 = 目标.Select<MiniUsers>().Where(a => a.description == "sage" || a.source == "sage").ToList();
            var APP客户地址 = 目标.Select<MiniUsersAddres>().Where(a => a.source == "sage").ToList();
            // Incoming users whose username equals an existing Sage user reuse that ID; their
            // address gets the same MiniUserID and the existing address ID, or 0 when the user had
            // none.
            res.ForEach(a =>
            {
                if (APP客户.Any(x => x.username == a.username))
                {
                    a.ID = APP客户.Where(x => x.username == a.username).First().ID;
                    miniUsersAddress.Where(x => x.openId == a.openId).First().MiniUserID = a.ID;
                    miniUsersAddress.Where(x => x.openId == a.openId).First().ID = APP客户地址.FirstOrDefault(x => x.MiniUserID == a.ID)?.ID ?? 0;
                }
            });
            // All current Sage users are marked "sage_last" first; each user in this run is
            // written back with "sage", so users no longer sent by Sage keep "sage_last".
            目标.Update<MiniUsers>().Set(a => a.source == "sage_last").Where(a => a.description == "sage" || a.source == "sage").ExecuteAffrows();
            {
                for (int i = 0; i < res.Count; i += 批量更新)
                {
                    var s1 = $"同步APP客户,分批{i / 批量更新}/{res.Count / 批量更新},更新开始";
                    Logger.LogTrace(s1);
                    var end = res.Skip(i).Take(批量更新).ToList();
                    // InsertOrUpdate decides per row by the primary key set above.
                    count += 目标.InsertOrUpdate<MiniUsers>().SetSource(end).ExecuteAffrows();
                }
            }
            // Reads the Sage users back to give new addresses the MiniUserID of the user with the
            // same openId; First throws if no such user exists.
            var 新APP客户 = 目标.Select<MiniUsers>().Where(a => a.source == "sage").ToList();
            miniUsersAddress.Where(x => x.MiniUserID == 0).ToList().ForEach(x => x.MiniUserID = 新APP客户.First(a => a.openId == x.openId).ID);
            {
                for (int i = 0; i < miniUsersAddress.Count; i += 批量更新)
                {
                    var s1 = $"同步APP客户地址,分批{i / 批量更新}/{miniUsersAddress.Count / 批量更新},更新开始";
                    Logger.LogTrace(s1);
                    目标.InsertOrUpdate<MiniUsersAddres>().SetSource(miniUsersAddress.Skip(i).Take(批量更新).ToList()).ExecuteAffrows();
                }
            }

            var SyncInfo = string.Format("{0} | 同步APP客户_新版{1}.成功{2}", 耗时(sw), 一般信息, count);
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, SyncInfo, null, DSID);
            POSLogService.saleLog(目标, "Sage同步APP客户: " + SyncInfo + " ", SysLog类型.同步故障, 0, 0);
            return SyncInfo;
        }

        public string 同步类别_新版(string DSID, int code) =>
            同步类别_新版(DSID, null, null, null, null, code);
        /// <summary>
        /// Replaces the target Categories table with the Sage categories, keeping each CategoryID
        /// as the identity value and skipping entries with a blank CategoryID.
        /// </summary>
        public string 同步类别_新版(string DSID,List<sage_Categories> 来源 = null, IFreeSql 目标 = null, Stopwatch sw = null, string 一般信息 = null, int? code = null) 
        {
            sw ??= new Stopwatch();
            sw.Start();
            一般信息 ??= "| 来源 : Sage | 目标 : " + DSID;
            if (string.IsNullOrEmpty(DSID))
            {
                return "同步类别故障,请重试!";
            }
            if (来源 == null && sageDataService.IsFin(code) == null)
            { 
                return "同步类别:Sage数据未就绪,请稍后重试!";
            }
            目标 ??= _connector.ib连接数据(DSID);
            来源 ??= sageDataService.GetCategorys(code);
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 类别清空" + 一般信息, null, DSID);
            List<CategoriesES> res = new List<CategoriesES>();
            var count = 0;
            foreach (var item in 来源.Where(a => !string.IsNullOrWhiteSpace(a.CategoryID)).ToList())
            {
                var tempsage_PROTO_Categories = new CategoriesES
                {                 
                    CategoryID = item.CategoryID.ToInt(),
                    CategoryName = item.CategoryName,
                    CategoryName2 = item.CategoryName2,
                    CategoryNameES = item.CategoryNameES,
                    CategoryName2ES = item.CategoryName2ES,
                    Description = item.Description,
                    type1 = item.type1,
                    Reserve_function = item.Reserve_function                    
                };
                res.Add(tempsage_PROTO_Categories);
            }
            目标.Transaction(() =>
            {
                目标.Ado.ExecuteNonQuery("TRUNCATE TABLE Categories;");
                // Identity insert is needed for the explicit CategoryID values and is switched off
                // again inside the same transaction as the truncate.
                目标.Ado.ExecuteNonQuery($"set identity_insert {nameof(Categories)} ON;");
                count += 目标.Insert<CategoriesES>(res).InsertIdentity().ExecuteAffrows();
                目标.Ado.ExecuteNonQuery($"set identity_insert {nameof(Categories)} OFF;");
            });
            var SyncInfo = string.Format("{0} | 同步类别{1}.成功{2}", 耗时(sw), 一般信息, count);
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, SyncInfo, null, DSID);
            POSLogService.saleLog(目标, "Sage同步类别: " + SyncInfo + " ", SysLog类型.同步故障, 0, 0);
            return SyncInfo;
        }

        public string 同步订单状态(string DSID, int code) =>
            同步订单状态(DSID, null, null, null, code);
        /// <summary>
        /// Marks target mini orders as "已收货" when their MiniOrderId, as text, appears among the
        /// APPORDERID values from Sage for code. No readiness check is made; a null or empty list
        /// is reported, logged and written to the sale log as a failure.
        /// </summary>
        public string 同步订单状态(string DSID, IFreeSql 目标 = null,Stopwatch sw=null,string 一般信息 = null, int? code = null)
        {
            sw ??= new Stopwatch();
            sw.Start();
            一般信息 ??= "| 来源 : Sage | 目标 : " + DSID;
            if (string.IsNullOrEmpty(DSID))
            {
                return "处理同步订单状态故障,请重试!";
            }
            目标 ??= _connector.ib连接数据(DSID);
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, 耗时(sw) + " | 同步订单状态" + 一般信息, null, DSID);
            List<sage_PROTO_ZSOHNAPP_Dto> OrderStatusList = sageDataService.GetOrdersStatus(code);
            if (OrderStatusList != null && OrderStatusList.Any())
            {
                var listStatus = OrderStatusList.Select(a => a.APPORDERID).ToList();
                if (listStatus != null && listStatus.Any())
                {
                    // Contains on the captured list becomes an IN comparison against the string
                    // form of MiniOrderId.
                    var count = 目标.Update<MiniOrders>().Set(a => a.Status == "已收货").Where(a => listStatus.Contains(a.MiniOrderId.ToString())).ExecuteAffrows();
                   var SyncInfo = string.Format("{0} | 同步订单状态{1}.成功{2}", 耗时(sw), 一般信息, count);
                    NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, SyncInfo, null, DSID);
                    return SyncInfo;
                }
            }
            
            string strReuslt = 耗时(sw) + " | 同步订单状态" + 一般信息 + "失败";
            NLogUtil.WriteDBLog(LogLevel.Trace, LogType.Operate, strReuslt, null, DSID);
            POSLogService.saleLog(目标, "Sage同步订单状态: " + strReuslt + " ", SysLog类型.同步故障, 0, 0);
            return strReuslt;
        }

        /// <summary>
        /// Returns early when Sage data for code is missing or older than the stored SystemEvents
        /// date; otherwise syncs categories, then products, with a shared stopwatch, and records
        /// the combined result in that row, creating it on the first run. Equal timestamps count as
        /// new data, since only a strictly earlier time is skipped.
        /// </summary>
        public string 同步Sage队列任务(string DSID, int code)
        {
            var sw = new Stopwatch();
            sw.Start();
            var 一般信息 = "| 来源 : Sage | 目标 : " + DSID;
            if (string.IsNullOrEmpty(DSID))
            {
                return "同步Sage队列故障,请重试!";
            }
            var 创建时间 = sageDataService.IsFin(code);
            if (创建时间 is null)
            {
                return "同步Sage队列任务:Sage数据未就绪,请稍后重试!";
            }
            var 目标 = _connector.ib连接数据(DSID);
            // First() yields null when no event row exists yet, which both branches below handle.
            var lastSystemEvents = 目标.Select<SystemEvents>().Where(a => a.EventsType == 事件类型.同步Sage队列任务 && a.AssociationTable == "同步Sage队列任务").First();
            if (lastSystemEvents != null &&　创建时间 < lastSystemEvents.EventsDate)
            {
                return "无新数据. 上次同步时间戳:" + lastSystemEvents.EventsDate.Value.ToStringLong() + ",最新数据:" + 创建时间.Value.ToStringLong() + ".";
            }
            else
            {
                var res = "最新数据:" + 创建时间.Value.ToStringLong();
                res += this.同步类别_新版(DSID, null, null, sw, 一般信息, code) + ".";
                res += this.强制同步商品_新版(DSID, null, null, sw, 一般信息, code) + ".";
                if (lastSystemEvents is not null)
                {
                    // An existing row is completed with the new result text and saved; otherwise a
                    // new row is inserted.
                    lastSystemEvents.Complete(事件类型.同步Sage队列任务, res, "同步Sage队列任务");
                    目标.Update<SystemEvents>().SetSource(lastSystemEvents).ExecuteAffrows();
                }
                else
                {
                    lastSystemEvents = new SystemEvents(事件类型.同步Sage队列任务, res, "同步Sage队列任务");
                    目标.Insert<SystemEvents>().AppendData(lastSystemEvents).ExecuteAffrows();
                }
                return res;
            }
        }


        #endregion
    }

}
