namespace DORVOLIO.Models
{
    /// <summary>
    /// Represents the item data model.
    /// </summary>
    public class ItemDemo
    {
        public string Id { get; set; }

        public string Text { get; set; }

        public string Description { get; set; }
    }
}
