namespace Instances
{
    /// <summary>
    /// Enum helpers of the e-invoice models.
    /// </summary>
    public static class Enum
    {
        /// <summary>
        /// The number of the value, zero-padded to two digits (document codes: 01, 03, 07…).
        /// </summary>
        public static string IntToD2(this System.Enum value) => System.Convert.ToInt32(value).ToString("D2");
    }
}
