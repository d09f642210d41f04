using System;
using System.Collections.Generic;
using System.Linq;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using Microsoft.Extensions.Configuration;

namespace DORVOLIO.Services
{
    /// <summary>
    /// The product-table check and repairs that the upgrade and the health check (FormCheckError) call.
    /// </summary>
    public partial class Connector
    {
        static IConfiguration 主机设置;

        /// <summary>
        /// The address that stands for one of the code's fixed hosts: the setting Hosts:&lt;host&gt;, this machine when
        /// none is set.
        /// </summary>
        public static string 主机(string host) => 主机设置?.GetValue<string>("Hosts:" + host) ?? "127.0.0.1";

        private IFreeSql ib取得(string dbname) => ib.Get(dbname.Replace(":", "").Replace(",", "").Replace(".", "").Replace("*", ""));

        /// <summary>
        /// Products that need a hand: a number (UserCode) or barcode that another product also has, or no name.
        /// </summary>
        public List<ProductsLite> 检查商品表(string dbname)
        {
            var fsql = ib取得(dbname);
            var items = fsql.Select<ProductsLite>().ToList();
            var 重复编号 = items.Where(a => !string.IsNullOrEmpty(a.UserCode)).GroupBy(a => a.UserCode).Where(g => g.Count() > 1).SelectMany(g => g);
            var 重复条码 = items.Where(a => !string.IsNullOrEmpty(a.BarCode)).GroupBy(a => a.BarCode).Where(g => g.Count() > 1).SelectMany(g => g);
            var 无名称 = items.Where(a => string.IsNullOrWhiteSpace(a.ProductName));
            return 重复编号.Concat(重复条码).Concat(无名称).Distinct().OrderBy(a => a.UserCode).ThenBy(a => a.ProductID).ToList();
        }

        /// <summary>
        /// Before the product table gets its unique number index: every product whose number another, older product
        /// already has keeps its number with its ProductID after it.
        /// </summary>
        public void 修复餐馆商品表重复编号(string dbname)
        {
            try
            {
                var fsql = ib取得(dbname);
                var 重复 = fsql.Select<ProductsLite>().ToList(a => new ProductsLite { ProductID = a.ProductID, UserCode = a.UserCode })
                    .Where(a => !string.IsNullOrEmpty(a.UserCode)).GroupBy(a => a.UserCode).Where(g => g.Count() > 1)
                    .SelectMany(g => g.OrderBy(a => a.ProductID).Skip(1)).ToList();
                foreach (var p in 重复)
                {
                    var code = p.UserCode + "_" + p.ProductID;
                    fsql.Update<ProductsLite>().Set(a => a.UserCode == code).Where(a => a.ProductID == p.ProductID).ExecuteAffrows();
                }
            }
            catch (Exception ex)
            {
                connectorErrHadle.errHadle升级POS数据库(dbname, ex, "修复餐馆商品表重复编号");
            }
        }

        /// <summary>Brings the e-invoice table in line with its entity.</summary>
        public void 升级E_Invoice(IFreeSql fsql, string dbname)
        {
            try
            {
                fsql.CodeFirst.SyncStructure<E_Invoice>();
            }
            catch (Exception ex)
            {
                connectorErrHadle.errHadle升级POS数据库(dbname, ex, "升级E_Invoice");
            }
        }
    }
}
