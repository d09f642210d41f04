using System.Collections.Generic;
using DORVOLIO.Models;

namespace DORVOLIO.Restaurant
{
    /// <summary>
    /// What the option picker of a product shows: its items, how many may and must be picked, and
    /// whether the items show pictures (ResProductOptions.GenPars).
    /// </summary>
    public class PackSelectorOptions
    {
        public PackSelectorOptions(List<IconSelectedItem> items, int limit, bool hasImage, int minSelectedQuantity)
        {
            Items = items;
            Limit = limit;
            HasImage = hasImage;
            MinSelectedQuantity = minSelectedQuantity;
        }

        public List<IconSelectedItem> Items { get; }
        public int Limit { get; }
        public bool HasImage { get; }
        public int MinSelectedQuantity { get; }
    }
}
