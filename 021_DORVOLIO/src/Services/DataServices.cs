using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using FreeSql;

namespace DORVOLIO.Services
{
    /// <summary>The products list (FormDI, FormPurchaseDirect20): found by barcode, code or name.</summary>
    public class ProductsDataService : DataServiceBase<ProductsLite>
    {
        protected override ISelect<ProductsLite> 查询()
        {
            var text = SearchText;
            return base.查询().WhereIf(!string.IsNullOrEmpty(text), a => a.BarCode.Contains(text) || a.UserCode.Contains(text) || a.ProductName.Contains(text));
        }
    }

    /// <summary>The kinds of specification (FormSpecList) and the names each holds.</summary>
    public class SpecDataService : DataServiceBase<Spec>
    {
        public List<SpecChildList> _specChildListList { get; set; } = new List<SpecChildList>();

        protected override ISelect<Spec> 查询()
        {
            var text = SearchText;
            return base.查询().WhereIf(!string.IsNullOrEmpty(text), a => a.Name.Contains(text));
        }

        /// <summary>The kind becomes the one edited and its names are read (added below the shown ones with 追加).</summary>
        public void 详细记录(Spec spec, bool 追加)
        {
            objOneItem = spec;
            var list = fsql.Select<SpecChildList>().Where(a => a.SpecID == spec.SpecID).ToList();
            _specChildListList = 追加 ? _specChildListList.Concat(list).ToList() : list;
        }

        /// <summary>The kind and the names entered for it.</summary>
        public override async Task SaveItem()
        {
            await base.SaveItem();
            if (objOneItem == null || !string.IsNullOrEmpty(SaveItemErrorMsg)) return;
            var names = fsql.GetRepository<SpecChildList>();
            foreach (var c in _specChildListList.Where(a => !string.IsNullOrEmpty(a.SpecChildName)))
            {
                c.SpecID = objOneItem.SpecID;
                names.InsertOrUpdate(c);
            }
        }
    }

    /// <summary>The invoice numbers given to orders (FormInvoiceSerial, second tab).</summary>
    public class FacturaSerielDataService : DataServiceBase<InvoiceSerial>
    {
    }

    /// <summary>The invoice titles and addresses (FormInvoiceSerial, first tab).</summary>
    public class FacturaSerielInfoDataService : DataServiceBase<InvoiceSerialInfo>
    {
    }

    /// <summary>The categories (FormCategoriesEdit): found by their name or their top category's.</summary>
    public class CategoriesDto3DataService : DataServiceBase<CategoriesDto3>
    {
        public List<string> _categories2 { get; set; } = new List<string>();

        protected override ISelect<CategoriesDto3> 查询()
        {
            var text = SearchText;
            return base.查询().WhereIf(!string.IsNullOrEmpty(text), a => a.CategoryName.Contains(text) || a.CategoryName2 == text);
        }

        /// <summary>The names of the top categories, each once.</summary>
        public List<string> FillCategories2() =>
            fsql.Select<CategoriesDto3>().ToList(a => a.CategoryName2).Where(a => !string.IsNullOrEmpty(a)).Distinct().OrderBy(a => a).ToList();
    }
}

namespace DORVOLIO.Services
{
    using Microsoft.Extensions.DependencyInjection;

    /// <summary>
    /// The data services the program's forms take from the container (AddDorvolioServices adds them): a list
    /// service belongs to one form (a new one each time), the others are shared.
    /// </summary>
    public static class DataServicesRegistration
    {
        public static IServiceCollection AddDorvolioDataServices(this IServiceCollection services)
        {
            services.AddTransient<ProductsDataService>();
            services.AddTransient<SpecDataService>();
            services.AddTransient<FacturaSerielDataService>();
            services.AddTransient<FacturaSerielInfoDataService>();
            services.AddTransient<CategoriesDto3DataService>();
            services.AddTransient<MiniProgramOrderDataService>();
            services.AddSingleton<Interfaces.IQRCodeService, QRCodeService>();
            services.AddSingleton<UsersDataService>();
            services.AddSingleton<PrintService>();
            services.AddSingleton<MagicodesIEService>();
            services.AddSingleton<SignalRService>();
            services.AddSingleton<ExternalDatasService>();
            services.AddSingleton<ImportExportsService>();
            services.AddSingleton<VIPCardService>();
            services.AddSingleton<CouponDataService>();
            services.AddSingleton<CouponListDataService>();
            services.AddSingleton<WxUserDataService>();
            services.AddSingleton<CustomersDataService>();
            services.AddSingleton<OrderDetailsDataService>();
            services.AddSingleton<SuppliersDataService>();
            services.AddSingleton<PurchaseService>();
            services.AddSingleton<OrdersService>();
            return services;
        }
    }
}
