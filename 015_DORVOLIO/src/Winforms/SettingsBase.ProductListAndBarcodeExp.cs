using FreeSql.DataAnnotations;
using System.Text.Json.Serialization;

namespace DORVOLIO.Winforms
{
    public partial class SettingsBase
    {
        /// <summary>
        /// 超時自動退出登入
        /// </summary>
        public bool TimeOutExitLogin { get; set; } = false;

        /// <summary>
        /// 超時自動退出登入，
        /// 單位:秒
        /// </summary>
        public decimal TimeOutExitLoginSec { get; set; } = 0;

        /// <summary>
        /// 零售所-3码
        /// </summary>
        public string SPECCODE { get; set; }


        /// <summary>
        /// 本地端上傳圖片，網站路徑，不加https://
        /// </summary>
        [JsonConverter(typeof(CryptAESJsonConverter))]
        public string URL_upload_to_web_HttpPath { get; set; } = "";

        /// <summary>
        /// 輸入的寬度
        /// </summary>
        public decimal ScaleImageW { get; set; } = 0;

        /// <summary>
        /// 輸入的高度
        /// </summary>
        public decimal ScaleImageH { get; set; } = 0;

        /// <summary>
        /// 是否覆寫儲存縮圖
        /// </summary>
        public bool ScaleImageOverwrite { get; set; } = false;

        /// <summary>
        /// 是否要啟用縮圖功能
        /// </summary>
        public bool ScaleImageEnable { get; set; } = false;

        /// <summary>
        /// 啟用特殊連線字串
        /// URL轉成base64取出值
        /// </summary>
        public string ConnectionStringORGcusStr { get; set; }

        /// <summary>
        /// 啟動自動執行導入SQL檔案
        /// 目錄會自動偵測順序執行
        /// </summary>
        public bool autoExecImpSQL { get; set; } = false;

        /// <summary>
        /// 本機端更新單個用戶的資料
        /// 主要用於遠端指定資料更新，上傳全量的資料
        /// </summary>
        public bool RemoteSyncUsercoode { get; set; } = false;

        /// <summary>
        /// 網站數據更新的時候，跳過寫入圖片到數據庫
        /// </summary>
        public bool SyncSkipDBphoto { get; set; } = false;

        /// <summary>
        /// 啟用同步服務的除錯模式，輸出詳細的SQL檔案
        /// </summary>
        public bool syncDebugMode { get; set; } = false;

        /// <summary>
        /// null，同步連線的資料庫是空白的，只有打開端就不初始化
        /// </summary>
        public bool syncInitNoLoad { get; set; } = false;

        /// <summary>
        /// 啟用總計金額比較，小於金額才能開發票
        /// </summary>
        public bool minTotal2Invoice { get; set; } = false;

        /// <summary>
        /// 金額限制，小於這個金額不能有會員以外的交易
        /// </summary>
        public decimal minTotal2InvoiceValue { get; set; } = 0;

        /// <summary>
        /// 訂貨指定客戶
        /// </summary>
        public bool OrdersForceCusDto { get; set; } = false;

        /// <summary>
        /// 訂單指定客戶自動折扣
        /// </summary>
        public decimal OrdersDtoLimit { get; set; } = 0;

        /// <summary>
        /// 啟動條碼條碼掃碼後不會有尺碼欄位直接跳
        /// </summary>
        public bool BarcodeRopaOrderSerchNoSize { get; set; } = false;

        /// <summary>
        /// 啟動後訂貨欄位會有合計
        /// </summary>
        public bool OrderListShowETotal { get; set; } = true;


        /// <summary>
        /// 同步指定客戶別
        /// </summary>
        [ColumnAttribute(StringLength = -1)]
        public string ExpFamily { get; set; }

        /// <summary>
        /// 導出指定 產品別
        /// </summary>
        [ColumnAttribute(StringLength = -1)]
        public string ExpProduct { get; set; }

        /// <summary>
        /// 啟用分析效期標籤
        /// </summary>
        public bool BarcodeExpTime { get; set; } = false;

