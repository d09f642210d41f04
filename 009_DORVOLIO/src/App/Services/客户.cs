/*
 * Reads and writes customer rows. 查询 appends a Picture column and a WHERE clause to the 客户查询
 * prefix and runs it with 指定格式.客户表, so 数据连接.查询 converts the table through Dt2客户表. 添加或更新 runs an
 * UPDATE or an INSERT, takes the new CustomerID from the result after an insert, and writes the
 * picture bytes in a second parameterized command.
 */
using DORVOLIO.vb;
using App.vb;
using App.Models;
using System;
using DORVOLIO;
using DORVOLIO.Models;
using System.Collections.Generic;
using System.Data;
using App.Extensions;
using System.Data.SqlClient;

namespace App.Services
{
    public class 客户
    {
        /// <summary>
        /// Ends with a comma because 查询 always appends the Picture column. 价格方式 is kept in the
        /// range 1 to 8: null, 0 or anything above 8 becomes 1, so 9 gives 1. A LastPurchaseDate
        /// that is not a date becomes 1900-1-1.
        /// </summary>
        static string 客户查询 =  @"
SELECT CustomerID as ID
      ,isnull(CompanyName,'') as 客户名称
      ,isnull([Address],'') as 地址 
      ,isnull(Phone,'') as 电话
      ,isnull(ConsumerOnOrder,0) as 消费合计
      ,isnull(Remark,'') as 备注
      ,case when isdate(LastPurchaseDate)=1 then LastPurchaseDate else '1900-1-1' end as 最后消费日期
      ,isnull(TaxNumber,'') as 税号
      ,case when PriceType is null or PriceType=0 or PriceType>8 then 1 else PriceType end as 价格方式
      ,isnull(VIPID,'') as VIP卡号
      , ";

        /// <summary>
        /// DataTable 转 客户List
        /// </summary>
        public static object Dt2客户表(DataTable dt)
        {
            var itemList = new List<ClientsXamarin>();
            foreach (DataRow r in dt.Rows)
            {
                try
                {
                    // A row with a missing column or a value that won't convert is logged and
                    // skipped. A DBNull Picture becomes null through the as byte[] cast.
                    itemList.Add(new ClientsXamarin()
                    {
                        ID = Convert.ToInt32(r["ID"].ToString()),
                        客户名称 = r["客户名称"].ToString(),
                        电话 = r["电话"].ToString(),
                        价格方式 = Convert.ToInt32(r["价格方式"].ToString()),
                        税号 = r["税号"].ToString(),
                        地址 = r["地址"].ToString(),
                        消费合计 = Convert.ToDouble (r["消费合计"].ToString()),
                        VIP卡号 = r["VIP卡号"].ToString(),
                        备注 =  r["备注"].ToString() ,
                        最后消费日期 = r["最后消费日期"].ToString().IsDate() ? Convert.ToDateTime(r["最后消费日期"].ToString()) : Convert.ToDateTime("1900-1-1"),
                        Picture = r["Picture"]==null ? null: r["Picture"] as byte[]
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

        public static List<ClientsXamarin> 查询(string 查询文字, string ClientID="",bool ImageSaveToDB=false, string 附加条件 = "")
        {
            string where = "";
            string PhotoServer = Login.Session.PhotoServer;
            // 查询文字 must not be null. A keyword takes priority over ClientID, and ** or an empty
            // keyword with an empty ClientID returns every customer.
            if (查询文字.Equals("**"))
            {
                where = "";
            }
            else if (查询文字.Length > 0)
            {
                DebugLog.Log($"查询关键字 [{查询文字}]", "");
                // The keyword is matched anywhere in name, address, phone, tax number and VIP
                // card, and also in CustomerID when it is numeric; for example, 123 matches
                // customer 51234.
                var 关键字 = 数据连接.转义(查询文字);
                where = $@"where CompanyName like N'%{关键字}%' or Address like N'%{关键字}%' or Phone like '%{关键字}%' or TaxNumber like N'%{关键字}%' or VIPID like N'%{关键字}%'{
                    (查询文字.IsNumeric() ? 
                    $@" or CustomerID like '%{关键字}%'" : "") }";
            }
            else if (ClientID.Length>0)
            {
                where = $"where CustomerID=N'{数据连接.转义(ClientID)}'";
            }
            // With ImageSaveToDB false, Picture is selected as null, so Dt2客户表 still finds the
            // column without loading the bytes.
            var result = (List<ClientsXamarin>)数据连接.查询(
                客户查询+ " " +
                (ImageSaveToDB?"":"null as ") + 
                $" Picture FROM Customers {where}", 指定格式.客户表);
            return result;
        }

        public static string 添加或更新(ClientsXamarin 客户)
        {
            // A nonzero ID updates that customer, and zero inserts a new one, appending select
            // scope_identity() to get the new ID. Text fields go through 转义 into N literals.
            var commandsql =
                客户.ID != 0 ?
                $@"update Customers set 
       CompanyName=N'{数据连接.转义(客户.客户名称)}'
      ,Address=N'{数据连接.转义(客户.地址)}'
      ,Phone = N'{数据连接.转义(客户.电话)}'
      ,Remark=N'{数据连接.转义(客户.备注)}'
      ,TaxNumber=N'{数据连接.转义(客户.税号)}'
      ,PriceType={客户.价格方式}
      ,VIPID=N'{数据连接.转义(客户.VIP卡号)}' 
       Where CustomerID={客户.ID}":
                $@"insert into Customers  
           (CompanyName,Address,Phone,
            Remark,TaxNumber,PriceType,VIPID) VALUES
           (N'{数据连接.转义(客户.客户名称)}', 
            N'{数据连接.转义(客户.地址)}', 
            N'{数据连接.转义(客户.电话)}',
             N'{数据连接.转义(客户.备注)}',
            N'{数据连接.转义(客户.税号)}',
            {客户.价格方式},
            N'{数据连接.转义(客户.VIP卡号)}'
            ) select scope_identity()";
            string aa = MsSQL.SQL_quiry1(commandsql);
            DebugLog.Log($"客户更新:{aa}", "");
            //客商品ID为0 表明添加新商品 取自但前自动生成的编号进行更新
            if (客户.ID == 0 && aa.IsNumeric())
            {
                // A non-numeric result leaves ID at 0, which also skips the picture update.
                客户.ID = int.Parse(aa);
            }
            // Picture is written only when the customer has an ID, UpdateImage is set and bytes
            // exist, and it is sent as a VarBinary parameter rather than as SQL text.
            if (客户.ID != 0 && 客户.UpdateImage && 客户.Picture!=null)
            {
                var queryString = $@"update Customers set Picture = @Content Where CustomerID={客户.ID}";
                try
                {
                    using (SqlConnection connection =
                   new SqlConnection(MsSQL.ConnectionString))
                    {
                        using (SqlCommand command = new SqlCommand(queryString, connection))
                        {
                            SqlParameter param = command.Parameters.Add(
                          "@Content", SqlDbType.VarBinary);
                            param.Value = 客户.Picture;
                            connection.Open();
                            command.ExecuteNonQuery();
                            connection.Close();
                        }
                    }
                }
                finally
                {

                }
            }

            return aa;
        }

    }
}
