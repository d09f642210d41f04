/*
 * Pairs a MenuItemType identifier and a title with a System.Type value.
 */
using System;

namespace DORVOLIO.Models
{
    public class HomeMenuItem
    {
        public MenuItemType Id { get; set; }

        public string Title { get; set; }

        public Type PageType { get; set; }
    }
}
