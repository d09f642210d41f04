// Namespaces of this product that files of 021 and 022 import but from which they use no type.
namespace DORVOLIO.API { }
namespace DORVOLIO.API.Mssql { }
namespace DORVOLIO.Helpers { }
namespace DORVOLIO.Models.Base { }
namespace DORVOLIO.Models.Common { }
namespace DORVOLIO.Models.ViewModel { }
