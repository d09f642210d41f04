/*
 * A plain data holder with public fields and no behaviour: a login flag and login text, a set of
 * boolean switches, optional employee ID, name, email, several text settings, and three integer
 * counters.
 */
namespace DORVOLIO.Models
{
    public class AuthoritysXamarin
    {
        public bool 已登录;
        public string 登录信息;
        public bool Config;
        public bool ReportDay;
        public bool ReportMonth;
        public bool ReportHide;
        public bool OrderList;
        public bool DelDB;
        public bool Sale_Product_Customer;
        public bool Purchase_PricePurchase;
        public bool CustomerPay;
        public bool Vouchers;
        public bool GodMode;
        public int? EmployeeID;
        public string EmployeName;
        public string Email;
        public string UidPublic;
        public string PhotoServer;
        public string Language;
        public int ProductionRecord;
        public int FeePaymentRecord;
        public int SalesRecord;
    }
}
