namespace DORVOLIO.Models
{
    /// <summary>
    /// Entries of the home menu (HomeMenuItem.Id).
    /// </summary>
    public enum MenuItemType
    {
    }
}