        /// <summary>
        /// 警示效期時間
        /// </summary>
        public decimal BarcodeExpH { get; set; } = 90;

        /// <summary>
        /// 差異效期時間
        /// </summary>
        public decimal BarcodeExpH2 { get; set; } = 30;

        /// <summary>
        /// 啟用產品清單備註欄位
        /// </summary>
        public bool ProductList_Remark { get; set; } = false;

        /// <summary>
        /// 啟用產品清單狀態欄位
        /// </summary>
        public bool ProductList_Status { get; set; } = false;

        /// <summary>
        /// 啟用產品清單分類編號欄位
        /// </summary>
        public bool ProductList_CategoryID { get; set; } = false;

        /// <summary>
        /// 啟用產品清單供應商編號欄位
        /// </summary>
        public bool ProductList_SupplierID { get; set; } = false;

        /// <summary>
        /// 啟用產品清單折扣開始日期欄位
        /// </summary>
        public bool ProductList_DtoStartDate { get; set; } = false;

        /// <summary>
        /// 啟用產品清單折扣結束日期欄位
        /// </summary>
        public bool ProductList_DtoExipDate { get; set; } = false;

        /// <summary>
        /// 啟用產品清單折扣欄位
        /// </summary>
        public bool ProductList_Discount { get; set; } = false;

        /// <summary>
        /// 效期幾天開始標示
        /// </summary>
        public decimal BarcodeExpH0 { get; set; } = 180;

        /// <summary>
        /// 效期幾天的時候，退後(增)天數，換成文字顯示
        /// </summary>
        public decimal BarcodeExpH0Words { get; set; } = 30;

        /// <summary>
        /// 到期時前標籤
        /// </summary>
        public string BarcodeExpPreX { get; set; } = "到期";

        /// <summary>
        /// 到期?秒後，延遲幾秒自動列印
        /// </summary>
        public decimal BarcodeExpAutoPrnTime { get; set; } = 0;

        /// <summary>
        /// 啟動零售單不同步庫存
        /// </summary>
        public bool RemoteSQLSale { get; set; } = false;

        /// <summary>
        /// 啟用進銷存報表區分國內外-國、市
        /// </summary>
        public bool ivareport_cpcity { get; set; } = false;

        /// <summary>
        /// 啟用商品多規格自動計算庫存
        /// </summary>
        public bool Product_SizeCalc { get; set; } = false;

        /// <summary>
        /// 啟用新版電腦小票格式
        /// </summary>
        public bool TicketNew2017 { get; set; } = false;

        /// <summary>
        /// 2017使用版本的電腦小票條碼資料
        /// </summary>
        public string DetailsTicketSQL { get; set; } = @"select top 10 Orders.* ,c1.CategoryName,p1.SupplierName
        ,p1.SupplierName_tw
        ,p1.SupplierName_jp
        ,p1.SupplierName_en
        from Orders 
        left join [Product] p1 on Orders.ProductID = p1.ProductID
        left join [Product_Category] c1 on p1.CategoryID =c1.CategoryId
        left join Supplier SUP on p1.SupplierID = SUP.SupplierID 
        
        ";

        /// <summary>
        /// wms模式顯示選擇
        /// </summary>
        public int DialogWMSOption { get; set; } = 0;

        /// <summary>
        /// 訂貨，當零售數量為0的時候，不提示
        /// </summary>
        public bool OrderZeroNoAlert { get; set; } = false;

        /// <summary>
        /// 線上庫存異動開啟移動項目
        /// </summary>
        public bool FormRemoteStockEnableReorderRow { get; set; } = false;

        /// <summary>
        /// 訂貨模式，當進貨的時候，會產生buydto的項目
        /// </summary>
        public bool OrdersDtoDto3 { get; set; } = false;

        /// <summary>
        /// ihttp service upload url
        /// </summary>
        public string ExpHttpUrl { get; set; }

        /// <summary>
        /// 當回饋金小於0的時候，則刪除回饋金
        /// </summary>
        public bool OrderReportRemovePayback { get; set; } = false;

