// Namespaces that files of 007 import and from which they use no type.
namespace DORVOLIO.Winforms.Controls { }
namespace DORVOLIO.Services.Abstractions { }
namespace DORVOLIO.Services.Extensions { }
