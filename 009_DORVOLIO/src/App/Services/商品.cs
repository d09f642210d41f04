/*
 * Reads and writes product rows. 查询 builds a filtered SELECT whose column aliases match what
 * Dt2商品表 reads and runs it through 数据连接.查询. 获取商品图片Async loads picture names or stored images
 * through Dt2商品图片表 and writes each one to a cache folder, either from the database bytes or by a
 * download through csDownloader. 添加或更新 runs an UPDATE or an INSERT through MsSQL.SQL_quiry1, takes
 * the new ID from its result after an insert, and then stores the image bytes with a separate
 * parameterized command.
 */
using DORVOLIO.vb;
using App.Models;
using System;
using DORVOLIO;
using DORVOLIO.Models;
using System.Collections.Generic;
using System.Data;
using App.vb;
using App.Extensions;
using System.Threading.Tasks;
using System.Data.SqlClient;
using System.IO;

namespace App.Services
{
    public class 商品
    {
        /// <summary>
        /// DataTable 转 商品List
        /// </summary>
        /// <param name="dt">返回秉名须为 ID,条码,编号,商品,价格,折扣,库存,图片</param>
        public static object Dt2商品表(DataTable dt)
        {
            var itemList = new List<ProductsXamarin>();
            foreach (DataRow r in dt.Rows)
            {
                try
                {
                    // Every column named here must exist and convert, or the whole row is logged
                    // and skipped. 查询 supplies isnull defaults so that numeric columns are not
                    // DBNull.
                    itemList.Add(new ProductsXamarin()
                    {
                        ID = Convert.ToInt32(r["ID"].ToString()),
                        条码 = r["条码"].ToString(),
                        编号 = r["编号"].ToString(),
                        商品 = r["商品"].ToString(),
                        成本 = Convert.ToDouble(r["成本"].ToString()),
                        价格 = Convert.ToDouble(r["价格"].ToString()),
                        价格2 = Convert.ToDouble(r["价格2"].ToString()),
                        价格3 = Convert.ToDouble(r["价格3"].ToString()),
                        价格4 = Convert.ToDouble(r["价格4"].ToString()),
                        价格5 = Convert.ToDouble(r["价格5"].ToString()),
                        折扣 = Convert.ToInt32(r["折扣"].ToString()),
                        库存 = Convert.ToSingle(r["库存"].ToString()),
                        QuantityPerUnit = Convert.ToInt32(r["QuantityPerUnit"].ToString()),
                        图片 = r["图片"].ToString(),
                        日期 = r["日期"].ToString().IsDate() ? Convert.ToDateTime(r["日期"].ToString()) : Convert.ToDateTime("1900-1-1"),
                        QuantityPerUnit2nd = Convert.ToInt32(r["QuantityPerUnit2nd"].ToString()) ,
                        CategoryID = Convert.ToInt32(r["CategoryID"].ToString()) ,
                        MarketingNO = Convert.ToInt32(r["MarketingNO"].ToString()) ,
                        Image = r["Image"]==null ? null: r["Image"] as byte[],
                        StorageLocation = r["StorageLocation"].ToString(),
                        Tax=Convert.ToDouble(r["Tax"].ToString())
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

        public static object Dt2商品图片表(DataTable dt)
        {
            var itemList = new List<ProductsImage>();
            foreach (DataRow r in dt.Rows)
            {
                try
                {
                    // A DBNull Image cell becomes null through the as byte[] cast, which is how
                    // 获取商品图片Async tells rows without stored bytes apart.
                    itemList.Add(new ProductsImage()
                    {
                        ID = Convert.ToInt32(r["ID"].ToString()),
                        图片 = r["图片"].ToString(),
                        Image=r["Image"]==null ? null: r["Image"] as byte[]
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


        public static List<ProductsXamarin> 查询(string 查询文字, bool ImageSaveToDB, string 附加条件 = "")
        {
            string where = "";
            // PhotoServer is embedded as a quoted literal in the SELECT, so its quotes are doubled
            // first.
            string PhotoServer = 数据连接.转义(Login.Session.PhotoServer);
            // 查询文字 must not be null. Both ** and an empty string mean no keyword filter; any other
            // text goes through MsSQL.查询商品Where.
            if (查询文字.Equals("**"))
            {
                where = "";
            }
            else if (查询文字.Length > 0)
            {
                DebugLog.Log($"查询关键字 [{查询文字}]", "");
                where = MsSQL.查询商品Where(查询文字,0,false);
            }
            
            where = where + 附加条件;
            // 附加条件 is expected to start with and. When it makes up the whole condition, Remove(1,
            // 4) drops the and plus the following space, e.g. " and CategoryID=3" becomes "
            // CategoryID=3" and then "where  CategoryID=3".
            if (where.StartsWith(" and", StringComparison.OrdinalIgnoreCase))
            {
                where = where.Remove(1, 4);
            }
            if (where.Length > 0)
            {
                where = "where " + where;
            }
            // When ImageSaveToDB is false, Image is still selected as null, so Dt2商品表 finds the
            // column without the blobs being transferred. 日期 comes from ProductName3, which 添加或更新
            // stamps, and 图片 is PhotoServer plus Picture plus .jpg unless Picture is null or
            // PhotoServer is NO. Ordering by DATALENGTH first puts shorter user codes ahead, so 9
            // sorts before 10.
            var commandsql = $@"
select  
BarCode as 条码, 
UserCode as 编号,
ProductName as 商品,
isnull(PricePurchase,0) as 成本,
isnull(UnitPrice,0) as 价格,
isnull(UnitPrice2,0) as 价格2,
isnull(UnitPrice3,0) as 价格3,
isnull(UnitPrice4,0) as 价格4,
isnull(UnitPrice5,0) as 价格5,
isnull(Tax,0) as Tax,
isnull(Discount,0) as 折扣,
isnull(UnitsInStock,0) as 库存,
isnull(QuantityPerUnit,1) as QuantityPerUnit,
isnull(QuantityPerUnit2nd,1) as QuantityPerUnit2nd,
isnull(CategoryID,0) as CategoryID,
isnull(MarketingNO,0) as MarketingNO,
Convert(varchar(10),Convert(DateTime, case when ProductName3 is null then '1900-1-1' else ProductName3 end ),23) as 日期,
case when cast(Products.Picture as nvarchar(max)) is null then '' else case when '{ PhotoServer}' = 'NO' or '{ PhotoServer}' is null then '' else '{ PhotoServer}' + cast(Products.Picture as nvarchar(max)) + '.jpg' end end as 图片,
{(ImageSaveToDB? "": "null as ")}Image,StorageLocation,
ProductID as ID 
from products 
{where} 
ORDER BY DATALENGTH(Products.UserCode),Products.UserCode";

            // Dt2商品表 drops rows that fail conversion, and 数据连接.查询 rethrows a query error for this
            // format instead of returning an empty list.
            var result = (List<ProductsXamarin>)数据连接.查询(commandsql, 指定格式.商品表);
            return result;
        }

        public static async Task<List<ProductsImage>> 获取商品图片Async(int ID = 0, bool ImageSaveToDB = false, string savefilepath = null)
        {
            var PhotoServer = Login.Session.PhotoServer;

            // ID 0 selects every product that has a picture name or stored bytes; any other ID
            // selects just that product. In SQL, the Picture values xxx and old are mapped to
            // null.
            var items= (List<ProductsImage>)数据连接.查询(
                    $@"
select
ProductID as ID , 
case when 
	Products.Picture is null or 
	cast(Picture as nvarchar(max)) ='xxx' or 
	cast(Picture as nvarchar(max)) ='old' 
then null else cast(Picture as nvarchar(max)) end as 图片 ,
{(ImageSaveToDB? "": "null as ")}Image 
from products { (ID == 0? "where datalength(Picture)>0 or datalength(Image)>0": $" where (datalength(Picture)>0 or datalength(Image)>0) and ProductID ={ID}")} "
                    , 指定格式.商品图片表);
            // count covers the stored images written and the downloads started, whatever
            // GetFileFromUrl returns.
            var count = 0;
            foreach (ProductsImage one in items)
                {
                try
                {
                    // Stored bytes take priority over the URL and are written to savefilepath as
                    // {ID}.jpg. Path.Combine throws on a null savefilepath, so it must be given
                    // whenever stored images are loaded.
                    if (one.Image != null)
                    {
                        DebugLog.Log($"保存数据库图片缓存: {one.ID}.jpg", "");
                        Tools.BytesToFile(one.Image, Path.Combine(savefilepath, $@"{one.ID}.jpg"));
                        count++;
                    }
                    else if (one.图片 != null && PhotoServer!=null && PhotoServer.Length > 0)
                    {
                        DebugLog.Log($"保存http图片缓存: {one.ID}.jpg /r/n 来源: {PhotoServer}{one.图片}.jpg", "");
                        // The downloaded file takes the last URL segment as its name, normally
                        // {图片}.jpg rather than {ID}.jpg, and an existing file of that name is
                        // kept.
                        await csDownloader.GetFileFromUrl(PhotoServer + "/" + one.图片 + ".jpg", savefilepath);
                        count++;
                    }
                }
                catch (Exception)
                {
                    throw;
                }
            }

            DebugLog.Log($"图片缓存完成:{count}", "");

            return items;
        }

        public static string 添加或更新(ProductsXamarin 商品)
        {
            // A nonzero ID updates that product, and zero inserts a new one. Both stamp
            // ProductName3 with today's date in yyyy-mm-dd form (style 23), which 查询 reads back as
            // 日期. Text fields pass through 转义 into N literals, and the insert ends with select
            // scope_identity() so that the new ProductID comes back.
            var commandsql =
                商品.ID != 0 ?
                $@"update products set 
BarCode=N'{数据连接.转义(商品.条码)}', 
UserCode=N'{数据连接.转义(商品.编号)}', 
ProductName=N'{数据连接.转义(商品.商品)}',
PricePurchase = {商品.成本},
UnitPrice = {商品.价格},
UnitPrice2 = {商品.价格2},
UnitPrice3 = {商品.价格3},
UnitPrice4 = {商品.价格4},
UnitPrice5 = {商品.价格5},
Tax ={商品.Tax},
Discount ={商品.折扣},
ProductName3=CONVERT(VARCHAR(10), GETDATE(), 23),
QuantityPerUnit={商品.QuantityPerUnit},
QuantityPerUnit2nd={商品.QuantityPerUnit2nd},
CategoryID={商品.CategoryID},
MarketingNO={商品.MarketingNO},
Picture=N'{数据连接.转义(商品.图片)}',
StorageLocation=N'{数据连接.转义(商品.StorageLocation)}'
Where ProductID={商品.ID}":
                $@"insert into products  
           (BarCode,UserCode,ProductName,
            UnitPrice,UnitPrice2,UnitPrice3,UnitPrice4,UnitPrice5,Tax,
            Discount,ProductName3,QuantityPerUnit,QuantityPerUnit2nd,CategoryID,MarketingNO,Picture,StorageLocation  
          ) VALUES
           (N'{数据连接.转义(商品.条码)}', 
            N'{数据连接.转义(商品.编号)}', 
            N'{数据连接.转义(商品.商品)}',
            {商品.价格},
            {商品.价格2},
            {商品.价格3},
            {商品.价格4},
            {商品.价格5},
            {商品.Tax},
            {商品.折扣},
            CONVERT(VARCHAR(10), GETDATE(), 23),
            {商品.QuantityPerUnit},
            {商品.QuantityPerUnit2nd},
            {商品.CategoryID},
            {商品.MarketingNO},
            N'{数据连接.转义(商品.图片)}' ,
            N'{数据连接.转义(商品.StorageLocation)}' 
            ) select scope_identity()";
            string aa = MsSQL.SQL_quiry1(commandsql);

            //客商品ID为0 表明添加新商品 取自但前自动生成的编号进行更新
            if (商品.ID == 0 && aa.IsNumeric())
            {
                // Only a numeric result is taken as the new ID; otherwise ID stays 0 and the image
                // step below is skipped.
                商品.ID = int.Parse(aa);
            }
            // The image is written only when the product has an ID, UpdateImage is set and Image
            // holds bytes. Sending it as a VarBinary parameter keeps the binary data out of the
            // SQL text.
            if (商品.ID != 0 && 商品.UpdateImage && 商品.Image != null)
            {
                var queryString = $@"update products set Image = @Content Where ProductID={商品.ID}";
                try
                {
                    using (SqlConnection connection =
                   new SqlConnection(MsSQL.ConnectionString))
                    {
                        using (SqlCommand command = new SqlCommand(queryString, connection))
                        {
                            SqlParameter param = command.Parameters.Add(
                          "@Content", SqlDbType.VarBinary);
                            param.Value = 商品.Image;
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

            // Callers receive the raw SQL_quiry1 result rather than the ID. After an insert, the
            // new ID is read from 商品.ID.
            DebugLog.Log($"商品更新:{aa}", "");
            return aa;
        }

    }
}
