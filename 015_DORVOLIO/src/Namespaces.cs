// Namespaces of this product that files of 015 import but from which they use no type.
namespace DORVOLIO.Localization.Ini { }
namespace DORVOLIO.Localization.Models { }
namespace DORVOLIO.Localization.Services { }
namespace DORVOLIO.Localization.Letter { }
namespace DORVOLIO.Data { }
namespace DORVOLIO.Data.Map { }
namespace DORVOLIO.Extensions.Text { }
