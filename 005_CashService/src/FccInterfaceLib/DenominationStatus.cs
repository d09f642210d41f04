/*
 * Stock levels a denomination can report, from empty to full.
 */
namespace FccInterfaceLib
{
    public enum DenominationStatus
    {
        Empty,
        NearEmpty,
        Exit,
        NearFull,
        Full
    }
}
