/*
 * Brings one POS database forward step by step, from the version number stored in the Dbver table
 * up to verFinal. 升级POS数据库Unique reads the first Dbver row into the shared vers field, creating
 * that table with a row at version 1 if the read throws. It then loops: each pass runs the switch
 * case for the current number, which may sync tables, run raw SQL or fix data. It then writes the
 * new number back and re-reads the row, so the next pass starts from the stored value. A step that
 * throws is logged, passed to connectorErrHadle and skipped by moving up one version, and
 * 升级POS数据库II runs for the same database once the loop ends.
 */
using DORVOLIO;
using FreeSql;
using System;
using System.Data;
using System.Linq;
using DORVOLIO.Models.Entity;
using DORVOLIO.Helpers;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Base;
using DORVOLIO.Models;
using DORVOLIO.Models.Restaurant;
using DORVOLIO.EnumsRes;
using static DORVOLIO.Enums;

namespace DORVOLIO.Services
{
    public partial class Connector
    {
        /// <summary>
        /// dbname is used in two forms: with ':', ',', '.' and '*' removed as the key passed to
        /// ib.Get, and unchanged for every ExecuteNonQuery call. IsResVer switches whole blocks of
        /// steps. When it is false, the guarded work on Products, Categories, Customers, Orders and
        /// Order Details runs. When it is true, those blocks are skipped, and a few steps run only
        /// in that mode. Either way the version number still advances through every case. The
        /// method returns nothing; progress goes out through OnExec and OnUpdateMessageEvent.
        /// </summary>
        public void 升级POS数据库Unique(String dbname, bool IsResVer)
        {
                // OnExec is invoked with ?. here and in the loop, so a caller that never
                // subscribes gets no progress text and no exception.
                OnExec?.Invoke("Check ver...");
                // Example: a dbname of "shop.db:2" becomes the key "shopdb2". Only this cleaned
                // key goes to ib.Get; all raw SQL below receives the original dbname.
                var qw = dbname.Replace(":", "").Replace(",", "").Replace(".", "").Replace("*", "");
                // fsql is the FreeSql handle that every step below uses for table syncs, typed
                // updates and counts, and its Ado.DataType decides which steps use SQL Server-only
                // statements.
                var fsql = ib.Get(qw);//获取访问对象
                try
                {
                    // The version record is the Dbver row with the lowest id. Every later read of
                    // vers uses the same OrderBy(a => a.id).First(), so all passes agree on which
                    // row holds the number.
                    vers = fsql.Select<Dbver>().OrderBy(a => a.id).First();
                }
                catch (Exception)
                {
                    // When reading the version row throws, the database is treated as one that has
                    // never been upgraded. Three foreign keys between Orders, Order Details,
                    // Products and Customers are dropped before Dbver is created. Each drop is
                    // wrapped in IF OBJECT_ID(..., 'F') IS NOT NULL, so it does nothing when that
                    // key is absent and cannot stop the step.
                    ExecuteNonQuery(dbname, @"IF OBJECT_ID(N'[dbo].[FK_Order Details_Products]', 'F') IS NOT NULL ALTER TABLE [Order Details] DROP CONSTRAINT [FK_Order Details_Products];");
                    ExecuteNonQuery(dbname, @"IF OBJECT_ID(N'[dbo].[FK_Orders_Customers]', 'F') IS NOT NULL ALTER TABLE Orders DROP CONSTRAINT[FK_Orders_Customers];");
                    ExecuteNonQuery(dbname, @"IF OBJECT_ID(N'[dbo].[FK_Order Details_Orders]', 'F') IS NOT NULL ALTER TABLE[Order Details] DROP CONSTRAINT[FK_Order Details_Orders]; ");
                    // FreeSql's CodeFirst.SyncStructure<T> creates the table for T or brings its
                    // columns in line with the entity mapping. Here it creates Dbver, and most
                    // later cases are a single such call followed by the next version number.
                    fsql.CodeFirst.SyncStructure<Dbver>();
                    // The seed row is inserted only when the table is empty, so rerunning this
                    // path does not add a second version row. A new database therefore starts the
                    // loop at version 1.
                    if (fsql.Select<Dbver>().Count() == 0) fsql.Insert(new Dbver { ver = 1 }).ExecuteAffrows();
                    vers = fsql.Select<Dbver>().OrderBy(a => a.id).First();
                }

                // The loop runs while the stored number is below verFinal. Example: a stored 402
                // with verFinal 404 gives two passes, 402 to 403 and then 403 to 404. A database
                // already at or above verFinal runs no step and goes straight to 升级POS数据库II.
                while (vers.ver < verFinal)
                {
                    // The try covers a single pass, so an exception in one version's step does not
                    // end the loop. The catch below moves the number on and the loop tries the
                    // next version.
                    try
                    {
                        // The version being attempted is logged before its step runs, so a failing
                        // step can be matched to its number in the log.
                        Ultis.Log($"升级POS数据库Unique ver {vers.ver}");
                        // Each case does the work for its labelled version and then sets vers.ver
                        // to the number to store. Labels stacked over one body, such as 2 and 3,
                        // send any of those versions through the same work to the same target. A
                        // number with no case falls to default, which only moves it up by one.
                        switch (vers.ver)
                        {
                            // Version 1 holds the first large migration. It drops the same three
                            // foreign keys as the creation path, rotates backups of Products and
                            // Categories, and adds the mini-program tables. A database created
                            // through the catch above runs these drops twice, which the OBJECT_ID
                            // guards make harmless.
                            case 1:
                                ExecuteNonQuery(dbname, @"IF OBJECT_ID(N'[dbo].[FK_Order Details_Products]', 'F') IS NOT NULL ALTER TABLE [Order Details] DROP CONSTRAINT [FK_Order Details_Products];");
                                ExecuteNonQuery(dbname, @"IF OBJECT_ID(N'[dbo].[FK_Orders_Customers]', 'F') IS NOT NULL ALTER TABLE Orders DROP CONSTRAINT[FK_Orders_Customers];");
                                ExecuteNonQuery(dbname, @"IF OBJECT_ID(N'[dbo].[FK_Order Details_Orders]', 'F') IS NOT NULL ALTER TABLE[Order Details] DROP CONSTRAINT[FK_Order Details_Orders]; ");

                                // Backup rotation for Products and Categories runs in a fixed
                                // order. The older _BakV0_0 copy is dropped first, because
                                // sp_rename cannot rename onto an existing name. Then _BakV0 is
                                // renamed to _BakV0_0. Last, SELECT INTO, which creates its target
                                // and fails if that table exists, copies the live table into a
                                // fresh _BakV0.
                                ExecuteNonQuery(dbname, @"DROP TABLE Products_BakV0_0");
                                ExecuteNonQuery(dbname, @"DROP TABLE Categories_BakV0_0");
                                ExecuteNonQuery(dbname, @"EXEC sp_rename 'Products_BakV0', 'Products_BakV0_0'");
                                ExecuteNonQuery(dbname, @"EXEC sp_rename 'Categories_BakV0', 'Categories_BakV0_0'");
                                ExecuteNonQuery(dbname, @"SELECT * INTO Products_BakV0 FROM Products");
                                ExecuteNonQuery(dbname, @"SELECT * INTO Categories_BakV0 FROM Categories");

                                // 修复餐馆商品表重复编号 runs after the backups are taken and before Products
                                // and Categories are synced. The backup therefore holds the rows
                                // as they were before this call touched them.
                                修复餐馆商品表重复编号(dbname);
                                // With IsResVer true, Products and Categories are not synced at
                                // this step. Later steps that sync them unconditionally, such as
                                // versions 6, 12 and 15 for Products, still do so in that mode.
                                if (!IsResVer)
                                {
                                    fsql.CodeFirst.SyncStructure<Products>();
                                    fsql.CodeFirst.SyncStructure<Categories>();
                                }
                                //小程序增加表
                                fsql.CodeFirst.SyncStructure<MiniOrders>();
                                // The eight mini-program tables, from MiniOrders to
                                // MiniUsersAddres, are all synced in this same step before
                                // 初始化miniApp数据 is called.
                                fsql.CodeFirst.SyncStructure<MiniOrderDetails>();
                                fsql.CodeFirst.SyncStructure<Seller>();
                                fsql.CodeFirst.SyncStructure<SellerSupport>();
                                fsql.CodeFirst.SyncStructure<SellerPics>();
                                fsql.CodeFirst.SyncStructure<SellerInfos>();
                                fsql.CodeFirst.SyncStructure<MiniUsers>();
                                fsql.CodeFirst.SyncStructure<MiniUsersAddres>();
                                // 初始化miniApp数据 is the last call of this step and runs only after
                                // every table sync above it has returned.
                                初始化miniApp数据(dbname);
                                // vers.ver is set only at the end of a case. If anything above
                                // throws, vers.ver still holds 1 and the catch stores 2, so a
                                // partly done step is not retried on the next run.
                                vers.ver = 2; break;
                            // Versions 2 and 3 share one body and both land on 4. A database
                            // stored at 3 does the same single MiniUsers sync as one stored at 2.
                            case 2:
                            case 3:
                                fsql.CodeFirst.SyncStructure<MiniUsers>();
                                vers.ver = 4; break;
                            case 4:
                                // Version 4 syncs Categories before Products, the reverse of the
                                // order at version 1, and skips both when IsResVer is true.
                                if (!IsResVer)
                                {
                                    fsql.CodeFirst.SyncStructure<Categories>();
                                    fsql.CodeFirst.SyncStructure<Products>();
                                }
                                vers.ver = 5; break;
                            case 5:
                                fsql.CodeFirst.SyncStructure<IndexConfig>();
                                vers.ver = 6; break;
                            case 6:
                                fsql.CodeFirst.SyncStructure<Products>();
                                vers.ver = 7; break;
                            case 7:
                                // This raw ALTER sets Products.UUID to nvarchar(450) NULL directly
                                // instead of through a sync. SQL Server statements like this one
                                // are sent whatever fsql.Ado.DataType is, since this step has no
                                // DataType test.
                                ExecuteNonQuery(dbname, @"alter table Products alter column UUID nvarchar(450) NULL;");
                                vers.ver = 8; break;
                            case 8:
                                // Promotions and PromotionProducts are synced here and then synced
                                // again at versions 9, 10 and 20. Each of those later syncs
                                // reapplies the entity mapping as it stands when that step runs.
                                fsql.CodeFirst.SyncStructure<Promotions>();
                                fsql.CodeFirst.SyncStructure<PromotionProducts>();
                                vers.ver = 9; break;
                            case 9:
                                fsql.CodeFirst.SyncStructure<Promotions>();
                                vers.ver = 10; break;
                            case 10:
                                fsql.CodeFirst.SyncStructure<PromotionProducts>();
                                fsql.CodeFirst.SyncStructure<ProductsPics>();
                                vers.ver = 11; break;
                            case 11:
                                fsql.CodeFirst.SyncStructure<Seller>();
                                vers.ver = 12; break;
                            case 12:
                                fsql.CodeFirst.SyncStructure<Products>();
                                vers.ver = 13; break;
                            case 13:
                                fsql.CodeFirst.SyncStructure<MiniOrders>();
                                vers.ver = 14; break;
                            case 14:
                                fsql.CodeFirst.SyncStructure<MiniUsers>();
                                vers.ver = 15; break;
                            case 15:
                                fsql.CodeFirst.SyncStructure<Products>();
                                vers.ver = 16; break;
                            case 16:
                                fsql.CodeFirst.SyncStructure<Spec>();
                                fsql.CodeFirst.SyncStructure<SpecChildList>();
                                fsql.CodeFirst.SyncStructure<SpecList>();
                                vers.ver = 17; break;
                            case 17:
                                // ALTER TABLE ... ADD DEFAULT on SQL Server affects only rows
                                // inserted later, and existing NULLs stay NULL. Version 18
                                // therefore repeats these defaults and adds explicit UPDATEs for
                                // the existing rows.
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((0)) FOR[UnitsOnPurchase];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((0)) FOR[UnitsOnOrder];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((0)) FOR[UnitsInStock];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((1)) FOR[QuantityPerUnit];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((1)) FOR[QuantityPerUnit2nd];");
                                vers.ver = 18; break;
                            case 18:
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((0)) FOR[UnitsOnPurchase];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((0)) FOR[UnitsOnOrder];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((0)) FOR[UnitsInStock];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((1)) FOR[QuantityPerUnit];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((1)) FOR[QuantityPerUnit2nd];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((0)) FOR[Discount];");
                                // These UPDATEs replace NULL with 0 in Discount, UnitsInStock,
                                // UnitsOnOrder and UnitsOnPurchase for rows that existed before
                                // the defaults above. Example: a product with UnitsInStock NULL
                                // reads 0 after this step.
                                ExecuteNonQuery(dbname, @"update Products set Discount=0 where Discount is null;");
                                ExecuteNonQuery(dbname, @"update Products set UnitsInStock=0 where UnitsInStock is null;");
                                ExecuteNonQuery(dbname, @"update Products set UnitsOnOrder=0 where UnitsOnOrder is null;");
                                ExecuteNonQuery(dbname, @"update Products set UnitsOnPurchase=0 where UnitsOnPurchase is null;");
                                vers.ver = 19; break;
                            case 19:
                                // TaxInclude gets a default of 1 on both Purchase and Orders.
                                // Existing rows keep whatever value they held, because no UPDATE
                                // follows in this step.
                                ExecuteNonQuery(dbname, @"ALTER TABLE Purchase ADD  DEFAULT((1)) FOR[TaxInclude];");
                                ExecuteNonQuery(dbname, @"ALTER TABLE Orders ADD  DEFAULT((1)) FOR[TaxInclude];");
                                vers.ver = 20; break;
                            case 20:
                                fsql.CodeFirst.SyncStructure<Promotions>();
                                fsql.CodeFirst.SyncStructure<PromotionProducts>();
                                vers.ver = 21; break;
                            case 21:
                                ExecuteNonQuery(dbname, @"ALTER TABLE Products ADD  DEFAULT((0)) FOR[Tax];");
                                ExecuteNonQuery(dbname, @"update Products set Tax=0 where Tax is null;");
                                vers.ver = 22; break;
                            case 22:
                                // SellerID is added as a nullable int with DEFAULT 1. Without WITH
                                // VALUES, SQL Server fills only rows inserted later, so existing
                                // customers keep NULL in this column.
                                ExecuteNonQuery(dbname, @"alter table [Customers] add SellerID int DEFAULT 1;");
                                vers.ver = 23; break;
                            case 23:
                                // Version 23 jumps straight to 25 after syncing both purchase
                                // tables, so the PurchaseDetails sync of case 24 is already
                                // covered. Case 24 runs only for a database that was stored at 24
                                // before this code reached it.
                                fsql.CodeFirst.SyncStructure<Purchase>();
                                fsql.CodeFirst.SyncStructure<PurchaseDetails>();
                                vers.ver = 25; break;
                            case 24:
                                fsql.CodeFirst.SyncStructure<PurchaseDetails>();
                                vers.ver = 25; break;
                            // Versions 25 and 26 do no work and only move the number on, like 28,
                            // 46, 219 and 256 further down.
                            case 25:
                                vers.ver = 26; break;
                            case 26:
                                vers.ver = 27; break;
                            case 27:
                                fsql.CodeFirst.SyncStructure<InvoiceSerial>();
                                fsql.CodeFirst.SyncStructure<InvoiceSerialInfo>();
                                // The three InvoiceSerialInfo rows are inserted with default
                                // property values and no count check. Every time this step runs,
                                // three more rows are added.
                                fsql.Insert(new InvoiceSerialInfo()).ExecuteAffrows();
                                fsql.Insert(new InvoiceSerialInfo()).ExecuteAffrows();
                                fsql.Insert(new InvoiceSerialInfo()).ExecuteAffrows();
                                vers.ver = 28; break;
                            case 28:
                                vers.ver = 29; break;
                            case 29:
                                fsql.CodeFirst.SyncStructure<OrdersAnalysis>();
                                vers.ver = 30; break;
                            case 30:
                                fsql.CodeFirst.SyncStructure<InvoiceSerial>();
                                fsql.CodeFirst.SyncStructure<InvoiceSerialInfo>();
                                vers.ver = 31; break;
                            case 31:
                                if (!IsResVer)
                                {
                                    fsql.CodeFirst.SyncStructure<Categories>();
                                }
                                vers.ver = 32; break;
                            case 32:
                                // CusGroupName is created as a table, while Customers.CusGroup is
                                // added by raw ALTER as a nullable int. Existing customers
                                // therefore have NULL in CusGroup.
                                fsql.CodeFirst.SyncStructure<CusGroupName>();
                                ExecuteNonQuery(dbname, @"alter table [Customers] add CusGroup int null;");
                                vers.ver = 33; break;
                            case 33:
                                // fjson on Orders is widened to nvarchar(3000). ALTER COLUMN
                                // without NULL or NOT NULL makes the column nullable in SQL
                                // Server's default setting.
                                ExecuteNonQuery(dbname, @"ALTER table Orders ALTER COLUMN fjson nvarchar(3000);");
                                vers.ver = 34; break;
                            case 34:
                                fsql.CodeFirst.SyncStructure<ExtOrders>();
                                vers.ver = 35; break;
                            case 35:
                                fsql.CodeFirst.SyncStructure<ExtOrders>();
                                vers.ver = 36; break;
                            case 36:
                                // Version 36 creates the member and coupon tables: AppNotice,
                                // MemberLevel, Coupon, CouponList and WxUsers. Seller is resynced
                                // in the same step.
                                fsql.CodeFirst.SyncStructure<AppNotice>();
                                fsql.CodeFirst.SyncStructure<Seller>();
                                fsql.CodeFirst.SyncStructure<MemberLevel>();
                                fsql.CodeFirst.SyncStructure<Coupon>();
                                fsql.CodeFirst.SyncStructure<CouponList>();
                                fsql.CodeFirst.SyncStructure<WxUsers>();
                                vers.ver = 37; break;
                            case 37:
                                // Rows whose confirmKey is null or an empty string are given "0".
                                // Rows that already hold any other text are left as they are.
                                fsql.Update<Seller>().Set(a => a.confirmKey == "0").Where(a => string.IsNullOrEmpty(a.confirmKey)).ExecuteAffrows();
                                vers.ver = 38; break;
                            case 38:
                            // Versions 38, 39 and 40 all resync Seller and land on 41.
                            case 39:
                            case 40:
                                fsql.CodeFirst.SyncStructure<Seller>();
                                vers.ver = 41; break;
                            case 41:
                                fsql.CodeFirst.SyncStructure<SysVer>();
                                // The insert sets only uniVer. The update then writes all four
                                // numbers onto the row whose primary key is 1. That is the row
                                // just inserted only when SysVer was empty, so with an older row
                                // present the new row keeps only uniVer 42.
                                fsql.Insert(new SysVer { uniVer = 42 }).ExecuteAffrows();
                                fsql.Update<SysVer>(1).Set(a => a.uniVer == 42).Set(a => a.oldVer == 120).Set(a => a.configWeb == 130).Set(a => a.configLocal == 28).ExecuteAffrows();
                                vers.ver = 42; break;
                            case 42:
                                fsql.CodeFirst.SyncStructure<MemberVoucherPlot>();
                                // One MemberVoucherPlot row is seeded with these settings and no
                                // emptiness check. Version 44 then adds four more values to the
                                // row with key 1 through Update<MemberVoucherPlot>(1).
                                fsql.Insert(new MemberVoucherPlot { MembersDay = 1, ValueThresholdAnnual = 400, ValueThresholdMonthly = 600, BirthdayVouchers = false }).ExecuteAffrows();
                                vers.ver = 43; break;
                            case 43:
                                fsql.CodeFirst.SyncStructure<WxUsers>();
                                vers.ver = 44; break;
                            case 44:
                                fsql.CodeFirst.SyncStructure<MemberVoucherPlot>();
                                fsql.Update<MemberVoucherPlot>(1).Set(a => a.MembersDayUptoAmount == 120).Set(a => a.MembersDayoffValue == 3).Set(a => a.MembersPrivilegeCardUptoAmount == 90).Set(a => a.MembersPrivilegeCardValue == 3).ExecuteAffrows();
                                vers.ver = 45; break;
                            case 45:
                                fsql.CodeFirst.SyncStructure<WxUsers>();
                                vers.ver = 46; break;
                            case 46:
                                vers.ver = 47; break;
                            case 47:
                                // Products gets its own two-generation backup under the _BakV1
                                // names, taken before the sync. The copy in Products_BakV1 is the
                                // table as it was just before version 47 changed it.
                                ExecuteNonQuery(dbname, @"DROP TABLE Products_BakV1_0");
                                ExecuteNonQuery(dbname, @"EXEC sp_rename 'Products_BakV1', 'Products_BakV1_0'");
                                ExecuteNonQuery(dbname, @"SELECT * INTO Products_BakV1 FROM Products");
                                fsql.CodeFirst.SyncStructure<Products>();
                                vers.ver = 48; break;
                            case 48:
                                // The same backup rotation is applied to Customers under the
                                // _BakV1 names, and only when IsResVer is false. The sync then
                                // runs against the live table.
                                if (!IsResVer)
                                {
                                    ExecuteNonQuery(dbname, @"DROP TABLE Customers_BakV1_0");
                                    ExecuteNonQuery(dbname, @"EXEC sp_rename 'Customers_BakV1', 'Customers_BakV1_0'");
                                    ExecuteNonQuery(dbname, @"SELECT * INTO Customers_BakV1 FROM Customers");
                                    fsql.CodeFirst.SyncStructure<Customers>();
                                }
                                vers.ver = 49; break;
                            case 49:
                            case 50:
                            case 51:
                                // Versions 49 to 51 share one body that rotates a Customers backup
                                // under the _BakV3 names, syncs Customers and sets defaults. With
                                // IsResVer true the step does nothing but still lands on 52.
                                if (!IsResVer)
                                {
                                    ExecuteNonQuery(dbname, @"DROP TABLE Customers_BakV3_0");
                                    ExecuteNonQuery(dbname, @"EXEC sp_rename 'Customers_BakV3', 'Customers_BakV3_0'");
                                    ExecuteNonQuery(dbname, @"SELECT * INTO Customers_BakV3 FROM Customers");
                                    fsql.CodeFirst.SyncStructure<Customers>();
                                    // 添加默认值(table, column, value) returns the SQL that
                                    // ExecuteNonQuery runs. Here it is applied to eleven Customers
                                    // columns after the sync, so columns that the sync adds are
                                    // present when their defaults are set.
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "ConsumerOnOrder", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "ConsumerOnPurchase", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "Discount", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "PayDays", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "Prepaid", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "Order", "1"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "TaxType", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "PriceType", "1"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "app", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "SellerID", "1"));
                                    ExecuteNonQuery(dbname, 添加默认值("Customers", "CusGroup", "1"));
                                }
                                vers.ver = 52; break;
                            case 52:
                                // Four mini-app tables are created here: collects, browsing
                                // history, index sections and carousel items.
                                fsql.CodeFirst.SyncStructure<AppCollects>();
                                fsql.CodeFirst.SyncStructure<AppCustomerBrowsingHistory>();
                                fsql.CodeFirst.SyncStructure<AppIndexSection>();
                                fsql.CodeFirst.SyncStructure<AppCarouselList>();
                                vers.ver = 53; break;
                            case 53:
                                // Status columns in four tables are rewritten from text to number
                                // codes. Each table is checked with Count() > 0 first, so an empty
                                // table is skipped without running its UPDATEs.
                                if (fsql.Select<Coupon>().Count() > 0)
                                {
                                    // Each value maps to its code by an exact match. For example,
                                    // a Coupon row whose Status is N'停用' becomes 1. A status text
                                    // not in this list keeps its text.
                                    ExecuteNonQuery(dbname, @"update Coupon set Status = 0 where Status = N'启用'");
                                    ExecuteNonQuery(dbname, @"update Coupon set Status = 1 where Status = N'停用'");
                                    ExecuteNonQuery(dbname, @"update Coupon set Status = 2 where Status = N'过期'");
                                    ExecuteNonQuery(dbname, @"update Coupon set Status = 3 where Status = N'学生卡'");
                                    ExecuteNonQuery(dbname, @"update Coupon set Status = 4 where Status = N'特权卡'");
                                    ExecuteNonQuery(dbname, @"update Coupon set Status = 5 where Status = N'月回馈'");
                                    ExecuteNonQuery(dbname, @"update Coupon set Status = 6 where Status = N'年回馈'");
                                    ExecuteNonQuery(dbname, @"update Coupon set Status = 7 where Status = N'已使用'");
                                    ExecuteNonQuery(dbname, @"update Coupon set Status = 8 where Status = N'满立减'");
                                }
                                if (fsql.Select<CouponList>().Count() > 0)
                                {
                                    ExecuteNonQuery(dbname, @"update CouponList set Status = 0 where Status = N'启用'");
                                    ExecuteNonQuery(dbname, @"update CouponList set Status = 1 where Status = N'停用'");
                                    ExecuteNonQuery(dbname, @"update CouponList set Status = 2 where Status = N'过期'");
                                    ExecuteNonQuery(dbname, @"update CouponList set Status = 3 where Status = N'学生卡'");
                                    ExecuteNonQuery(dbname, @"update CouponList set Status = 4 where Status = N'特权卡'");
                                    ExecuteNonQuery(dbname, @"update CouponList set Status = 5 where Status = N'月回馈'");
                                    ExecuteNonQuery(dbname, @"update CouponList set Status = 6 where Status = N'年回馈'");
                                    ExecuteNonQuery(dbname, @"update CouponList set Status = 7 where Status = N'已使用'");
                                    ExecuteNonQuery(dbname, @"update CouponList set Status = 8 where Status = N'满立减'");
                                }
                                if (fsql.Select<MemberVoucherPlot>().Count() > 0)
                                {
                                    // MemberVoucherPlot.MembersDayType uses its own three-value
                                    // scale, 0 to 2, separate from the coupon codes above.
                                    ExecuteNonQuery(dbname, @"update MemberVoucherPlot set MembersDayType = 0 where MembersDayType = N'无'");
                                    ExecuteNonQuery(dbname, @"update MemberVoucherPlot set MembersDayType = 1 where MembersDayType = N'折上折'");
                                    ExecuteNonQuery(dbname, @"update MemberVoucherPlot set MembersDayType = 2 where MembersDayType = N'特权卡'");
                                }
                                if (fsql.Select<WxUsers>().Count() > 0)
                                {
                                    // WxUsers.Status gets a three-value scale, 0 to 2, with the
                                    // same exact-match rule as the coupon statuses.
                                    ExecuteNonQuery(dbname, @"update WxUsers set Status=0 where Status=N'正常'");
                                    ExecuteNonQuery(dbname, @"update WxUsers set Status=1 where Status=N'需要注意'");
                                    ExecuteNonQuery(dbname, @"update WxUsers set Status=2 where Status=N'冻结'");
                                }
                                // The syncs come after the text-to-number rewrites, so by the time
                                // each table is synced its status column already holds number
                                // strings rather than words.
                                fsql.CodeFirst.SyncStructure<Coupon>();
                                fsql.CodeFirst.SyncStructure<CouponList>();
                                fsql.CodeFirst.SyncStructure<MemberVoucherPlot>();
                                fsql.CodeFirst.SyncStructure<WxUsers>();
                                fsql.CodeFirst.SyncStructure<AppIndexSection>();
                                fsql.CodeFirst.SyncStructure<AppCarouselList>();
                                vers.ver = 54; break;
                            case 54:
                                fsql.CodeFirst.SyncStructure<AppIndexSection>();
                                fsql.CodeFirst.SyncStructure<AppCarouselList>();
                                vers.ver = 55; break;
                            case 55:
                                fsql.CodeFirst.SyncStructure<SystemAlarm>();
                                vers.ver = 56; break;
                            case 56:
                                // Four AppSetting rows, a general one and three numbered ones, are
                                // seeded only when the table is empty. The same seeding is
                                // repeated at versions 385 to 387.
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                if (fsql.Select<AppSetting>().Count() == 0)
                                {
                                    fsql.Insert(new AppSetting { SettingName = "通用配置" }).ExecuteAffrows();
                                    fsql.Insert(new AppSetting { SettingName = "配置1" }).ExecuteAffrows();
                                    fsql.Insert(new AppSetting { SettingName = "配置2" }).ExecuteAffrows();
                                    fsql.Insert(new AppSetting { SettingName = "配置3" }).ExecuteAffrows();
                                }
                                vers.ver = 57; break;
                            case 57:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 58; break;
                            case 58:
                                fsql.CodeFirst.SyncStructure<cus_log>();
                                vers.ver = 59; break;
                            case 59:
                            case 60:
                                fsql.CodeFirst.SyncStructure<ProductsComparisonList>();
                                vers.ver = 61; break;
                            case 61:
                            case 62:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 63; break;
                            case 63:
                                fsql.CodeFirst.SyncStructure<ConfigWeb>();
                                vers.ver = 64; break;
                            case 64:
                                // PriceBasePrint is added as a nullable DECIMAL(19,3) with DEFAULT
                                // 0. As with other defaults added without WITH VALUES, existing
                                // detail lines keep NULL and only new lines get 0.
                                ExecuteNonQuery(dbname, @"alter table [Order Details] add PriceBasePrint DECIMAL(19,3) DEFAULT 0;");
                                vers.ver = 65; break;
                            case 65:
                                fsql.CodeFirst.SyncStructure<DORVOLIO.Models.Entity.Config>();
                                vers.ver = 66; break;
                            case 66:
                                fsql.CodeFirst.SyncStructure<ProductsComparisonList>();
                                vers.ver = 67; break;
                            case 67:
                                if (!IsResVer)
                                {
                                    // DiscountII is added to Orders with a default that does not
                                    // reach existing rows. The typed update right after it
                                    // replaces those NULLs with 0.
                                    ExecuteNonQuery(dbname, @"alter table Orders add DiscountII float DEFAULT 0;");
                                    // The update goes through OrdersLite with a 300-second command
                                    // timeout. It writes 0 only where DiscountII is null, so a
                                    // rerun on an already filled table changes no rows.
                                    var sssss = fsql.Update<OrdersLite>().Set(a => a.DiscountII == 0).CommandTimeout(300).Where(a => a.DiscountII == null).ExecuteAffrows();
                                }
                                vers.ver = 68; break;
                            case 68:
                                if (!IsResVer)
                                {
                                    fsql.CodeFirst.SyncStructure<OrderDiscount>();
                                }
                                vers.ver = 69; break;
                            case 69:
                                if (!IsResVer)
                                {
                                    // On SQL Server with more than 1000 Order Details rows, the
                                    // three float columns are added by raw ALTER. Otherwise,
                                    // including any other database type, OrderDetails is synced.
                                    // Example: 5000 rows on SQL Server take the ALTER path; 800
                                    // rows take the sync.
                                    if (fsql.Ado.DataType == DataType.SqlServer && fsql.Select<OrderDetails>().Count() > 1000)
                                    {
                                        ExecuteNonQuery(dbname, @"alter table [Order Details] add field1 float DEFAULT 0;");
                                        ExecuteNonQuery(dbname, @"alter table [Order Details] add field2 float DEFAULT 0;");
                                        ExecuteNonQuery(dbname, @"alter table [Order Details] add field3 float DEFAULT 0;");
                                    }
                                    else
                                        fsql.CodeFirst.SyncStructure<OrderDetails>();
                                }
                                vers.ver = 70; break;
                            case 70:
                                // ResOrderDetails is synced only when IsResVer is true. The other
                                // mode just moves the number from 70 to 71.
                                if (IsResVer)
                                    fsql.CodeFirst.SyncStructure<ResOrderDetails>();
                                vers.ver = 71; break;
                            case 71:
                                if (!IsResVer)
                                {
                                    fsql.Update<CustomersLite>().Set(a => a.hide == false).Where(a => a.hide == false).ExecuteAffrows();
                                    fsql.Update<SuppliersLite>().Set(a => a.hide == false).Where(a => a.hide == false).ExecuteAffrows();
                                }
                                // Fifteen Config columns get a default of 0. This block has no
                                // IsResVer or DataType test, so it runs for both modes and any
                                // database type.
                                ExecuteNonQuery(dbname, 添加默认值("Config", "EditProduct", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "EditCustomer", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority_Vouchers", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "OrderList", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "ReportDay", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "ReportMonth", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "ReportHide", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "CustomerPay", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "DelDB", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Config", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "User_hide", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "webaut", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority1", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority2", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority3", "0"));
                                vers.ver = 72; break;
                            case 72:
                                if (!IsResVer)
                                {
                                    // The row-count test is made separately for Orders and for
                                    // Order Details. A database can therefore add Orders columns
                                    // by raw ALTER while syncing OrderDetails, or the other way
                                    // round. Example: 2000 orders and 500 detail lines on SQL
                                    // Server give ALTERs on Orders and a sync of OrderDetails.
                                    if (fsql.Ado.DataType == DataType.SqlServer && fsql.Select<OrdersLite>().Count() > 1000)
                                    {
                                        ExecuteNonQuery(dbname, @"alter table Orders add Employee2ID int null;");
                                        ExecuteNonQuery(dbname, @"alter table Orders add PickupManID int null;");
                                        ExecuteNonQuery(dbname, @"alter table Orders add SalesManID int null;");
                                    }
                                    else
                                        fsql.CodeFirst.SyncStructure<Orders>();
                                    if (fsql.Ado.DataType == DataType.SqlServer && fsql.Select<OrderDetails>().Count() > 1000)
                                    {
                                        ExecuteNonQuery(dbname, @"alter table [Order Details] add DiscountO float DEFAULT 0;");
                                        ExecuteNonQuery(dbname, @"alter table [Order Details] add DiscountI float DEFAULT 0;");
                                        ExecuteNonQuery(dbname, @"alter table [Order Details] add DiscountII float DEFAULT 0;");
                                    }
                                    else
                                        fsql.CodeFirst.SyncStructure<OrderDetails>();
                                }
                                vers.ver = 73; break;
                            case 73:
                                if (!IsResVer)
                                {
                                    // Version 73 uses the same over-1000-rows test on Orders. The
                                    // raw path adds only ReserveID and SalesMan, while the sync
                                    // path brings every Orders column in line with the entity.
                                    if (fsql.Ado.DataType == DataType.SqlServer && fsql.Select<OrdersLite>().Count() > 1000)
                                    {
                                        ExecuteNonQuery(dbname, @"alter table Orders add ReserveID int NULL;");
                                        ExecuteNonQuery(dbname, @"alter table Orders add SalesMan nvarchar(100) NULL;");
                                    }
                                    else
                                        fsql.CodeFirst.SyncStructure<Orders>();
                                }
                                vers.ver = 74; break;
                            case 74:
                                if (!IsResVer)
                                {
                                    // Option1 NULLs are set to 0 first, then the defaults are
                                    // added. Existing rows and later inserts both end up with 0.
                                    // Order Details and Purchase Details are written in brackets
                                    // because their table names contain a space.
                                    if (fsql.Ado.DataType == DataType.SqlServer)
                                    {
                                        ExecuteNonQuery(dbname, @"update [Order Details] set [Option1]=0 where [Option1] is null;");
                                        ExecuteNonQuery(dbname, @"update [Purchase Details] set [Option1]=0 where [Option1] is null;");
                                        ExecuteNonQuery(dbname, @"update [Products] set [Option1]=0 where [Option1] is null;");
                                        ExecuteNonQuery(dbname, 添加默认值("[Order Details]", "Option1", "0"));
                                        ExecuteNonQuery(dbname, 添加默认值("[Purchase Details]", "Option1", "0"));
                                        ExecuteNonQuery(dbname, 添加默认值("Products", "Option1", "0"));
                                    }
                                }
                                vers.ver = 75; break;
                            case 75:
                                fsql.CodeFirst.SyncStructure<SellerPics>();
                                vers.ver = 76; break;
                            case 76:
                                fsql.CodeFirst.SyncStructure<ProductsPics>();
                                vers.ver = 77; break;
                            case 77:
                                fsql.CodeFirst.SyncStructure<AppIndexSection>();
                                fsql.CodeFirst.SyncStructure<AppCarouselList>();
                                vers.ver = 78; break;
                            case 78:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 79; break;
                            case 79:
                                fsql.CodeFirst.SyncStructure<AppCssConfig>();
                                // A single AppCssConfig row is seeded only when the table has no
                                // rows.
                                if (fsql.Select<AppCssConfig>().Count() == 0)
                                {
                                    fsql.Insert(new AppCssConfig { SettingName = "默认配置" }).ExecuteAffrows();
                                }
                                vers.ver = 80; break;
                            case 80:
                                if (!IsResVer)
                                {
                                    fsql.CodeFirst.SyncStructure<Categories>();
                                }
                                // CategoriesParents is synced in both modes, while Categories is
                                // synced only when IsResVer is false.
                                fsql.CodeFirst.SyncStructure<CategoriesParents>();
                                vers.ver = 81; break;
                            case 81:
                                // The Suppliers size default is added only on SQL Server. The
                                // null-to-zero update below runs on any database type when
                                // IsResVer is false.
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    ExecuteNonQuery(dbname, 添加默认值("Suppliers", "size", "0"));
                                }
                                if (!IsResVer)
                                {
                                    fsql.Update<SuppliersLite>().Set(a => a.hide == false).Where(a => a.hide == false).ExecuteAffrows();
                                    // Suppliers with a null size get 0, so a supplier added before
                                    // this step reads the same as one inserted after the default.
                                    fsql.Update<SuppliersLite>().Set(a => a.size == 0).Where(a => a.size == null).ExecuteAffrows();
                                }
                                fsql.CodeFirst.SyncStructure<CategoriesParents>();
                                vers.ver = 82; break;
                            case 82:
                                fsql.CodeFirst.SyncStructure<AppCssConfig>();
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 83; break;
                            case 83:
                            case 84:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 85; break;
                            case 85:
                                fsql.CodeFirst.SyncStructure<IndexSection>();
                                fsql.CodeFirst.SyncStructure<IndexSectionChild>();
                                vers.ver = 86; break;
                            case 86:
                                fsql.CodeFirst.SyncStructure<MiniUsers>();
                                vers.ver = 87; break;
                            case 87:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                fsql.CodeFirst.SyncStructure<MiniUsers>();
                                vers.ver = 88; break;
                            case 88:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 89; break;
                            case 89:
                                if (!IsResVer)
                                {
                                    // Suppliers and customers with a null hide flag are set to
                                    // false, through entities that carry only that flag.
                                    fsql.Update<SuppliersHide>().Set(a => a.hide == false).Where(a => a.hide == null).ExecuteAffrows();
                                    fsql.Update<CustomersHide>().Set(a => a.hide == false).Where(a => a.hide == null).ExecuteAffrows();
                                }
                                vers.ver = 90; break;
                            case 90:
                                fsql.CodeFirst.SyncStructure<IndexSectionChild>();
                                vers.ver = 91; break;
                            case 91:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 92; break;
                            case 92:
                                fsql.CodeFirst.SyncStructure<ProductsImport>();
                                vers.ver = 93; break;
                            case 93:
                                if (!IsResVer)
                                {
                                    // Version 93 uses the same over-1000-rows test on Orders to
                                    // add only ShipCustomerID by raw ALTER. Below the limit, or on
                                    // another database type, Orders is synced instead.
                                    if (fsql.Ado.DataType == DataType.SqlServer && fsql.Select<OrdersLite>().Count() > 1000) { ExecuteNonQuery(dbname, @"alter table Orders add ShipCustomerID nvarchar(255) NULL;"); }
                                    else fsql.CodeFirst.SyncStructure<Orders>();
                                }
                                vers.ver = 94; break;
                            case 94:
                                fsql.CodeFirst.SyncStructure<IdleQueueItem>();
                                vers.ver = 95; break;
                            case 95:
                                if (!IsResVer)
                                {
                                    // For Categories, the default added for new rows is 0, while
                                    // existing rows with a null CategoryParentID are set to 1.
                                    // Categories are synced first so the column exists before
                                    // either statement runs.
                                    fsql.CodeFirst.SyncStructure<Categories>();
                                    if (fsql.Ado.DataType == DataType.SqlServer) { ExecuteNonQuery(dbname, 添加默认值("Categories", "CategoryParentID", "0")); }
                                    fsql.Update<Categories>().Set(a => a.CategoryParentID == 1).Where(a => a.CategoryParentID == null).ExecuteAffrows();
                                }
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 96; break;
                            case 96:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 97; break;
                            case 97:
                                fsql.CodeFirst.SyncStructure<MiniUsersAddres>();
                                vers.ver = 98; break;
                            case 98:
                                fsql.CodeFirst.SyncStructure<MiniOrders>();
                                vers.ver = 99; break;
                            case 99:
                            case 100:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 101; break;
                            case 101:
                                fsql.CodeFirst.SyncStructure<MiniUsers>();
                                fsql.CodeFirst.SyncStructure<MiniUsersAddres>();
                                vers.ver = 102; break;
                            case 102:
                            case 103:
                            case 104:
                            case 105:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 106; break;
                            case 106:
                                fsql.CodeFirst.SyncStructure<Spec>();
                                vers.ver = 107; break;
                            case 107:
                                if (!IsResVer)
                                {
                                    if (fsql.Ado.DataType == DataType.SqlServer)
                                    {
                                        // The three index statements run only on SQL Server and
                                        // only when IsResVer is false. Two are nonclustered
                                        // indexes on Products with INCLUDE lists, and one is a
                                        // clustered index on Orders.OrderID.
                                        ExecuteNonQuery(dbname, @"
                                SET ANSI_PADDING ON;
                                CREATE NONCLUSTERED INDEX[_index_Products_search] ON[dbo].[Products]
                                (
                                [BarCode] ASC
                                )
                                INCLUDE(   [UserCode],
	                                [ProductName],
	                                [ProductName2]) WITH( drop_existing=on) ON[PRIMARY]
                                ; ");
                                        ExecuteNonQuery(dbname, @"
                                SET ANSI_PADDING ON; 
                                CREATE CLUSTERED INDEX [_index_Orders] ON [dbo].[Orders]
                                (
	                                [OrderID] ASC
                                ) ON [PRIMARY]
                                ;");
                                        ExecuteNonQuery(dbname, @"
                                SET ANSI_PADDING ON;
                                CREATE NONCLUSTERED INDEX [_index_Products_search2] ON [dbo].[Products]
                                (
	                                [ProductID] ASC
                                )
                                INCLUDE ( 	[BarCode],
	                                [UserCode],
	                                [Picture],
	                                [fjson2])  ON [PRIMARY]
                                ;");
                                    }
                                }
                                vers.ver = 108; break;
                            case 108:
                                if (!IsResVer)
                                {
                                    if (fsql.Ado.DataType == DataType.SqlServer)
                                    {
                                        // Version 108 adds more SQL Server indexes, on Customers,
                                        // Order Details, Products and Orders, plus four CREATE
                                        // STATISTICS objects on Orders. The long names are used as
                                        // written.
                                        ExecuteNonQuery(dbname, @"
                                SET ANSI_PADDING ON;

                                CREATE NONCLUSTERED INDEX [_dta_index_Customers_382_2034158342__K1_2] ON [dbo].[Customers]
                                (
	                                [CustomerID] ASC
                                )
                                INCLUDE ( 	[CompanyName])  ON [PRIMARY]
                                ");
                                        ExecuteNonQuery(dbname, @"
                                SET ANSI_PADDING ON;

                                CREATE NONCLUSTERED INDEX [_dta_index_Order Details_382_845246066__K3_K2_5_6_7_8_9_13_14] ON [dbo].[Order Details]
                                (
	                                [ProductID] ASC,
	                                [OrderID] ASC
                                )
                                INCLUDE ( 	[UserCode],
	                                [ProductName],
	                                [UnitPricePuchase],
	                                [UnitPrice],
	                                [Bultos2nd],
	                                [Quantity],
	                                [Discount])  ON [PRIMARY]
                                ;");
                                        // Each CREATE STATISTICS records value distribution over
                                        // the listed Orders columns for the query optimizer. It
                                        // does not change any data.
                                        ExecuteNonQuery(dbname, @"CREATE STATISTICS [_dta_stat_36195179_2_1] ON [dbo].[Orders]([CustomerID], [OrderID]);");
                                        ExecuteNonQuery(dbname, @"CREATE STATISTICS [_dta_stat_36195179_4_2_7] ON [dbo].[Orders]([OrderDate], [CustomerID], [Status]);");
                                        ExecuteNonQuery(dbname, @"CREATE STATISTICS [_dta_stat_36195179_7_1] ON [dbo].[Orders]([Status], [OrderID]);");
                                        ExecuteNonQuery(dbname, @"CREATE STATISTICS [_dta_stat_36195179_7_2_1_4] ON [dbo].[Orders]([Status], [CustomerID], [OrderID], [OrderDate]);");
                                        ExecuteNonQuery(dbname, @"
                                SET ANSI_PADDING ON;

                                CREATE NONCLUSTERED INDEX [_dta_index_Products_251_1407344078__K3_1_2_4_5_6_7_9_10_11_12_13_18_19_20_21_22_23_26_28_29_30_31_32_33_46] ON [dbo].[Products]
                                (
	                                [UserCode] ASC
                                )
                                INCLUDE ( 	[ProductID],
	                                [BarCode],
	                                [ProductName],
	                                [ProductName2],
	                                [ProductName3],
	                                [ProductName4],
	                                [PricePurchase],
	                                [UnitPrice],
	                                [UnitPrice2],
	                                [UnitPrice3],
	                                [UnitPrice4],
	                                [Tax],
	                                [SupplierID],
	                                [CategoryID],
	                                [QuantityPerUnit],
	                                [QuantityPerUnit2nd],
	                                [UnitsInStock],
	                                [MarketingNO],
	                                [Discount],
	                                [DtoStartDate],
	                                [DtoExipDate],
	                                [Remark],
	                                [ReorderLevel],
	                                [StorageLocation],
	                                [Leng5Remark])  ON [PRIMARY]
                                ");
                                        ExecuteNonQuery(dbname, @"
                                SET ANSI_PADDING ON;

                                CREATE NONCLUSTERED INDEX [_dta_index_Orders_169_36195179__K7] ON [dbo].[Orders]
                                (
	                                [Status] ASC
                                ) ON [PRIMARY]
                                ;");
                                        ExecuteNonQuery(dbname, @"
                                CREATE NONCLUSTERED INDEX [_dta_index_Order Details_339_1635588965__K19_1] ON [dbo].[Order Details]
                                (
	                                [Option1] ASC
                                )
                                INCLUDE ( 	[ID])  ON [PRIMARY]
                                ;");
                                        ExecuteNonQuery(dbname, @"
                                SET ANSI_PADDING ON;

                                CREATE NONCLUSTERED INDEX [_dta_index_Products_272_360388353__K20_K19_1_2_3_4_5_6_7_9_10_11_12_13_18_21_22_23_24_25_26_27_28_30_31_32_35_47_49_50_51] ON [dbo].[Products]
                                (
	                                [CategoryID] ASC,
	                                [SupplierID] ASC
                                )
                                INCLUDE ( 	[ProductID],
	                                [BarCode],
	                                [UserCode],
	                                [ProductName],
	                                [ProductName2],
	                                [ProductName3],
	                                [ProductName4],
	                                [PricePurchase],
	                                [UnitPrice],
	                                [UnitPrice2],
	                                [UnitPrice3],
	                                [UnitPrice4],
	                                [Tax],
	                                [QuantityPerUnit],
	                                [QuantityPerUnit2nd],
	                                [UnitsInStock],
	                                [UnitsOnOrder],
	                                [UnitsOnPurchase],
	                                [MarketingNO],
	                                [Discontinued],
	                                [Discount],
	                                [DtoExipDate],
	                                [Remark],
	                                [ReorderLevel],
	                                [Picture],
	                                [BigProductID],
	                                [PriceFactory],
	                                [PriceTransport],
	                                [QuantityTotal])  ON [PRIMARY]
                                ;");
                                    }
                                }
                                vers.ver = 109; break;
                            case 109:
                                if (!IsResVer)
                                {
                                    if (fsql.Ado.DataType == DataType.SqlServer)
                                    {
                                        // One more covering index on Order Details, keyed on
                                        // OrderID then UserCode, with the columns in the INCLUDE
                                        // list stored alongside.
                                        ExecuteNonQuery(dbname, @"
                                SET ANSI_PADDING ON;

                                CREATE NONCLUSTERED INDEX [_dta_index_Order Details_329_845246066__K2_K5_4_6_8_9_10_11_12_13_14_15] ON [dbo].[Order Details]
                                (
	                                [OrderID] ASC,
	                                [UserCode] ASC
                                )
                                INCLUDE ( 	[BarCode],
	                                [ProductName],
	                                [UnitPrice],
	                                [Bultos2nd],
	                                [Bultos],
	                                [QuantityPerUnit2nd],
	                                [QuantityPerUnit],
	                                [Quantity],
	                                [Discount],
	                                [Tax])  ON [PRIMARY]
                                ");
                                    }
                                }
                                vers.ver = 110; break;
                            case 110:
                            case 111:
                            case 112:
                                // Versions 110 to 112 share a MiniOrderDetails sync and land on
                                // 113. The same table is synced again at 114.
                                fsql.CodeFirst.SyncStructure<MiniOrderDetails>();
                                vers.ver = 113; break;
                            case 113:
                                fsql.CodeFirst.SyncStructure<Suppliers>();
                                vers.ver = 114; break;
                            case 114:
                                fsql.CodeFirst.SyncStructure<MiniOrderDetails>();
                                vers.ver = 115; break;
                            case 115:
                                fsql.CodeFirst.SyncStructure<NoteItem>();
                                vers.ver = 116; break;
                            case 116:
                            case 117:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 118; break;
                            case 118:
                            case 119:
                                // On SQL Server only, defaults are set on eight Products columns.
                                // Tax gets the string "0.21" as its default, and QuantityPerUnit
                                // and QuantityPerUnit2nd get 1.
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "Tax", "0.21"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "PricePurchase", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "UnitPrice", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsInStock", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsOnOrder", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsOnPurchase", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit", "1"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit2nd", "1"));

                                    // Existing rows get the same values the defaults give new
                                    // rows: null stock counts become 0.
                                    fsql.Update<ProductsLite>().Set(a => a.UnitsInStock == 0).Where(a => a.UnitsInStock == null).ExecuteAffrows();
                                    fsql.Update<ProductsLite>().Set(a => a.UnitsOnOrder == 0).Where(a => a.UnitsOnOrder == null).ExecuteAffrows();
                                    // Quantities of 0 become 1. Example: a product with
                                    // QuantityPerUnit 0 and QuantityPerUnit2nd 6 ends with 1 and
                                    // 6.
                                    fsql.Update<ProductsLite>().Set(a => a.QuantityPerUnit == 1).Where(a => a.QuantityPerUnit == 0).ExecuteAffrows();
                                    fsql.Update<ProductsLite>().Set(a => a.QuantityPerUnit2nd == 1).Where(a => a.QuantityPerUnit2nd == 0).ExecuteAffrows();
                                }
                                vers.ver = 120; break;
                            case 120:
                                if (!IsResVer)
                                {
                                    // Version 120 repeats the over-1000-rows test on Orders,
                                    // adding only CheckRemark by raw ALTER. Otherwise it falls
                                    // back to a full Orders sync.
                                    if (fsql.Ado.DataType == DataType.SqlServer && fsql.Select<OrdersLite>().Count() > 1000)
                                    {
                                        ExecuteNonQuery(dbname, @"alter table Orders add CheckRemark nvarchar(255) NULL;");
                                    }
                                    else
                                        fsql.CodeFirst.SyncStructure<Orders>();
                                }
                                vers.ver = 121; break;
                            case 121:
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    // The older CustomerPay_Bak_0 table is dropped, then the
                                    // current backup is renamed to it, then the copy runs, so
                                    // two generations are kept.
                                    ExecuteNonQuery(dbname, @"DROP TABLE CustomerPay_Bak_0");
                                    ExecuteNonQuery(dbname, @"EXEC sp_rename 'CustomerPay_Bak', 'CustomerPay_Bak_0'");
                                    ExecuteNonQuery(dbname, @"SELECT * INTO CustomerPay_Bak FROM CustomerPay");
                                }
                                // The CustomerPay sync runs on every database type, while the
                                // backup above it runs only on SQL Server.
                                fsql.CodeFirst.SyncStructure<CustomerPay>();
                                // Payments with a null UserID get EmployeeID 0 and an empty
                                // UserID, through Select(...).ToUpdate(). Payments that already
                                // have a UserID keep their EmployeeID.
                                fsql.Select<CustomerPay>().Where(a => a.UserID == null).ToUpdate().Set(a => a.EmployeeID == 0).Set(a => a.UserID == "").ExecuteAffrows();
                                vers.ver = 122; break;
                            case 122:
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    // The three record-permission columns on Config get a default
                                    // of 0, and existing nulls are then set to 0. All of this runs
                                    // on SQL Server only.
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "ProductionRecord", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "FeePaymentRecord", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "SalesRecord", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "webaut", "0"));
                                    fsql.Update<DORVOLIO.Models.Entity.Config>().Set(a => a.ProductionRecord == 0).Where(a => a.ProductionRecord == null).ExecuteAffrows();
                                    fsql.Update<DORVOLIO.Models.Entity.Config>().Set(a => a.FeePaymentRecord == 0).Where(a => a.FeePaymentRecord == null).ExecuteAffrows();
                                    fsql.Update<DORVOLIO.Models.Entity.Config>().Set(a => a.SalesRecord == 0).Where(a => a.SalesRecord == null).ExecuteAffrows();
                                }
                                vers.ver = 123; break;
                            case 123:
                            case 124:
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    // Versions 123 and 124 add Products.UnitPriceAVG as
                                    // decimal(19,3). They set its default separately and replace
                                    // existing nulls with 0, so old and new rows agree.
                                    ExecuteNonQuery(dbname, TableAddColumn("Products", "UnitPriceAVG", "decimal(19,3)", "0"));
                                    ExecuteNonQuery(dbname, TableColumnSetDefaultValue("Products", "UnitPriceAVG", "0"));
                                    fsql.Update<ProductsLite>().Set(a => a.UnitPriceAVG == 0).Where(a => a.UnitPriceAVG == null).ExecuteAffrows();
                                }
                                vers.ver = 125; break;
                            case 125:
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    // Version 125 reapplies on SQL Server most defaults and null
                                    // fixes from earlier steps. That covers Customers, Config,
                                    // Suppliers, Categories, Products, Purchase, Orders and both
                                    // detail tables. Databases that skipped or failed those steps
                                    // end with the same defaults.
                                    if (!IsResVer)
                                    {
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "ConsumerOnOrder", "0"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "ConsumerOnPurchase", "0"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "Discount", "0"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "PayDays", "0"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "Prepaid", "0"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "Order", "1"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "TaxType", "0"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "PriceType", "1"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "app", "0"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "SellerID", "1"));
                                        ExecuteNonQuery(dbname, 添加默认值("Customers", "CusGroup", "1"));
                                    }

                                    ExecuteNonQuery(dbname, 添加默认值("Config", "EditProduct", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "EditCustomer", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "Authority_Vouchers", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "OrderList", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "ReportDay", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "ReportMonth", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "ReportHide", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "CustomerPay", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "DelDB", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "Config", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "User_hide", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "webaut", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "Authority1", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "Authority2", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "Authority3", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "Authority4", "0"));

                                    ExecuteNonQuery(dbname, 添加默认值("Suppliers", "size", "0"));
                                    if (!IsResVer)
                                    {
                                        fsql.Update<SuppliersLite>().Set(a => a.hide == false).Where(a => a.hide == false).ExecuteAffrows();
                                        fsql.Update<SuppliersLite>().Set(a => a.size == 0).Where(a => a.size == null).ExecuteAffrows();
                                    }

                                    ExecuteNonQuery(dbname, 添加默认值("Categories", "CategoryParentID", "0"));
                                    // As at version 95, existing categories with a null
                                    // CategoryParentID are set to 1 while the column default stays
                                    // 0. In this step the update runs in both modes.
                                    fsql.Update<Categories>().Set(a => a.CategoryParentID == 1).Where(a => a.CategoryParentID == null).ExecuteAffrows();

                                    ExecuteNonQuery(dbname, 添加默认值("Products", "UnitPrice", "0"));
                                    fsql.Update<ProductsLite>().Set(a => a.UnitsInStock == 0).Where(a => a.UnitsInStock == null).ExecuteAffrows();
                                    fsql.Update<ProductsLite>().Set(a => a.UnitsOnOrder == 0).Where(a => a.UnitsOnOrder == null).ExecuteAffrows();

                                    // These two updates replace quantities of 0 with 1 again, with
                                    // the same effect as at version 118.
                                    fsql.Update<ProductsLite>().Set(a => a.QuantityPerUnit == 1).Where(a => a.QuantityPerUnit == 0).ExecuteAffrows();
                                    fsql.Update<ProductsLite>().Set(a => a.QuantityPerUnit2nd == 1).Where(a => a.QuantityPerUnit2nd == 0).ExecuteAffrows();

                                    ExecuteNonQuery(dbname, 添加默认值("Config", "ProductionRecord", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "FeePaymentRecord", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "SalesRecord", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Config", "webaut", "0"));
                                    fsql.Update<DORVOLIO.Models.Entity.Config>().Set(a => a.ProductionRecord == 0).Where(a => a.ProductionRecord == null).ExecuteAffrows();
                                    fsql.Update<DORVOLIO.Models.Entity.Config>().Set(a => a.FeePaymentRecord == 0).Where(a => a.FeePaymentRecord == null).ExecuteAffrows();
                                    fsql.Update<DORVOLIO.Models.Entity.Config>().Set(a => a.SalesRecord == 0).Where(a => a.SalesRecord == null).ExecuteAffrows();

                                    ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsOnPurchase", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsOnOrder", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "UnitsInStock", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit", "1"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit2nd", "1"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "Discount", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "Tax", "0.21"));
                                    ExecuteNonQuery(dbname, 添加默认值("Purchase", "TaxInclude", "1"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "PricePurchase", "0"));
                                    // Products also gets defaults of 1 for SupplierID and
                                    // CategoryID here, which no earlier step in this method sets.
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "SupplierID", "1"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "CategoryID", "1"));
                                    ExecuteNonQuery(dbname, 添加默认值("Orders", "TaxInclude", "1"));

                                    ExecuteNonQuery(dbname, 添加默认值("[Order Details]", "Option1", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("[Purchase Details]", "Option1", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "Option1", "0"));
                                }
                                vers.ver = 126; break;
                            case 126:
                                fsql.CodeFirst.SyncStructure<MiniUsers>();
                                vers.ver = 127; break;
                            case 127:
                            case 128:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 129; break;
                            case 129:
                                if (!IsResVer)
                                {
                                    fsql.CodeFirst.SyncStructure<Categories>();
                                    if (fsql.Ado.DataType == DataType.SqlServer)
                                    {
                                        // For Categories the sync and the SQL Server default both
                                        // sit inside the !IsResVer block. With IsResVer true this
                                        // step only moves the number.
                                        ExecuteNonQuery(dbname, 添加默认值("Categories", "CategoryParentID", "0"));
                                    }
                                }
                                vers.ver = 130; break;
                            case 130:
                                fsql.CodeFirst.SyncStructure<MiniUsersAtt>();
                                vers.ver = 131; break;
                            case 131:
                                fsql.CodeFirst.SyncStructure<AppIndexSection>();
                                fsql.CodeFirst.SyncStructure<AppCarouselList>();
                                vers.ver = 132; break;
                            case 132:
                            case 133:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 134; break;
                            case 134:
                                if (IsResVer)
                                {
                                    // The flag is written with no Where clause and only when
                                    // IsResVer is true. ExecuteUpdated is used, which in FreeSql
                                    // returns the updated rows instead of a count.
                                    fsql.Update<AppSetting>().Set(a => a.MultiLanguagesUseProductName2 == true).ExecuteUpdated();
                                }
                                vers.ver = 135; break;
                            case 135:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 136; break;
                            case 136:
                                fsql.CodeFirst.SyncStructure<TaskList>();
                                vers.ver = 137; break;
                            case 137:
                            case 138:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 139; break;
                            case 139:
                                fsql.CodeFirst.SyncStructure<TaskList>();
                                // TaskList.Format gets default 0 right after the sync. The same
                                // default is set again at versions 209 to 212.
                                ExecuteNonQuery(dbname, 添加默认值("TaskList", "Format", "0"));
                                vers.ver = 140; break;
                            case 140:
                                fsql.CodeFirst.SyncStructure<Coupon>();
                                vers.ver = 141; break;
                            case 141:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 142; break;
                            case 142:
                                fsql.CodeFirst.SyncStructure<Seller>();
                                vers.ver = 143; break;
                            case 143:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 144; break;
                            case 144:
                                fsql.CodeFirst.SyncStructure<MiniUsersAddres>();
                                vers.ver = 145; break;
                            case 145:
                                fsql.CodeFirst.SyncStructure<MiniUsersVIP>();
                                fsql.CodeFirst.SyncStructure<MiniUsersAddres>();
                                vers.ver = 146; break;
                            case 146:
                                fsql.CodeFirst.SyncStructure<CountryName>();
                                // Country names are seeded from CountryName.EuropeCountryNames()
                                // only when the table is empty, so a rerun does not insert
                                // duplicates.
                                if (fsql.Select<CountryName>().Count() == 0) fsql.Insert(CountryName.EuropeCountryNames()).ExecuteAffrows();
                                vers.ver = 147; break;
                            case 147:
                            case 148:
                                fsql.CodeFirst.SyncStructure<AppCarouselList>();
                                vers.ver = 149; break;
                            case 149:
                                fsql.CodeFirst.SyncStructure<AppIndexSection>();
                                vers.ver = 150; break;
                            case 150:
                                fsql.CodeFirst.SyncStructure<AppCarouselList>();
                                vers.ver = 151; break;
                            case 151:
                                // Stock locations with a null StockZoneID are set to 1 on any
                                // database type. The matching column default is added only on SQL
                                // Server.
                                fsql.Update<StockName>().Set(a => a.StockZoneID == 1).Where(a => a.StockZoneID == null).ExecuteAffrows();
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    ExecuteNonQuery(dbname, 添加默认值("StockName", "StockZoneID", "1"));
                                }
                                vers.ver = 152; break;
                            case 152:
                                fsql.CodeFirst.SyncStructure<MiniOrders>();
                                vers.ver = 153; break;
                            case 153:
                                fsql.CodeFirst.SyncStructure<SystemEvents>();
                                vers.ver = 154; break;
                            case 154:
                            case 155:
                            case 156:
                            case 157:
                                fsql.CodeFirst.SyncStructure<DORVOLIO.Models.Entity.AppCssConfig>();
                                vers.ver = 158; break;
                            case 158:
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    // The default value is passed as the text "false" for the Hide
                                    // column of CategoriesParents, on SQL Server only.
                                    ExecuteNonQuery(dbname, 添加默认值("CategoriesParents", "Hide", "false"));
                                }
                                vers.ver = 159; break;
                            case 159:
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    ExecuteNonQuery(dbname, 添加默认值("Products", "MarketingNO", "0"));
                                }
                                vers.ver = 160; break;
                            case 160:
                            case 161:
                            case 162:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 163; break;
                            case 163:
                                // UnitPriceLast is added as decimal(19,3). The last argument "0"
                                // is the value given to TableAddColumn, as with UnitPriceAVG
                                // earlier.
                                ExecuteNonQuery(dbname, TableAddColumn("Products", "UnitPriceLast", "decimal(19,3)", "0"));
                                vers.ver = 164; break;
                            case 164:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 165; break;
                            case 165:
                                // For a nullable datetime column the value argument is an empty
                                // string, while steps such as 168, 197 and 202 pass null instead.
                                ExecuteNonQuery(dbname, TableAddColumn("Customers", "LastOnlinetime", "datetime NULL", ""));
                                vers.ver = 166; break;
                            case 166:
                                // 升级E_Invoice receives both the FreeSql handle and the raw dbname.
                                // It is called at many later versions as well, including 168, 179
                                // to 184, 225, 242, 249 and 308, so it runs again each time one of
                                // those steps is reached.
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 167; break;
                            case 167:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                fsql.CodeFirst.SyncStructure<AppIndexSection>();
                                fsql.CodeFirst.SyncStructure<MiniUsersAtt>();
                                vers.ver = 168; break;
                            case 168:
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 169; break;
                            case 169:
                            case 170:
                            case 171:
                                fsql.CodeFirst.SyncStructure<MiniOrders>();
                                fsql.CodeFirst.SyncStructure<MiniUsersAddres>();
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                // Versions 169 to 171 land on 172. No case handles 172, so default
                                // moves it to 173 on the next pass, and case 173 then continues.
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    ExecuteNonQuery(dbname, 添加默认值("MiniOrders", "Req", "false"));
                                    ExecuteNonQuery(dbname, 添加默认值("MiniUsersAddres", "Req", "false"));
                                }
                                // Req nulls are set to false on any database type, while the Req
                                // defaults for MiniOrders and MiniUsersAddres are added only on
                                // SQL Server.
                                fsql.Update<MiniOrders>().Set(a => a.Req == false).Where(a => a.Req == null).ExecuteAffrows();
                                fsql.Update<MiniUsersAddres>().Set(a => a.Req == false).Where(a => a.Req == null).ExecuteAffrows();
                                vers.ver = 172; break;
                            case 173:
                                fsql.CodeFirst.SyncStructure<MiniOrders>();
                                fsql.CodeFirst.SyncStructure<MiniOrderDetails>();

                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    ExecuteNonQuery(dbname, 添加默认值("MiniOrders", "ReqTotal", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("MiniOrderDetails", "Tax", "0"));
                                }
                                // Existing mini orders with a null ReqTotal get 0, and detail
                                // lines with a null Tax get 0. The updates follow the syncs, so
                                // both columns exist first.
                                fsql.Update<MiniOrders>().Set(a => a.ReqTotal == 0).Where(a => a.ReqTotal == null).ExecuteAffrows();
                                fsql.Update<MiniOrderDetails>().Set(a => a.Tax == 0).Where(a => a.Tax == null).ExecuteAffrows();
                                vers.ver = 174; break;
                            case 174:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 175; break;
                            case 175:
                                fsql.CodeFirst.SyncStructure<ServiceItem>();
                                vers.ver = 176; break;
                            case 176:
                                // EInvoiceRemark is added to Orders as nvarchar(max) with an empty
                                // string as the value argument.
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "EInvoiceRemark", "nvarchar(max)", ""));
                                vers.ver = 177; break;
                            case 177:
                                fsql.CodeFirst.SyncStructure<BarcodePrintDto>();
                                vers.ver = 178; break;
                            case 178:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 179; break;
                            case 179:
                            case 180:
                            case 181:
                            case 182:
                            case 183:
                            case 184:
                                // Versions 179 to 184 share one 升级E_Invoice call and land on 185.
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 185; break;
                            case 185:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 186; break;
                            case 186:
                                fsql.CodeFirst.SyncStructure<MiniOrders>();
                                if (fsql.Ado.DataType == DataType.SqlServer)
                                {
                                    // Version 186 repeats the MiniOrders ReqTotal default and the
                                    // null-to-zero update from version 173 after another sync.
                                    ExecuteNonQuery(dbname, 添加默认值("MiniOrders", "ReqTotal", "0"));
                                }
                                fsql.Update<MiniOrders>().Set(a => a.ReqTotal == 0).Where(a => a.ReqTotal == null).ExecuteAffrows();
                                vers.ver = 187; break;
                            case 187:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 188; break;
                            case 188:
                            case 189:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 190; break;
                            case 190:
                            case 191:
                                if (!IsResVer)
                                {
                                    // This rotation reuses the _BakV3 names from versions 49 to
                                    // 51. Afterwards Customers_BakV3_0 holds the copy made at
                                    // those versions, Customers_BakV3 holds the table as it is
                                    // now, and any older _BakV3_0 copy is gone.
                                    ExecuteNonQuery(dbname, @"DROP TABLE Customers_BakV3_0");
                                    ExecuteNonQuery(dbname, @"EXEC sp_rename 'Customers_BakV3', 'Customers_BakV3_0'");
                                    ExecuteNonQuery(dbname, @"SELECT * INTO Customers_BakV3 FROM Customers");
                                    fsql.CodeFirst.SyncStructure<Customers>();
                                }
                                vers.ver = 192; break;
                            case 192:
                            case 193:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 194; break;
                            case 194:
                                fsql.CodeFirst.SyncStructure<MiniUsersAtt>();
                                vers.ver = 195; break;
                            case 195:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 196; break;
                            case 196:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 197; break;
                            case 197:
                                // EInvoiceUUID is added with null as the value argument. The next
                                // step then fills it from linked invoices.
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "EInvoiceUUID", "nvarchar(450)", null));
                                vers.ver = 198; break;
                            case 198:
                                // Settled orders (Status "已结账") with a FacturaID above 0 and no
                                // EInvoiceUUID are counted first. The list is loaded only when at
                                // least one such order exists.
                                var cntt = fsql.Select<OrdersLite>().LeftJoin(a => a.EInvoice.OrderID == a.OrderID).Where(a => a.EInvoice.UUID != null && a.FacturaID > 0 && a.Status == "已结账" && a.EInvoiceUUID == null).Count();
                                if (cntt > 0)
                                {
                                    // Each matching order is projected into a new OrdersLite
                                    // carrying only OrderID and the joined invoice UUID. This
                                    // keeps the loaded rows small.
                                    var es = fsql.Select<OrdersLite>().LeftJoin(a => a.EInvoice.OrderID == a.OrderID).Where(a => a.EInvoice != null && a.FacturaID > 0 && a.Status == "已结账" && a.EInvoiceUUID == null).ToList(a => new OrdersLite { OrderID = a.OrderID, EInvoiceUUID = a.EInvoice.UUID });

                                    if (es != null && es.Count > 0)
                                    {
                                        // SetSource with UpdateColumns writes only EInvoiceUUID,
                                        // matching rows by primary key. Other Orders columns are
                                        // not touched even though the projected objects leave them
                                        // at default values.
                                        fsql.Update<OrdersLite>().SetSource(es).UpdateColumns(a => a.EInvoiceUUID).ExecuteAffrows();
                                    }
                                }
                                vers.ver = 199; break;
                            case 199:
                                // 设置默认值 receives fsql.Ado.DataType, so that call chooses its
                                // statements by database type rather than this method testing it.
                                设置默认值(dbname, fsql.Ado.DataType);
                                vers.ver = 200; break;
                            case 200:
                                fsql.CodeFirst.SyncStructure<WarrantyItem>();
                                vers.ver = 201; break;
                            case 201:
                                fsql.CodeFirst.SyncStructure<TurnoverTask>();
                                vers.ver = 202; break;
                            case 202:
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "EInvoiceNote", "nvarchar(450)", null));
                                vers.ver = 203; break;
                            case 203:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 204; break;
                            case 204:
                            case 205:
                                // Versions 204 and 205 share a ProductMultiBarcode sync and land
                                // on 206.
                                fsql.CodeFirst.SyncStructure<ProductMultiBarcode>();
                                vers.ver = 206; break;
                            case 206:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 207; break;
                            case 207:
                                // EInvoiceNumber is added first. The count and backfill below then
                                // look for settled orders whose new column is still null.
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "EInvoiceNumber", "nvarchar(100)", null));
                                var cnt = fsql.Select<OrdersLite>().LeftJoin(a => a.EInvoice.OrderID == a.OrderID).Where(a => a.EInvoice.UUID != null && a.FacturaID > 0 && a.Status == "已结账" && a.EInvoiceNumber == null).Count();
                                if (cnt > 0)
                                {
                                    // The number is built from the joined invoice as serie, a
                                    // slash, then numero. Example: serie "A" with numero 15 gives
                                    // "A/15".
                                    var es = fsql.Select<OrdersLite>().LeftJoin(a => a.EInvoice.OrderID == a.OrderID).Where(a => a.EInvoice != null && a.FacturaID > 0 && a.Status == "已结账" && a.EInvoiceNumber == null).ToList(a => new OrdersLite { OrderID = a.OrderID, EInvoiceNumber = $"{a.EInvoice.serie}/{a.EInvoice.numero}" });

                                    if (es != null && es.Count > 0)
                                    {
                                        // As at version 198, only EInvoiceNumber is written,
                                        // matched by OrderID. Other columns of the projected
                                        // objects are not sent.
                                        fsql.Update<OrdersLite>().SetSource(es).UpdateColumns(a => a.EInvoiceNumber).ExecuteAffrows();
                                    }
                                }
                                vers.ver = 208; break;
                            case 208:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 209; break;
                            case 209:
                            case 210:
                            case 211:
                                // Versions 209 to 211 sync TaskList and TaskList2 and give both a
                                // Format default of 0. The default follows the sync so the column
                                // exists.
                                fsql.CodeFirst.SyncStructure<TaskList>();
                                fsql.CodeFirst.SyncStructure<TaskList2>();
                                ExecuteNonQuery(dbname, 添加默认值("TaskList", "Format", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("TaskList2", "Format", "0"));
                                vers.ver = 212; break;
                            case 212:
                                // Version 212 is the IsResVer-only catch-up. It repeats the
                                // TaskList work and adds Region to Customers, PriceBase to Order
                                // Details and the three e-invoice columns to Orders, then runs
                                // 升级E_Invoice.
                                if (IsResVer)
                                {
                                    fsql.CodeFirst.SyncStructure<TaskList>();
                                    fsql.CodeFirst.SyncStructure<TaskList2>();
                                    ExecuteNonQuery(dbname, 添加默认值("TaskList", "Format", "0"));
                                    ExecuteNonQuery(dbname, 添加默认值("TaskList2", "Format", "0"));

                                    ExecuteNonQuery(dbname, TableAddColumn("Customers", "Region", "nvarchar(50)", ""));
                                    ExecuteNonQuery(dbname, TableAddColumn("[Order Details]", "PriceBase", "decimal(19,4)", "0"));
                                    ExecuteNonQuery(dbname, TableAddColumn("Orders", "EInvoiceUUID", "nvarchar(450)", ""));
                                    ExecuteNonQuery(dbname, TableAddColumn("Orders", "EInvoiceNote", "nvarchar(450)", ""));
                                    ExecuteNonQuery(dbname, TableAddColumn("Orders", "EInvoiceNumber", "nvarchar(100)", null));

                                    升级E_Invoice(fsql, dbname);
                                }
                                vers.ver = 213; break;
                            case 213:
                                if (IsResVer)
                                {
                                    // The same three e-invoice columns are added to the
                                    // Orders_hitory table, again only when IsResVer is true.
                                    ExecuteNonQuery(dbname, TableAddColumn("Orders_hitory", "EInvoiceUUID", "nvarchar(450)", ""));
                                    ExecuteNonQuery(dbname, TableAddColumn("Orders_hitory", "EInvoiceNote", "nvarchar(450)", ""));
                                    ExecuteNonQuery(dbname, TableAddColumn("Orders_hitory", "EInvoiceNumber", "nvarchar(100)", null));

                                    升级E_Invoice(fsql, dbname);
                                }
                                vers.ver = 214; break;
                            case 214:
                                // The TableDta_NONCLUSTERED_INDEX and TableDta_CLUSTERED_INDEX
                                // helpers take the table, the key column list, an optional INCLUDE
                                // list (null for none), a flag and the index mode. They return SQL
                                // for ExecuteNonQuery.
                                ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "OrderID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("TaskList", "Code", null, true, INDEXMode.聚集索引CLUSTERED));
                                vers.ver = 215; break;
                            case 215:
                                // Two covering indexes run in both modes. The Customers one is
                                // keyed on VIPID and includes the listed money columns; the
                                // Products one is keyed on fjson2.
                                ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Customers", "VIPID", "CustomerID,ConsumerOnOrder,ConsumerOnPurchase,Discount", true, INDEXMode.非聚集索引NONCLUSTERED));
                                ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "fjson2", " Picture , UserCode, BarCode,ProductID", true, INDEXMode.非聚集索引NONCLUSTERED));
                                if (IsResVer)
                                {
                                    // Order Details is written without brackets here, so the
                                    // helper receives the name with its space.
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Order Details", "OrderID", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Order Details", "[UserCode], [Remark]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Order Details", "[UserCode], [OrderID], [Remark]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[UserCode], [CategoryID], [ProductID]"));
                                }
                                vers.ver = 216; break;
                            case 216:
                            case 217:
                                // Versions 216 and 217 seed ColorSizeList from
                                // ColorSizeList.InitDates() only when it has no rows.
                                fsql.CodeFirst.SyncStructure<ColorSizeList>();
                                if (fsql.Select<ColorSizeList>().Count() == 0)
                                    fsql.Insert(ColorSizeList.InitDates()).ExecuteAffrows();
                                vers.ver = 218; break;
                            case 218:
                                fsql.CodeFirst.SyncStructure<ConfigWeb>();
                                // KeyType is added as an int column on configWeb, and the two
                                // updates below then give every existing row a type.
                                ExecuteNonQuery(dbname, TableAddColumn("configWeb", "KeyType", "int", "0"));
                                // The order matters. First every row with no KeyType gets String,
                                // then rows whose kevalue looks boolean are overwritten with Bool.
                                // Example: a row with kevalue '1' ends as Bool, and one with 'abc'
                                // stays String. Convert.ToInt32 places each enum's number into the
                                // SQL text.
                                ExecuteNonQuery(dbname, $@"update configWeb set KeyType = {Convert.ToInt32(KeyType.String)} where KeyType is null");
                                ExecuteNonQuery(dbname, $@"update configWeb set KeyType = {Convert.ToInt32(KeyType.Bool)} where kevalue='0' Or kevalue='1' Or kevalue='True' Or kevalue='False'");
                                // keyGroup is added as nullable nvarchar(128) with default ''.
                                // Existing rows keep NULL, because the default lacks WITH VALUES.
                                ExecuteNonQuery(dbname, @"alter table configWeb add keyGroup nvarchar(128) NULL Default ''");
                                vers.ver = 219; break;
                            case 219:
                                vers.ver = 220; break;
                            case 220:
                                ExecuteNonQuery(dbname, TableAddColumn("Config", "Authority4", "bit", "0"));//将取消挂单权限并入取消单据
                                vers.ver = 221; break;
                            case 221:
                                // SystemSerialNumber is seeded once, when empty, with the highest
                                // existing number of each of the four document series taken from
                                // Orders.
                                fsql.CodeFirst.SyncStructure<SystemSerialNumber>();
                                try
                                {
                                    if (fsql.Select<SystemSerialNumber>().Count() == 0)
                                    {
                                        var ssn = new SystemSerialNumber()
                                        {
                                            S0 = fsql.Select<OrdersLite>().Max(a => a.AlbaranID) ?? 0,
                                            S1 = fsql.Select<OrdersLite>().Max(a => a.FacturaID) ?? 0,
                                            S2 = fsql.Select<OrdersLite>().Max(a => a.FacturaID2) ?? 0,
                                            S3 = fsql.Select<OrdersLite>().Max(a => a.FacturaID3) ?? 0,
                                        };
                                        fsql.Insert(ssn).ExecuteAffrows();
                                    }
                                }
                                catch { }
                                vers.ver = 222; break;
                            case 222:
                                fsql.CodeFirst.SyncStructure<WxUsers>();
                                try
                                {
                                    // First with a selector returns AnnualConsumption2 from the
                                    // first row that has a positive AnnualConsumption. The copy
                                    // below runs only when that value is empty, so a table already
                                    // copied is left alone.
                                    var su = fsql.Select<WxUsers>().Where(a => a.AnnualConsumption != null && a.AnnualConsumption > 0).First(a => a.AnnualConsumption2);
                                    if (!su.HasValue)
                                    {
                                        // The update copies AnnualConsumption into
                                        // AnnualConsumption2 for every row with a positive value.
                                        // If no row qualifies, it matches nothing.
                                        var guidIds = fsql.Update<WxUsers>().Set(a => a.AnnualConsumption2 == a.AnnualConsumption).Where(a => a.AnnualConsumption != null && a.AnnualConsumption > 0).ExecuteAffrows();
                                    }
                                }
                                catch
                                {
                                }
                                vers.ver = 223; break;
                            case 223:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 224; break;
                            case 224:
                                // Orders with OrderID 0 are deleted outright, with no backup in
                                // this step.
                                fsql.Delete<OrdersLite>().Where(a => a.OrderID == 0).ExecuteAffrows();
                                vers.ver = 225; break;
                            case 225:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 226; break;
                            case 226:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 227; break;
                            case 227:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 228; break;
                            case 228:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 229; break;
                            case 229:
                                // ReturnID is added as a nullable int with "0" as the value
                                // argument, and SystemSerialNumber is resynced in the same step.
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "ReturnID", "int NULL", "0"));
                                fsql.CodeFirst.SyncStructure<SystemSerialNumber>();
                                vers.ver = 230; break;
                            case 230:
                            case 231:
                            case 232:
                            case 233:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 234; break;
                            case 234:
                                // productname3 is rewritten from its date parts as year/month/day
                                // joined with '/'. DATEPART returns integers, so month and day
                                // lose any leading zero.
                                ExecuteNonQuery(dbname, @"update products set  productname3 = CAST(DATEPART(yyyy,productname3) AS varchar) + '/'+ CAST(DATEPART(m,productname3) AS varchar)+'/'+ CAST(DATEPART(d,productname3) AS varchar) from products");
                                vers.ver = 235; break;
                            case 235:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 236; break;
                            case 236:
                            // Version 237 has no case of its own. It reaches 238 through default
                            // and then runs this same body.
                            case 238:
                            case 239:
                                fsql.CodeFirst.SyncStructure<PaymentTypeWMS>();
                                // PaymentTypeWMS and PaymentType are seeded with their Init lists
                                // when empty. Otherwise their current rows are read, the table is
                                // dropped and recreated, and the names are put back, so the ids
                                // are assigned again.
                                if (fsql.Select<PaymentTypeWMS>().Count() == 0) fsql.Insert(PaymentTypeWMS.Init()).InsertColumns(a => a.Name).ExecuteAffrows();
                                else
                                {
                                    var vs = fsql.Select<PaymentTypeWMS>().ToList();
                                    ExecuteNonQuery(dbname, $"drop table PaymentTypeWMS");
                                    fsql.CodeFirst.SyncStructure<PaymentTypeWMS>();
                                    fsql.Insert(vs).InsertColumns(a => a.Name).ExecuteAffrows();
                                }
                                fsql.CodeFirst.SyncStructure<PaymentType>();
                                if (fsql.Select<PaymentType>().Count() == 0) fsql.Insert(PaymentType.Init()).InsertColumns(a => a.Name).ExecuteAffrows();
                                else
                                {
                                    var vs = fsql.Select<PaymentType>().ToList();
                                    ExecuteNonQuery(dbname, $"drop table PaymentType");
                                    fsql.CodeFirst.SyncStructure<PaymentType>();
                                    fsql.Insert(vs).InsertColumns(a => a.Name).ExecuteAffrows();
                                }
                                // DocumentType follows the same reset as the two tables above.
                                // Because only Name is inserted back, any other column the old
                                // rows held is not copied into the rebuilt table.
                                fsql.CodeFirst.SyncStructure<DocumentType>();
                                if (fsql.Select<DocumentType>().Count() == 0) fsql.Insert(DocumentType.Init()).InsertColumns(a => a.Name).ExecuteAffrows();
                                else
                                {
                                    var vs = fsql.Select<DocumentType>().ToList();
                                    ExecuteNonQuery(dbname, $"drop table DocumentType");
                                    fsql.CodeFirst.SyncStructure<DocumentType>();
                                    fsql.Insert(vs).InsertColumns(a => a.Name).ExecuteAffrows();
                                }
                                vers.ver = 240; break;
                            case 240:
                            case 241:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 242; break;
                            case 242:
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 243; break;
                            case 243:
                                // Two ticket formats are seeded when TicketFormat is empty.
                                // Versions 310 and 362 later add more formats based on how many
                                // rows exist then.
                                fsql.CodeFirst.SyncStructure<TicketFormat>();
                                if (fsql.Select<TicketFormat>().Count() == 0)
                                {
                                    fsql.Insert(TicketFormat.Format1_Honduras()).ExecuteAffrows();
                                    fsql.Insert(TicketFormat.Format2_Panama()).ExecuteAffrows();
                                }
                                vers.ver = 244; break;
                            case 244:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 245; break;
                            case 245:
                                fsql.CodeFirst.SyncStructure<ProductSalesTemplate>();
                                vers.ver = 246; break;
                            case 246:
                            case 247:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 248; break;
                            case 248:
                                fsql.CodeFirst.SyncStructure<NoteItem>();
                                fsql.CodeFirst.SyncStructure<SystemAlarm>();
                                fsql.CodeFirst.SyncStructure<SystemEvents>();
                                vers.ver = 249; break;
                            case 249:
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 250; break;
                            case 250:
                            case 251:
                            case 252:
                                fsql.CodeFirst.SyncStructure<ProductBatch>();
                                // UserCode is dropped from ProductBatch after the sync. The same
                                // drop is repeated at version 332.
                                ExecuteNonQuery(dbname, TableDropColumn("ProductBatch", "UserCode"));
                                vers.ver = 253; break;
                            case 253:
                                // Version 253 creates or resyncs the table set for daily checkout,
                                // production, sales, settlements, shipping, transport expenses and
                                // income and expense records in one step.
                                fsql.CodeFirst.SyncStructure<DailyCheckoutRecord>();
                                fsql.CodeFirst.SyncStructure<MiniOrders>();
                                //生产记录
                                fsql.CodeFirst.SyncStructure<ProductionRecord>();
                                fsql.CodeFirst.SyncStructure<ProductionRecord2>();
                                fsql.CodeFirst.SyncStructure<ProductionRecord3>();

                                fsql.CodeFirst.SyncStructure<SalesRecord>();
                                fsql.CodeFirst.SyncStructure<DORVOLIO.Models.Entity.Settlements>();
                                fsql.CodeFirst.SyncStructure<ShippingRecord>();

                                fsql.CodeFirst.SyncStructure<TransExpenseItem>();
                                fsql.CodeFirst.SyncStructure<TransExpenseList>();

                                fsql.CodeFirst.SyncStructure<ProductsComparisonList>();
                                fsql.CodeFirst.SyncStructure<ExpenseIncome>();
                                fsql.CodeFirst.SyncStructure<ExpenseIncomeText>();
                                vers.ver = 254; break;
                            case 254:
                                fsql.CodeFirst.SyncStructure<ProductBatch>();
                                vers.ver = 255; break;
                            case 255:
                                fsql.CodeFirst.SyncStructure<DailyWorksRecord>();
                                vers.ver = 256; break;
                            case 256:
                                vers.ver = 257; break;
                            case 257:
                            case 258:
                                // The step runs only when FeePaymentRecord holds at least one
                                // distinct DocumentType value, which means the table has at least
                                // one row.
                                if (fsql.Select<FeePaymentRecord>().Distinct().ToList(a => a.DocumentType).Count > 0)
                                {
                                    // Null or "*" document types become "其它" before the distinct
                                    // list is read again, so that placeholder name is registered
                                    // too.
                                    fsql.Update<FeePaymentRecord>().Set(a => a.DocumentType == "其它").Where(a => (a.DocumentType == null || a.DocumentType == "*")).ExecuteAffrows();
                                    var dts = fsql.Select<FeePaymentRecord>().Distinct().ToList(a => a.DocumentType);
                                    var mdts = fsql.Select<DocumentType>().ToList(a => a.Name);
                                    // Except gives the names used in records but missing from
                                    // DocumentType, with duplicates removed. Example: records
                                    // using "A" and "B" with only "A" registered insert one row,
                                    // "B".
                                    var adres = dts.Except(mdts);
                                    foreach (var v in adres) { fsql.Insert(new DocumentType { Name = v }).ExecuteAffrows(); }
                                }
                                vers.ver = 259; break;
                            case 259:
                                fsql.CodeFirst.SyncStructure<OrderType>();
                                // Sales record order types go through the same steps with "无" as
                                // the replacement name, and missing names are added to OrderType.
                                if (fsql.Select<SalesRecord>().Distinct().ToList(a => a.OrderType).Count > 0)
                                {
                                    fsql.Update<SalesRecord>().Set(a => a.OrderType == "无").Where(a => (a.OrderType == null || a.OrderType == "*")).ExecuteAffrows();
                                    var dts = fsql.Select<SalesRecord>().Distinct().ToList(a => a.OrderType);
                                    var mdts = fsql.Select<OrderType>().ToList(a => a.Name);
                                    var adres = dts.Except(mdts);
                                    foreach (var v in adres) { fsql.Insert(new OrderType { Name = v }).ExecuteAffrows(); }
                                }
                                vers.ver = 260; break;
                            case 260:
                                fsql.CodeFirst.SyncStructure<FeePaymentRecord>();
                                fsql.CodeFirst.SyncStructure<SalesRecord>();
                                fsql.CodeFirst.SyncStructure<ShippingRecord>();
                                vers.ver = 261; break;
                            case 261:
                                fsql.CodeFirst.SyncStructure<OrderType>();
                                if (fsql.Select<SalesRecord>().Distinct().ToList(a => a.OrderType).Count > 0)
                                {
                                    // The names come from the 单据类型 enum, taking the first element
                                    // of each entry from GetEnumValueAndDescriptions. Only names
                                    // not already in OrderType are inserted.
                                    var dts = EnumExtensions.GetEnumValueAndDescriptions(typeof(Enums.单据类型)).Select(a => a[0]).ToList();
                                    var mdts = fsql.Select<OrderType>().ToList(a => a.Name);
                                    var adres = dts.Except(mdts);
                                    foreach (var v in adres) { fsql.Insert(new OrderType { Name = v }).ExecuteAffrows(); }
                                }
                                vers.ver = 262; break;
                            case 262:
                                // BatchCode is added to Purchase Details as nvarchar(128) with an
                                // empty string as the value argument.
                                ExecuteNonQuery(dbname, TableAddColumn("[Purchase Details]", "BatchCode", "nvarchar(128)", ""));
                                vers.ver = 263; break;
                            case 263:
                            case 264:
                                fsql.CodeFirst.SyncStructure<ProductBatch>();
                                fsql.CodeFirst.SyncStructure<ProductBatchList>();
                                fsql.CodeFirst.SyncStructure<DailyWorksRecord>();
                                vers.ver = 265; break;
                            case 265:
                                fsql.CodeFirst.SyncStructure<PriceTitle>();
                                vers.ver = 266; break;
                            case 266:
                            case 267:
                            case 268:
                                ExecuteNonQuery(dbname, TableAddColumn("Config", "Permissions", "nvarchar(max)", ""));
                                vers.ver = 269; break;
                            case 269:
                                fsql.CodeFirst.SyncStructure<ProductBatchList>();
                                vers.ver = 270; break;
                            case 270:
                            case 271:
                            case 272:
                            case 273:
                                fsql.CodeFirst.SyncStructure<QRCodes>();
                                vers.ver = 274; break;
                            case 274:
                                fsql.CodeFirst.SyncStructure<MiniUsers>();
                                fsql.CodeFirst.SyncStructure<MiniUsersAddres>();
                                vers.ver = 275; break;
                            case 275:
                            case 276:
                                fsql.CodeFirst.SyncStructure<SalesRecord>();

                                // Null commissions and rates become 0 and a null EmployeeID
                                // becomes 1 before the matching defaults are set. Old and new rows
                                // then agree.
                                fsql.Update<SalesRecord>().Set(a => a.Commission == 0).Where(a => a.Commission == null).ExecuteAffrows();
                                fsql.Update<SalesRecord>().Set(a => a.CommissionRate == 0).Where(a => a.CommissionRate == null).ExecuteAffrows();
                                fsql.Update<SalesRecord>().Set(a => a.EmployeeID == 1).Where(a => a.EmployeeID == null).ExecuteAffrows();

                                ExecuteNonQuery(dbname, 添加默认值("SalesRecord", "Commission", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("SalesRecord", "CommissionRate", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("SalesRecord", "EmployeeID", "1"));
                                vers.ver = 277; break;
                            // Version 277 has no case of its own. Default moves it to 278, which
                            // joins this body.
                            case 278:
                            case 279:
                                fsql.CodeFirst.SyncStructure<DailyWorksRecord>();
                                vers.ver = 280; break;
                            case 280:
                            case 281:
                            case 282:
                            case 283:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 284; break;
                            case 284:
                            case 285:
                            case 286:
                            case 287:
                            case 288:
                            case 289:
                            case 290:
                                fsql.CodeFirst.SyncStructure<TransportDocs>();
                                fsql.CodeFirst.SyncStructure<TransportDocsDetails>();
                                vers.ver = 291; break;
                            case 291:
                                fsql.CodeFirst.SyncStructure<MiniUsersAtt>();
                                // Attributes with Type 0 are moved to Type 1 after the sync. The
                                // casts let the update compare and set the enum as its number.
                                fsql.Update<MiniUsersAtt>().Set(a => (int)a.Type == 1).Where(a => (int)a.Type == 0).ExecuteAffrows();
                                vers.ver = 292; break;
                            case 292:
                                if (!IsResVer)
                                {
                                    // Four single-column nonclustered indexes are added on
                                    // Products, one each for Option5 to Option8, only when
                                    // IsResVer is false.
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "Option5", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "Option6", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "Option7", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "Option8", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                }
                                vers.ver = 293; break;
                            case 293:
                            case 294:
                            case 295:
                            case 296:
                            case 297:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 298; break;
                            case 298:
                                fsql.CodeFirst.SyncStructure<SalesRecord>();
                                // Sales records with a null DiscountReal are counted. If any
                                // exist, they are loaded and written back with only DiscountReal
                                // updated, so the stored column takes whatever value each loaded
                                // entity holds in that property.
                                var saledisCount = fsql.Select<SalesRecord>().Where(a => a.DiscountReal == null).Count();
                                if (saledisCount > 0)
                                {
                                    var saledis = fsql.Select<SalesRecord>().Where(a => a.DiscountReal == null).ToList();
                                    fsql.Update<SalesRecord>().SetSource(saledis).UpdateColumns(a => a.DiscountReal).ExecuteAffrows();
                                }
                                // The DiscountReal default of 0 is set after the backfill and
                                // applies to rows inserted later.
                                ExecuteNonQuery(dbname, 添加默认值("SalesRecord", "DiscountReal", "0"));
                                vers.ver = 299; break;
                            case 299:
                                fsql.CodeFirst.SyncStructure<AppCarouselList>();
                                // TableAlterColumn changes the Url column of E_Invoice to
                                // nvarchar(max), next to a resync of the carousel table.
                                ExecuteNonQuery(dbname, TableAlterColumn("E_Invoice", "Url", "nvarchar(max)"));
                                vers.ver = 300; break;
                            case 300:
                                fsql.CodeFirst.SyncStructure<TransportDocs>();
                                vers.ver = 301; break;
                            case 301:
                            case 302:
                                fsql.CodeFirst.SyncStructure<InvoiceSerial>();
                                fsql.CodeFirst.SyncStructure<InvoiceSerialInfo>();
                                vers.ver = 303; break;
                            case 303:
                                fsql.CodeFirst.SyncStructure<TransportDocs2>();
                                vers.ver = 304; break;
                            case 304:
                                fsql.CodeFirst.SyncStructure<SalesRecord>();
                                // SalesRecord.更新到期情况 receives the FreeSql handle and runs right
                                // after the SalesRecord sync in the same step.
                                SalesRecord.更新到期情况(fsql);
                                vers.ver = 305; break;
                            case 305:
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "StoreNumber", "int", null));
                                vers.ver = 306; break;
                            case 306:
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "DocType", "int", null));
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "DocID", "int", null));
                                vers.ver = 307; break;
                            case 307:
                                fsql.CodeFirst.SyncStructure<TransportDocs2>();
                                vers.ver = 308; break;
                            case 308:
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 309; break;
                            case 309:
                                fsql.CodeFirst.SyncStructure<TransportDocs>();
                                vers.ver = 310; break;
                            case 310:
                                // A Panama format is inserted only when exactly one TicketFormat
                                // row exists. Example: 1 row gives 2 after this step, while 0 or 2
                                // rows are left as they are.
                                if (fsql.Select<TicketFormat>().Count() == 1)
                                {
                                    fsql.Insert(TicketFormat.Format2_Panama()).ExecuteAffrows();
                                }
                                vers.ver = 311; break;
                            case 311:
                                // CustomerType is added with "0" as the value argument, and the
                                // next version sets its default separately through 添加默认值.
                                ExecuteNonQuery(dbname, TableAddColumn("Customers", "CustomerType", "int", "0"));
                                vers.ver = 312; break;
                            case 312:
                                ExecuteNonQuery(dbname, 添加默认值("Customers", "CustomerType", "0"));
                                vers.ver = 313; break;
                            case 313:
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "PriceType", "int", null));
                                vers.ver = 314; break;
                            case 314:
                                fsql.CodeFirst.SyncStructure<Tokens>();
                                vers.ver = 315; break;
                            case 315:
                                fsql.CodeFirst.SyncStructure<AppCssConfig>();
                                vers.ver = 316; break;
                            case 316:
                            case 317:
                            case 318:
                            case 319:
                                fsql.CodeFirst.SyncStructure<Lottery>();
                                fsql.CodeFirst.SyncStructure<LotteryDetails>();
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 320; break;
                            case 320:
                            case 321:
                                fsql.CodeFirst.SyncStructure<LotteryLog>();
                                vers.ver = 322; break;
                            case 322:
                                // Version 322 repeats the additions of Orders.EInvoiceNumber and
                                // Orders.PriceType made at versions 207 and 313.
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "EInvoiceNumber", "nvarchar(100)", null));
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "PriceType", "int", null));
                                vers.ver = 323; break;
                            case 323:
                                ExecuteNonQuery(dbname, TableAlterColumn("Orders", "DocType", "int NULL"));
                                vers.ver = 324; break;
                            case 324:
                                // Lottery.Total is dropped here and dropped again at version 332
                                // alongside the other column drops.
                                ExecuteNonQuery(dbname, TableDropColumn("Lottery", "Total"));
                                vers.ver = 325; break;
                            case 325:
                                fsql.CodeFirst.SyncStructure<ProductGroup>();
                                fsql.CodeFirst.SyncStructure<ProductGroupDetails>();
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 326; break;
                            case 326:
                                ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit", "1"));
                                ExecuteNonQuery(dbname, 添加默认值("Products", "QuantityPerUnit2nd", "1"));
                                ExecuteNonQuery(dbname, 添加默认值("Products", "PricePurchase", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Products", "UnitPrice", "0"));
                                vers.ver = 327; break;
                            case 327:
                                fsql.CodeFirst.SyncStructure<CustomerPay>();
                                // Null payment amounts in Cash, VISA, PayOthers and Bank become 0
                                // first, then each column gets a default of 0.
                                fsql.Update<CustomerPay>().Set(a => a.Cash == 0).Where(a => a.Cash == null).ExecuteAffrows();
                                fsql.Update<CustomerPay>().Set(a => a.VISA == 0).Where(a => a.VISA == null).ExecuteAffrows();
                                fsql.Update<CustomerPay>().Set(a => a.PayOthers == 0).Where(a => a.PayOthers == null).ExecuteAffrows();
                                fsql.Update<CustomerPay>().Set(a => a.Bank == 0).Where(a => a.Bank == null).ExecuteAffrows();
                                ExecuteNonQuery(dbname, 添加默认值("CustomerPay", "Cash", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("CustomerPay", "VISA", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("CustomerPay", "PayOthers", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("CustomerPay", "Bank", "0"));
                                vers.ver = 328; break;
                            case 328:
                            case 329:
                                fsql.CodeFirst.SyncStructure<ProductsDates>();
                                fsql.CodeFirst.SyncStructure<ProductsDatesGroup>();
                                vers.ver = 330; break;
                            case 330:
                            case 331:
                                fsql.CodeFirst.SyncStructure<ProductsDatesGroup>();
                                // GroupName is dropped from ProductsDatesGroup after the sync, and
                                // the same drop appears again at 332.
                                ExecuteNonQuery(dbname, TableDropColumn("ProductsDatesGroup", "GroupName"));
                                vers.ver = 332; break;
                            case 332:
                                // Version 332 repeats three earlier column drops:
                                // ProductsDatesGroup.GroupName, Lottery.Total and
                                // ProductBatch.UserCode.
                                ExecuteNonQuery(dbname, TableDropColumn("ProductsDatesGroup", "GroupName"));
                                ExecuteNonQuery(dbname, TableDropColumn("Lottery", "Total"));
                                ExecuteNonQuery(dbname, TableDropColumn("ProductBatch", "UserCode"));
                                vers.ver = 333; break;
                            case 333:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 334; break;
                            case 334:
                            case 335:
                                if (!IsResVer)
                                {
                                    // A single JSON object is wrapped into an array. Example:
                                    // '{"a":1}' becomes '[{"a":1}]'. A value already starting with
                                    // '[' is not matched by LIKE '{%' and is left as is.
                                    ExecuteNonQuery(dbname, @"update CustomerPay set fjson='['+fjson+']' where fjson like '{%'");
                                    // The null case runs second. Null fjson does not match LIKE,
                                    // so it needs its own update to become '[]'.
                                    ExecuteNonQuery(dbname, @"update CustomerPay set fjson='[]' where fjson is null");
                                }
                                vers.ver = 336; break;
                            case 336:
                                if (!IsResVer)
                                {
                                    // fjson and similar text columns on eleven tables are widened
                                    // to nvarchar(max) NULL, only when IsResVer is false.
                                    ExecuteNonQuery(dbname, TableAlterColumn("Categories", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("Customers", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("[Order Details]", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("Orders", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("[Purchase Details]", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("Settlements", "SalesRecordIDs ", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("Suppliers", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("SystemAlarm", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("Products", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("CustomerPay", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("Config", "fjson", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("Config", "fjson2", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("Config", "Permissions", "nvarchar(max) NULL"));
                                    ExecuteNonQuery(dbname, TableAlterColumn("Categories", "type1", "nvarchar(max) NULL"));
                                }
                                vers.ver = 337; break;
                            case 337:
                                if (!IsResVer)
                                {
                                    // Single-column nonclustered indexes are added on the four
                                    // Orders document number columns: AlbaranID, FacturaID,
                                    // FacturaID2 and FacturaID3.
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "AlbaranID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "FacturaID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "FacturaID2", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "FacturaID3", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                }
                                vers.ver = 338; break;
                            case 338:
                            case 339:
                                if (!IsResVer)
                                {
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "RequiredDate", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    // TableDta_STATISTICS takes a table and a column list, with or
                                    // without brackets, and returns a CREATE STATISTICS-style
                                    // statement for ExecuteNonQuery.
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "RequiredDate, Status"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Order Details", "ProductID, UserCode, ProductName, Quantity,UnitPrice,Discount,UnitPricePuchase"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Order Details", "[UserCode], [Remark]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Order Details", "[UserCode], [OrderID], [Remark]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[UserCode], [CategoryID], [ProductID]"));
                                    // Each Order Details and Customers column here is passed with
                                    // the clustered mode, one call per column.
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Order Details", "ProductID", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Order Details", "UserCode", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Order Details", "ProductName", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Order Details", "Quantity", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Order Details", "UnitPrice", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Order Details", "Discount", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Order Details", "UnitPricePuchase", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "AlbaranID,OrderID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "FacturaID,OrderID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "AlbaranID,OrderID,FacturaID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "UserCode,BarCode,ProductName2", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "FacturaID, OrderID"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "OrderID, AlbaranID"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "FacturaID, Status"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "CustomerID, EmployeeID"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "FacturaID, OrderDate"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "OrderID, OrderDate,FacturaID"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[CustomerID], [OrderID], [OrderDate]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[OrderDate], [FacturaID], [Status]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[OrderID], [FacturaID], [Status]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[OrderID], [CustomerID], [EmployeeID], [Status]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[Status], [FacturaID], [OrderID], [OrderDate]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[OrderID], [CustomerID], [EmployeeID], [OrderDate]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[Status], [OrderID], [OrderDate], [CustomerID], [EmployeeID]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[Discount], [DtoExipDate]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[CategoryID], [Option7]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[ProductName2], [BarCode]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[UserCode], [SupplierID]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[BarCode], [ProductID]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[UserCode], [ProductID]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[UserCode], [MarketingNO]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[SupplierID], [BarCode]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[BarCode], [UserCode], [ProductName2]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Products", "[UserCode], [BarCode], [ProductID]"));
                                }
                                vers.ver = 340; break;
                            case 340:
                                if (!IsResVer)
                                {
                                    // Several of these index calls repeat the same table and key,
                                    // such as Orders on OrderDate,Status, with different INCLUDE
                                    // lists: none, SubTotal, and SubTotal,VISA.
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Order Details", "OrderID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "OrderDate,Status", "SubTotal,VISA", true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Order Details", "OrderID", "Action", true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Order Details", "ProductID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "OrderDate,Status", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("configLocal", "keyname", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "OrderDate,Status", "SubTotal", true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "BarCode,UserCode,UnitPrice,PricePurchase", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                }
                                vers.ver = 341; break;
                            case 341:
                                if (!IsResVer)
                                {
                                    // A single nonclustered index on Purchase.Status is added only
                                    // when IsResVer is false.
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Purchase", "Status", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                }
                                vers.ver = 342; break;
                            case 342:
                                if (!IsResVer)
                                {
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Customers", "CompanyName", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Customers", "ContactName", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Customers", "City", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Customers", "Address", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Customers", "Phone", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Customers", "TaxNumber", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Customers", "Remark", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Customers", "VIPID", null, true, INDEXMode.聚集索引CLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_CLUSTERED_INDEX("Customers", "Region", null, true, INDEXMode.聚集索引CLUSTERED));
                                }
                                vers.ver = 343; break;
                            case 343:
                                if (!IsResVer)
                                {
                                    // Statistics are added over Customers name and contact columns
                                    // and over Orders date and status paired with each invoice
                                    // number column.
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Customers", "[CompanyName],[TaxNumber],[Phone],[PostalCode],[City]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[OrderDate], [Status],[FacturaID2]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[OrderDate], [Status],[FacturaID3]"));
                                    ExecuteNonQuery(dbname, TableDta_STATISTICS("Orders", "[OrderDate], [Status],[FacturaID]"));
                                }
                                vers.ver = 344; break;
                            case 344:
                                if (!IsResVer)
                                {
                                    // ProductName5 is filled for all existing products through
                                    // fun_getPY before the index and trigger are created. The
                                    // trigger fires only on later writes, so rows already present
                                    // need this pass.
                                    ExecuteNonQuery(dbname, "update Products set ProductName5=[dbo].[fun_getPY](ProductName)");
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "ProductName5", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    // The trigger refreshes ProductName5 after any insert or
                                    // update that touches ProductName. It selects rows through the
                                    // inserted table, which holds the new rows on both insert and
                                    // update.
                                    var sp = @"create  TRIGGER triggerUpdateProductName
   on Products 
  after insert,update 
  as
  if update (ProductName)  --当 ProductName 字段被更新时，才会触发此触发器
BEGIN
    update  Products  set  ProductName5 = [dbo].[fun_getPY](ProductName) where ProductID in 
		(SELECT ProductID FROM inserted) 
end";
                                    // The trigger script is sent as one ExecuteNonQuery call after
                                    // the index.
                                    ExecuteNonQuery(dbname, sp);
                                }
                                vers.ver = 345; break;
                            case 345:
                                if (!IsResVer)
                                {
                                    // The PY column is added before it is filled. isnull turns a
                                    // missing CompanyName or ContactName into '', so a customer
                                    // with only a contact name still gets a value.
                                    ExecuteNonQuery(dbname, TableAddColumn("Customers", "PY", "nvarchar(500)", ""));
                                    ExecuteNonQuery(dbname, "update Customers set PY=[dbo].[fun_getPY](isnull(CompanyName,'')+isnull(ContactName,''))");
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Customers", "PY", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    // This trigger works like the product trigger and has the same
                                    // insert behaviour, because it also reads from the inserted
                                    // table.
                                    var s = @"create  TRIGGER triggerUpdateCustomerName
   on Customers 
  after insert,update 
  as
  if update (CompanyName) or update (ContactName)  
BEGIN
    update  Customers  set  PY = [dbo].[fun_getPY](isnull(CompanyName,'')+isnull(ContactName,'')) where CustomerID in 
		(SELECT CustomerID FROM inserted) 
end";
                                    // The Customers trigger is created last, after the fill and
                                    // the index, in the same order as the product trigger.
                                    ExecuteNonQuery(dbname, s);
                                }
                                vers.ver = 346; break;
                            case 346:
                                if (!IsResVer)
                                {
                                    // ShortName is added to Customers as nvarchar(500) with an
                                    // empty string as the value argument.
                                    ExecuteNonQuery(dbname, TableAddColumn("Customers", "ShortName", "nvarchar(500)", ""));
                                }
                                vers.ver = 347; break;
                            case 347:
                                // Version 347 repeats the DocumentType reset from version 236,
                                // with the same loss of every column but Name on the rows put
                                // back.
                                fsql.CodeFirst.SyncStructure<DocumentType>();
                                if (fsql.Select<DocumentType>().Count() == 0) fsql.Insert(DocumentType.Init()).InsertColumns(a => a.Name).ExecuteAffrows();
                                else
                                {
                                    var vs = fsql.Select<DocumentType>().ToList();
                                    ExecuteNonQuery(dbname, $"drop table DocumentType");
                                    fsql.CodeFirst.SyncStructure<DocumentType>();
                                    fsql.Insert(vs).InsertColumns(a => a.Name).ExecuteAffrows();
                                }
                                vers.ver = 348; break;
                            case 348:
                            case 349:
                            case 350:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                fsql.CodeFirst.SyncStructure<EmployeeTitle>();
                                fsql.CodeFirst.SyncStructure<Employees>();

                                // IsDefault gets the default text "false" on both employee tables,
                                // and ReportsTo gets 1. The updates below then fill existing
                                // nulls, with ReportsTo set to 0 rather than the default 1.
                                ExecuteNonQuery(dbname, 添加默认值("Employees", "IsDefault", "false"));
                                ExecuteNonQuery(dbname, 添加默认值("EmployeeTitle", "IsDefault", "false"));
                                ExecuteNonQuery(dbname, 添加默认值("Employees", "ReportsTo", "1"));

                                ExecuteNonQuery(dbname, @"update EmployeeTitle set IsDefault='false' where IsDefault is null");
                                ExecuteNonQuery(dbname, @"update Employees set IsDefault='false' where IsDefault is null");
                                ExecuteNonQuery(dbname, @"update Employees set ReportsTo=0 where ReportsTo is null");
                                vers.ver = 351; break;
                            case 351:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 352; break;
                            case 352:
                                // Two Orders indexes with Status or OrderDate first are added in
                                // both modes, one including SubTotal and one including SubTotal,
                                // Cash and VISA.
                                ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "Status,OrderDate", "SubTotal", true, INDEXMode.非聚集索引NONCLUSTERED));
                                ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "OrderDate,OrderID,FacturaID,Status", "[SubTotal],[Cash],[VISA]", true, INDEXMode.非聚集索引NONCLUSTERED));
                                vers.ver = 353; break;
                            case 353:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 354; break;
                            case 354:
                                fsql.CodeFirst.SyncStructure<DocumentType>();
                                if (fsql.Select<DocumentType>().Count() == 0) fsql.Insert(DocumentType.Init()).InsertColumns(a => a.Name).ExecuteAffrows();
                                vers.ver = 355; break;
                            case 355:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 356; break;
                            case 356:
                                fsql.CodeFirst.SyncStructure<SalesRecord>();
                                fsql.CodeFirst.SyncStructure<TaxGroup>();
                                vers.ver = 357; break;
                            case 357:
                                // Customers text columns are widened, mostly to nvarchar(500),
                                // with Address at nvarchar(1000). Without a NULL clause these
                                // columns become nullable under SQL Server's default setting.
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "CompanyName", "nvarchar(500)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "ContactName", "nvarchar(500)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "Phone", "nvarchar(500)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "Address", "nvarchar(1000)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "City", "nvarchar(500)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "Region", "nvarchar(500)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "PostalCode", "nvarchar(500)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "Country", "nvarchar(500)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "TaxNumber", "nvarchar(500)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "TaxNumber2", "nvarchar(500)"));
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "TaxNumberAtt", "nvarchar(500)"));
                                vers.ver = 358; break;
                            case 358:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 359; break;
                            case 359:
                            case 360:
                                if (!IsResVer)
                                {
                                    // Versions 359 and 360 add a Purchase Details covering index
                                    // and repeat the index list of versions 340 and 341. The
                                    // repeats include the PY and ProductName5 indexes from 344 and
                                    // 345.
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Purchase Details", "OrderID,ID", "[UserCode],[ProductName],[Quantity],[Discount],[UnitPrice]", true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Customers", "PY", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "ProductName5", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Purchase", "Status", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Order Details", "OrderID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "OrderDate,Status", "SubTotal,VISA", true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Order Details", "OrderID", "Action", true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Order Details", "ProductID", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "OrderDate,Status", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("configLocal", "keyname", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Orders", "OrderDate,Status", "SubTotal", true, INDEXMode.非聚集索引NONCLUSTERED));
                                    ExecuteNonQuery(dbname, TableDta_NONCLUSTERED_INDEX("Products", "BarCode,UserCode,UnitPrice,PricePurchase", null, true, INDEXMode.非聚集索引NONCLUSTERED));
                                }
                                vers.ver = 361; break;
                            case 361:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 362; break;
                            case 362:
                                fsql.CodeFirst.SyncStructure<TicketFormat>();
                                // A Salvador format is inserted only when exactly two TicketFormat
                                // rows exist. Together with version 310 this takes a table of one
                                // or two formats to three.
                                if (fsql.Select<TicketFormat>().Count() == 2)
                                {
                                    fsql.Insert(TicketFormat.Format2_Salvador()).ExecuteAffrows();
                                }
                                vers.ver = 363; break;
                            // Version 363 has no case, so default moves it to 364, which continues
                            // here.
                            case 364:
                                if (!IsResVer)
                                {
                                    fsql.CodeFirst.SyncStructure<Categories>();
                                }
                                vers.ver = 365; break;
                            case 365:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 366; break;
                            case 366:
                                fsql.CodeFirst.SyncStructure<TaskList>();
                                vers.ver = 367; break;
                            case 367:
                                if (!IsResVer)
                                {
                                    fsql.CodeFirst.SyncStructure<DocumentType>();
                                    if (fsql.Select<DocumentType>().Count() == 0) fsql.Insert(DocumentType.Init()).InsertColumns(a => a.Name).ExecuteAffrows();
                                }
                                vers.ver = 368; break;
                            case 368:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 369; break;
                            case 369:
                                // Color is added to Categories here; Config and Customers get it
                                // at version 370, and version 381 adds it to all four tables
                                // again.
                                ExecuteNonQuery(dbname, "alter table Categories add Color nvarchar(128) NULL;");
                                vers.ver = 370; break;
                            case 370:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                // NoInventory is added to Orders as a nullable bit with "0" as the
                                // value argument, alongside the AppSetting sync.
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "NoInventory", "bit null", "0"));
                                ExecuteNonQuery(dbname, "alter table Config add Color nvarchar(128) NULL;");
                                ExecuteNonQuery(dbname, "alter table Customers add Color nvarchar(128) NULL;");
                                vers.ver = 371; break;
                            case 371:
                                // Remark on four tables becomes nvarchar(max). Without a NULL
                                // clause these columns become nullable under SQL Server's default
                                // setting.
                                ExecuteNonQuery(dbname, "ALTER  table Suppliers ALTER COLUMN Remark nvarchar(max);");
                                ExecuteNonQuery(dbname, "ALTER  table Products ALTER COLUMN Remark nvarchar(max);");
                                ExecuteNonQuery(dbname, "ALTER  table Orders ALTER COLUMN Remark nvarchar(max);");
                                ExecuteNonQuery(dbname, "ALTER  table [Order Details] ALTER COLUMN Remark nvarchar(max);");
                                vers.ver = 372; break;
                            // Version 372 has no case, so default moves it to 373 and this sync
                            // runs next.
                            case 373:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 374; break;
                            case 374:
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "RedsysID", "int", null));
                                vers.ver = 375; break;
                            case 375:
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "RedsysText", "nvarchar(max)", null));
                                vers.ver = 376; break;
                            case 376:
                                // 处理主键 takes no arguments and returns the SQL this step runs.
                                ExecuteNonQuery(dbname, 处理主键());
                                vers.ver = 377; break;
                            case 377:
                                fsql.CodeFirst.SyncStructure<TransString>();
                                vers.ver = 378; break;
                            case 378:
                                // Version 378 reapplies the sixteen Config defaults, the fifteen
                                // from version 71 plus Authority4, in both modes and on any
                                // database type.
                                ExecuteNonQuery(dbname, 添加默认值("Config", "EditProduct", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "EditCustomer", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority_Vouchers", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "OrderList", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "ReportDay", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "ReportMonth", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "ReportHide", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "CustomerPay", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "DelDB", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Config", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "User_hide", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "webaut", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority1", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority2", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority3", "0"));
                                ExecuteNonQuery(dbname, 添加默认值("Config", "Authority4", "0"));
                                vers.ver = 379; break;
                            case 379:
                                // InventoryLimit is added to Products as decimal(19,3) with "0" as
                                // the value argument.
                                ExecuteNonQuery(dbname, TableAddColumn("Products", "InventoryLimit", "decimal(19,3)", "0"));
                                vers.ver = 380; break;
                            case 380:
                                fsql.CodeFirst.SyncStructure<TaskList>();
                                vers.ver = 381; break;
                            case 381:
                                // ForeColor is added to four tables, then Color is added to the
                                // same four. Categories, Config and Customers already received
                                // Color at versions 369 and 370.
                                ExecuteNonQuery(dbname, "alter table Customers add ForeColor nvarchar(128) NULL;");
                                ExecuteNonQuery(dbname, "alter table Config add ForeColor nvarchar(128) NULL;");
                                ExecuteNonQuery(dbname, "alter table Categories add ForeColor nvarchar(128) NULL;");
                                ExecuteNonQuery(dbname, "alter table Products add ForeColor nvarchar(128) NULL;");

                                ExecuteNonQuery(dbname, "alter table Customers add Color nvarchar(128) NULL;");
                                ExecuteNonQuery(dbname, "alter table Config add Color nvarchar(128) NULL;");
                                ExecuteNonQuery(dbname, "alter table Categories add Color nvarchar(128) NULL;");
                                ExecuteNonQuery(dbname, "alter table Products add Color nvarchar(128) NULL;");
                                vers.ver = 382; break;
                            case 382:
                            case 383:
                            case 384:
                                // Versions 382 to 384 share a ProductsInTransit sync, which is
                                // repeated at 388 and 389.
                                fsql.CodeFirst.SyncStructure<ProductsInTransit>();
                                vers.ver = 385; break;
                            case 385:
                            case 386:
                            case 387:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                // The AppSetting seeding of version 56 is repeated here. In
                                // IsResVer mode the new rows also get
                                // MultiLanguagesUseProductName2 set, as version 134 did for
                                // existing rows.
                                if (fsql.Select<AppSetting>().Count() == 0)
                                {
                                    fsql.Insert(new AppSetting { SettingName = "通用配置" }).ExecuteAffrows();
                                    fsql.Insert(new AppSetting { SettingName = "配置1" }).ExecuteAffrows();
                                    fsql.Insert(new AppSetting { SettingName = "配置2" }).ExecuteAffrows();
                                    fsql.Insert(new AppSetting { SettingName = "配置3" }).ExecuteAffrows();
                                    if (IsResVer)
                                    {
                                        fsql.Update<AppSetting>().Set(a => a.MultiLanguagesUseProductName2 == true).ExecuteUpdated();
                                    }
                                }
                                vers.ver = 388; break;
                            case 388:
                            case 389:
                                fsql.CodeFirst.SyncStructure<ProductsInTransit>();
                                vers.ver = 390; break;
                            case 390:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 391; break;
                            case 391:
                            case 392:
                                // Versions 391 and 392 share an ObsFile sync and land on 393.
                                fsql.CodeFirst.SyncStructure<ObsFile>();
                                vers.ver = 393; break;
                            case 393:
                                ExecuteNonQuery(dbname, TableAddColumn("Orders", "ShortUnique", "nvarchar(100)", null));
                                vers.ver = 394; break;
                            case 394:
                            case 395:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                // Versions 394 and 395 sync AppSetting and run 升级E_Invoice, then
                                // land on 396. No case handles 396, so default moves it to 397.
                                升级E_Invoice(fsql, dbname);
                                vers.ver = 396; break;
                            case 397:
                            case 398:
                            case 399:
                            case 400:
                            case 401:
                            case 402:
                                fsql.CodeFirst.SyncStructure<AppSetting>();
                                vers.ver = 403; break;
                            case 403:
                                // The last numbered step widens Customers.emailAtt to
                                // nvarchar(1000) and sets 404. Numbers past that reach default
                                // until verFinal is met.
                                ExecuteNonQuery(dbname, TableAlterColumn("Customers", "emailAtt", "nvarchar(1000)"));
                                vers.ver = 404; break;

                            // Default handles every version number with no case label. Examples
                            // here are 172, 237, 277, 363, 372 and 396, numbers at or beyond 404,
                            // and values of 0 or below.
                            default:
                                // A number above 1 is moved up by one and written at once. The
                                // common write after the switch then stores the same value again.
                                if (vers.ver > 1)
                                {
                                    vers.ver++;
                                    fsql.Update<Dbver>().SetSource(vers).UpdateColumns(a => a.ver).ExecuteAffrows();
                                }
                                else
                                {
                                    // A version of 0 or below recreates Dbver if needed, seeds it
                                    // when empty, re-reads the first row and sets its number to 1.
                                    // The write after the switch stores 1, so the next pass runs
                                    // the version 1 migration.
                                    fsql.CodeFirst.SyncStructure<Dbver>();
                                    if (fsql.Select<Dbver>().Count() == 0) fsql.Insert(new Dbver { ver = 1 }).ExecuteAffrows();
                                    vers = fsql.Select<Dbver>().OrderBy(a => a.id).First();
                                    vers.ver = 1;
                                }
                                break;
                        }

                        // The number set by the case is written to the Dbver row matched by its
                        // id, updating only ver. by holds the count of affected rows.
                        var by = fsql.Update<Dbver>().SetSource(vers).UpdateColumns(a => a.ver).ExecuteAffrows();
                        // The message shows the new number over verFinal and "OK." when a row was
                        // updated. Example: moving to 57 with verFinal 404 and one row changed
                        // gives "升级57/404,OK.".
                        OnUpdateMessageEvent($"升级{vers.ver}/{verFinal},{(by != 0 ? "OK." : "失败.")}");
                    }
                    catch (Exception err)
                    {
                        // On failure the error message is logged first, then 升级POS数据库 in
                        // connectorErrHadle receives the database name, the exception and the
                        // version that failed.
                        Ultis.Log(err.Message);

                        connectorErrHadle.errHadle升级POS数据库(dbname, err, vers.ver.ToString());
                        // The number stored after a failure is one above the failing version,
                        // whatever target its case would have set. Example: if version 23 throws,
                        // 24 is stored, so case 24 runs next instead of the jump to 25.
                        vers.ver++;
                        fsql.Update<Dbver>().SetSource(vers).UpdateColumns(a => a.ver).ExecuteAffrows();
                    }
                    // vers is reloaded from the database after every pass. The next case is chosen
                    // from the stored number, not from the in-memory value set above.
                    vers = fsql.Select<Dbver>().OrderBy(a => a.id).First();

                    // The progress text is the reloaded number over verFinal, for example
                    // "57/404".
                    OnExec?.Invoke($"{vers.ver}/{verFinal}");
                }

                // 升级POS数据库II runs after the loop with the raw dbname. It runs whether or not any
                // step ran or failed.
                升级POS数据库II(dbname);
        }

    }

}
