/*
 * Carries a slim product view of id, name, unit price and image. Each setter compares the incoming
 * value against its backing field and calls OnPropertyChanged only when the value changes.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using FreeSql.DataAnnotations;
using BootstrapBlazor.Components;
using DORVOLIO.Models.Dto;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto;
public partial class ProductsDtoNameImagePrice:DataTableBase
{
    /// <summary>
    /// Only ProductID carries JsonProperty and a display name, and the other three properties have
    /// no attributes here.
    /// </summary>
    [JsonProperty]
    [DisplayName("商品标识")]
    public int ProductID {
        get => productId;
        set
        {
            if (productId == value) return;
            productId = value;
            this.OnPropertyChanged(nameof(ProductID));
        }
    }

    public string? ProductName
    {
        get => productName;
        set
        {
            if (string.Equals(productName, value, StringComparison.Ordinal)) return;
            productName = value;
            this.OnPropertyChanged(nameof(ProductName));
        }
    }
    public decimal UnitPrice
    {
        get => unitPrice;
        set
        {
            // Decimal equality is numeric, so replacing 5m with 5.00m counts as equal and skips
            // the notification.
            if (Equals(unitPrice, value)) return;
            unitPrice = value;
            this.OnPropertyChanged(nameof(UnitPrice));
        }
    }
    public string? Image
    {
        get => image;
        set
        {
            if (string.Equals(image, value, StringComparison.Ordinal)) return;
            image = value;
            this.OnPropertyChanged(nameof(Image));
        }
    }int productId;
	string productName;
	decimal unitPrice;
	string image;
}
