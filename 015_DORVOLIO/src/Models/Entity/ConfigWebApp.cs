namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// A config key of the web app with its description and groups (EnumsTools.EnumToConfig).
    /// </summary>
    public class ConfigWebApp
    {
        public string keyname { get; set; }
        public string Descr { get; set; }
        public string keyGroup { get; set; }
        public string subGroup { get; set; }
    }
}
