/*
 * Plain menu entry data: name, title, an action string, a kind defaulting to Form and an order
 * defaulting to 0.
 */
namespace DORVOLIO;

public class MenuDorvolio2
{
    public string Name { get; set; }

    public string Title { get; set; }

    public string 菜单执行 { get; set; }
    public Enums2.菜单类型2 Type { get; set; } = Enums2.菜单类型2.Form;

    public int Order { get; set; } = 0;
}

public class Enums2
{
    public enum 菜单类型2
    {
        Form,
        Function,
        Page,
        MenuItem
    }
}
