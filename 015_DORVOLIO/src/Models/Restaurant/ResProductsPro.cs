/*
 * Maps a fuller view of the same Products table for stock and purchasing. It holds stock, sales
 * and purchase quantities, the purchase price, and FreeSql navigations to order details, order
 * history, purchase details and the category row. Every setter follows one pattern: an equality
 * guard, a direct field assignment, then OnPropertyChanged with the property's name; none goes
 * through SetProperty. Three plan properties are marked IsIgnore, so they live only in memory and
 * JSON, never in the table. The four navigation properties are virtual and excluded from generated
 * grid columns.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;

using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using MiniExcelLibs.Attributes;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// Same Products mapping as the lighter view, with structure sync disabled. Under OptIn
    /// serialization, the three navigation lists, lacking JsonProperty, are left out of JSON, while
    /// resCategories is written.
    /// </summary>
    [AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true)]
    [Table(Name = nameof(Products), DisableSyncStructure = true), Index("uk_BarCode", "BarCode", true), Index("uk_UserCode", nameof(UserCode), true)]
    [JsonObject(MemberSerialization.OptIn)]
    public class ResProductsPro : DataTableBase
    {
        /// <summary>
        /// Hidden in the grid, read-only on add and edit, and also hidden from the edit form.
        /// </summary>
        [DisplayName("ID"), AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, IsVisibleWhenEdit = false)]
        [JsonProperty, Column(IsIdentity = true, Position = (short)0)]
        public int ProductID
        {
            get => productID;
            set
            {
                if (productID == value) return;
                productID = value;
                OnPropertyChanged(@cd.ProductID);
            }
        }
        /// <summary>
        /// Default sort column with choices from the "类别列表" lookup; the backing field starts at 1
        /// here, unlike the lighter view's 0.
        /// </summary>
        [DisplayName("类别"), AutoGenerateColumn(DefaultSort = true, LookupServiceKey = "类别列表", ShowSearchWhenSelect = true)]
        [JsonProperty]
        public int? CategoryID
        {
            get => categoryID;
            set
            {
                if (System.Nullable.Equals(categoryID ,value)) return;
                categoryID = value;
                OnPropertyChanged(@cd.CategoryID);
            }
        }
        /// <summary>
        /// Required code labelled 菜号 (dish number), held in a 128-length column at position 1. It
        /// has no AutoGenerateColumn attribute, so the grid uses default column settings.
        /// </summary>
        [DisplayName("菜号"), JsonProperty, Column(StringLength = 128, Position = (short)1),Required]
        public string UserCode
        {
            get => userCode;
            set
            {
                if (string.Equals(userCode, value, StringComparison.Ordinal)) return;
                userCode = value;
                OnPropertyChanged(@cd.UserCode);
            }
        }
        [DisplayName("名称"), JsonProperty, Column(Position = (short)3), Required, AutoGenerateColumn(ComponentType = typeof(Textarea), Order =3, ShowTips =true, TextEllipsis =true)]
        public string ProductName
        {
            get => productName;
            set
            {
                if (string.Equals(productName, value, StringComparison.Ordinal)) return;
                productName = value;
                OnPropertyChanged(@cd.ProductName);
            }
        }
        /// <summary>
        /// Shown with N0 and edited in whole steps, so a stock of 2.6 displays as 3 even though the
        /// double keeps the fraction.
        /// </summary>
        [DisplayName("库存"), JsonProperty, AutoGenerateColumn(FormatString = "N0", Step = "1", Align = Alignment.Center)]
        public double? UnitsInStock
        {
            get => unitsInStock;
            set
            {
                if (System.Nullable.Equals(unitsInStock ,value)) return;
                unitsInStock = value;
                OnPropertyChanged(@cd.UnitsInStock);
            }
        }
        [DisplayName("销售量"), JsonProperty, AutoGenerateColumn(FormatString = "N0", Step = "1", Align = Alignment.Center)]
        public double? UnitsOnOrder
        {
            get => unitsOnOrder;
            set
            {
                if (System.Nullable.Equals(unitsOnOrder, value)) return;
                unitsOnOrder = value;
                OnPropertyChanged(@cd.UnitsOnOrder);
            }
        }
        [DisplayName("进货量"), JsonProperty, AutoGenerateColumn(FormatString = "N0", Step = "1", Align = Alignment.Center)]
        public double? UnitsOnPurchase
        {
            get => unitsOnPurchase;
            set
            {
                if (System.Nullable.Equals(unitsOnPurchase, value)) return;
                unitsOnPurchase = value;
                OnPropertyChanged(@cd.UnitsOnPurchase);
            }
        }
        /// <summary>
        /// IsIgnore keeps FreeSql from mapping it to any column, and it is hidden from the grid and
        /// both forms. It travels only in memory and JSON.
        /// </summary>
        [DisplayName("进货"), JsonProperty, Column(IsIgnore = true), AutoGenerateColumn(Visible = false, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]
        public int? PurchasePlan
        {
            get => purchasePlan;
            set
            {
                if (System.Nullable.Equals(purchasePlan, value)) return;
                purchasePlan = value;
                OnPropertyChanged(@cd.PurchasePlan);
            }
        }
        /// <summary>
        /// Non-nullable here, starting at 0, stored as decimal(19,4) at position 6. It is hidden in
        /// the grid and on the add form.
        /// </summary>
        [DisplayName("进货价"), JsonProperty, Column(DbType = "decimal(19,4)", Position = (short)6), AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right, Visible = false, IsVisibleWhenAdd = false)]
        public decimal PricePurchase
        {
            get => pricePurchase;
            set
            {
                if (decimal.Equals(pricePurchase, value)) return;
                pricePurchase = value;
                OnPropertyChanged(@cd.PricePurchase);
            }
        }
        /// <summary>
        /// Shares the 进货价 label with PricePurchase but is an unmapped int? that exists only in
        /// memory and JSON.
        /// </summary>
        [DisplayName("进货价"), JsonProperty, Column(IsIgnore = true), AutoGenerateColumn(Visible = false, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]
        public int? PricePurchasePlan
        {
            get => pricePurchasePlan;
            set
            {
                if (System.Nullable.Equals(pricePurchasePlan, value)) return;
                pricePurchasePlan = value;
                OnPropertyChanged(@cd.PricePurchasePlan);
            }
        }
        [DisplayName("进货价"), JsonProperty, Column(IsIgnore = true), AutoGenerateColumn(Visible = false, IsVisibleWhenAdd = false, IsVisibleWhenEdit = false)]
        public int? PricePurchasePlan2
        {
            get => pricePurchasePlan2;
            set
            {
                if (System.Nullable.Equals(pricePurchasePlan2, value)) return;
                pricePurchasePlan2 = value;
                OnPropertyChanged(@cd.PricePurchasePlan2);
            }
        }
        /// <summary>
        /// One-to-many navigation: FreeSql fills it with ResOrderDetails rows whose ProductID
        /// matches this product. It is skipped by Excel export and the grid.
        /// </summary>
        [ExcelColumn(Ignore = true), AutoGenerateColumn(Ignore = true), Navigate("ProductID")]
        public virtual List<ResOrderDetails> OrderDetailss
        {
            get => orderDetailss;
            set
            {
                // Lists compare by reference here: assigning a new list with the same items counts
                // as a change, while adding to the current list raises nothing.
                if (object.Equals(orderDetailss, value)) return;
                orderDetailss = value;
                OnPropertyChanged(@cd.OrderDetailss);
            }
        }
        /// <summary>
        /// Linked through UserCode rather than ProductID, so history rows follow the product's
        /// code.
        /// </summary>
        [ExcelColumn(Ignore = true), Navigate("UserCode"), AutoGenerateColumn(Ignore = true)]
        public virtual List<ResOrderHitoryDetailPro> OrderDetailsHitory
        {
            get => orderDetailsHitory;
            set
            {
                if (object.Equals(orderDetailsHitory, value)) return;
                orderDetailsHitory = value;
                OnPropertyChanged(@cd.OrderDetailsHitory);
            }
        }
        [ExcelColumn(Ignore = true), Navigate("ProductID"), AutoGenerateColumn(Ignore = true)]
        public virtual List<ResPurchaseDetails> PurchaseDetailss
        {
            get => purchaseDetailss;
            set
            {
                if (object.Equals(purchaseDetailss, value)) return;
                purchaseDetailss = value;
                OnPropertyChanged(@cd.PurchaseDetailss);
            }
        }
        /// <summary>
        /// Many-to-one navigation resolved through this row's CategoryID; it is serialized to JSON
        /// but has no grid column.
        /// </summary>
        [JsonProperty, Navigate("CategoryID"), AutoGenerateColumn(Ignore = true)]
        public virtual ResCategories resCategories
        {
            get => category;
            set
            {
                if (object.Equals(category, value)) return;
                category = value;
                OnPropertyChanged(@cd.resCategories);
            }
        }
        /// <summary>
        /// Backing fields are hidden from the debugger's variable views so only the properties
        /// appear.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int productID;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? categoryID = 1;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string userCode;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string productName;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private double? unitsInStock = 0.0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private double? unitsOnOrder = 0.0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private double? unitsOnPurchase = 0.0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? purchasePlan;
        /// <summary>
        /// A new instance starts with a purchase price of zero rather than an unset value.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal pricePurchase = 0M;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? pricePurchasePlan;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? pricePurchasePlan2;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private List<ResOrderDetails> orderDetailss;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private List<ResOrderHitoryDetailPro> orderDetailsHitory;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private List<ResPurchaseDetails> purchaseDetailss;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private ResCategories category;
    }
}
