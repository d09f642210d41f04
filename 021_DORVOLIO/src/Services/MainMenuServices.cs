namespace DORVOLIO.Services
{
    // The services whose fields the main program's main menu (027 FormMainMenu) declares. The menu
    // itself calls none of their members; each is partial, so the forms that call members (purchase,
    // sale, Excel export, VIP cards, mini-program orders) add them beside these.

    /// <summary>The purchase documents (进货单) of this session's store.</summary>
    public partial class PurchaseService { }

    /// <summary>The sale documents (销售单, orders) of this session's store.</summary>
    public partial class OrdersService { }

    /// <summary>Excel export and import through Magicodes.IE.</summary>
    public partial class MagicodesIEService { }

    /// <summary>The customers' VIP cards.</summary>
    public partial class VIPCardService { }

    /// <summary>The orders placed through the mini-program / web app.</summary>
    public partial class MiniProgramOrderDataService { }
}