        /// <summary>
        /// 列印小當的時候，都會有廠商資訊，不管有沒有廠商代碼
        /// </summary>
        public bool PrnTicketWithClientInfoAlways { get; set; } = false;

        /// <summary>
        /// 啟動條碼&事由代號搜尋模式的時候，真的只收條碼-事由搜尋完成自動送出
        /// </summary>
        public bool OrderNoUseBarcodeRopaOrderSerch { get; set; } = false;

        /// <summary>
        /// 遠端自動同步不會更新產品資料(時間、產品不會更新)
        /// </summary>
        public bool RemoteNoUpdateProductInfo { get; set; } = false;

        /// <summary>
        /// 是否啟用零售排程發送零售單到網站
        /// default:使用reorder介面
        /// true:使用buydto介面
        /// </summary>
        public bool PayCusDefPayMode4 { get; set; } = false;

        /// <summary>
        /// 進銷存報表改使用ed區間模式
        /// </summary>
        public bool AdvReportED { get; set; } = false;

        /// <summary>
        /// 啟用交接入款功能
        /// </summary>
        public bool Arqueo { get; set; } = false;

        /// <summary>
        /// 訂單中禁止更改營業員
        /// </summary>
        public bool OrderDisableChangeEmployee { get; set; } = false;

        /// <summary>
        /// 小票票尾啟用第二logo
        /// </summary>
        public bool prnTicketFootNvLogo { get; set; } = false;

        /// <summary>
        /// sql sever 用1001國別類型轉換
        /// 不輸入則不啟用(原類型)
        /// </summary>
        public string SqlType1001 { get; set; }

        /// <summary>
        /// 零售快速模式
        /// </summary>
        public bool OrderNoUseBarcodeRopaOrderSerchQuick { get; set; }

        /// <summary>
        /// 更新產品資訊的時候，強制更新
        /// 有廠商欄位都更新
        /// </summary>
        public bool remoteEnforceSyncProducts { get; set; } = false;

        /// <summary>
        /// 顯示客戶生日
        /// </summary>
        public bool Remind_Customer_birthday { get; set; } = false;
        
        /// <summary>
        /// 顯示訂單未付警告
        /// </summary>
        public bool Remind_Customer_needpay { get; set; } = false;

        /// <summary>
        /// 檢查訂單未付
        /// true:訂單讀取顯示，否則登入顯示
        /// </summary>
        public bool Remind_Customer_needpay_orderview { get; set; } = false;

        /// <summary>
        /// 配合特殊庫存網站使用的IP參數
        /// </summary>
        public string myip { get; set; } = "";

        /// <summary>
        /// 報價分貨模式
        /// </summary>
        public bool OrderListShowDistributeInfo { get; set; } = false;

        /// <summary>
        /// 進銷存報表欄位是否列出來
        /// </summary>
        public bool ivareport_paymode { get; set; } = false;

        /// <summary>
        /// 進貨單是否允許自由輸入編號
        /// </summary>
        public bool DirectImportFreeStyleEdit { get; set; } = false;

        /// <summary>
        /// 訂單是否允許自由輸入編號
        /// </summary>
        public bool OrdersFreeStyleEdit { get; set; } = false;

        /// <summary>
        /// 進貨當輸入客戶名稱為空，
        /// 自動複製編號到客戶名稱
        /// (複寫模式使用)
        /// </summary>
        public bool DirectImportAutoCopyNameFromUserCode { get; set; } = false;

        /// <summary>
        /// 拆單
        /// 訂單送出的時候，提示是否要依照製造商拆單
        /// </summary>
        public bool AskSplitOrdersBySup { get; set; } = false;

        /// <summary>
        /// 拆單，啟用的時候，格式模式2
        /// </summary>
        public bool SplitOrdersBySupFormat2 { get; set; } = false;

        /// <summary>
        /// 拆單，啟用的時候，區分製造商單號，是否要複製訂單號碼到目錄上
        /// </summary>
        public bool SplitOrdersBySupDirNameIsOID { get; set; } = false;
    }

}
