using System.Collections.Generic;
using DORVOLIO;
using DORVOLIO.Models;
using DORVOLIO.Models.Restaurant;
using Xunit;

/// <summary>A product option's picker as the order screen prepares it (GenPars), with its default selections and added price.</summary>
public class ResProductOptionsTests
{
    [Fact]
    public void AMultipleOptionWithAMinimumPreselectsThatManyItemsAndAddsTheirPrices()
    {
        var option = new ResProductOptions { OptionID = 7, OptionType = OptionType.Multiple, MinSelectedQuantity = 2 };
        var items = new List<IconSelectedItem>
        {
            new IconSelectedItem("queso", "Queso") { UnitPrice = 1.50m },
            new IconSelectedItem("bacon", "Bacon") { UnitPrice = 2.00m },
            new IconSelectedItem("huevo", "Huevo") { UnitPrice = 0.80m },
        };

        option.GenPars(items, false, null);

        Assert.Equal(new[] { "queso", "bacon" }, option.SelectValues);
        Assert.Equal(3.50m, option.PriceAdd);
    }

    [Fact]
    public void RestoringAnOptionReadsItsOwnLineAndNotOneWhoseIDStartsTheSame()
    {
        var option = new ResProductOptions { OptionID = 1, OptionType = OptionType.Multiple };

        option.DatasToProperties(new List<string> { "[12]Salsa:Picante＋3", "[1]Extras:Queso×2＋1" });

        Assert.Equal(new[] { "Queso" }, option.SelectValues);
        Assert.Equal(2m, option.PriceAdd);
    }
}
