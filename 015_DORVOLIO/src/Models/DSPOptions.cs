/*
 * Holds a message, a warning text and a clear flag that defaults to true.
 */
namespace DORVOLIO.Models
{
    public class DSPOptions
    {
        public string msg { get; set; }
        public string 警告 { get; set; }
        public bool 清空 { get; set; } = true;
    }
}
