/*
 * Plain category record with an id, a name and an image path, carrying no mapping or UI
 * attributes.
 */
namespace DORVOLIO.Models.Dto;

public class CategoriesDto
{
    public int CategoryID { get; set; }
    public string CategoryName { get; set; }
    public string Image { get; set; }
}
