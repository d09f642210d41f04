/*
 * Turns query tables into MarketingNO and CategoriesXamarin lists. It loads all categories through
 * 数据连接.查询 with 指定格式.类别, which routes the table back to Dt2类别.
 */
using App.Extensions;
using App.Models;
using System;
using DORVOLIO;
using DORVOLIO.Models;
using System.Collections.Generic;
using System.Data;

namespace App.Services
{
    public class 其他
    {
        /// <summary>
        /// Expects ID and 状态 columns. A row whose ID is not an integer, or a table missing a
        /// column, gets logged and the row skipped, so the list can be shorter than the table.
        /// </summary>
        public static object Dt2状态(DataTable dt)
        {
            var itemList = new List<MarketingNO>();
            foreach (DataRow r in dt.Rows)
            {
                try
                {
                    itemList.Add(new MarketingNO()
                    {
                        ID = Convert.ToInt32(r["ID"].ToString()),
                        状态 = r["状态"].ToString()
                    });
                }

                catch (Exception ex)
                {
                    DebugLog.Log($"查询错误 : {ex.Message}", "");
                    continue;
                }
            }
            return itemList;
        }

        public static object Dt2类别(DataTable dt)
        {
            var itemList = new List<CategoriesXamarin>();
            foreach (DataRow r in dt.Rows)
            {
                try
                {
                    itemList.Add(new CategoriesXamarin()
                    {
                        ID = Convert.ToInt32(r["ID"].ToString()),
                        类别 = r["类别"].ToString()
                    });
                }

                catch (Exception ex)
                {
                    DebugLog.Log($"查询错误 : {ex.Message}", "");
                    continue;
                }
            }
            return itemList;
        }

        public static List<CategoriesXamarin> 类别查询()
        {
            // The aliases ID and 类别 match what Dt2类别 reads. The cast holds because 查询 returns that
            // converter's list for this format and rethrows on failure.
            var result = (List<CategoriesXamarin>)数据连接.查询("SELECT CategoryID as ID,CategoryName as 类别  FROM Categories", 指定格式.类别);
            return result;
        }

    }
}
