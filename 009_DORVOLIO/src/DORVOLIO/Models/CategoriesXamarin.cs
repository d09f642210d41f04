/*
 * Pairs an integer ID with a 类别 string, and ToString prints both, e.g. ID 3 gives "ID:3,类别:"
 * followed by the text.
 */
using DORVOLIO.Models;
using System.Runtime.CompilerServices;

namespace DORVOLIO.Models
{
    public class CategoriesXamarin 
    {
        
        public int ID { get; set; }
        public string 类别 { get; set; }
        public override string ToString()
        {

            return $"ID:{ID},类别:{类别}";

        }

    }
}
