// Namespaces of this product that files of 009 import but from which they use no type.
namespace App.vb { }
namespace DORVOLIO.vb { }
