namespace DORVOLIO
{
    /// <summary>
    /// Fixed addresses the program opens or asks (in namespace DORVOLIO, where the forms name it). The maker's own
    /// servers stand behind the setting Hosts:pos.example (Connector.主机): this machine when none is set.
    /// </summary>
    public static partial class StaticURL
    {
        /// <summary>The picture of an app user who has none (a file of the program's web folder).</summary>
        public static string DefaultUserIcon = "/images/default_user.png";
        /// <summary>The help FormFXmain opens when Excel files no longer import after a Windows 10 update: Microsoft's Access Database Engine (OLEDB.12) download.</summary>
        public static string Fixwin10excel = "https://www.microsoft.com/en-us/download/details.aspx?id=54920";

        static string 服务器 => "http://" + DORVOLIO.Services.Connector.主机("pos.example");

        /// <summary>The maker's answer whether this shop may use the paid report menu with this number ("F": no).</summary>
        public static string CheckConfig(string id) => 服务器 + "/config/?id=" + System.Uri.EscapeDataString(id ?? "");

        /// <summary>The maker's licence check of an activation code (付费接口.checkVer): its reply is the licence, encrypted.</summary>
        public static string CheckService(string code) => 服务器 + "/reg/?code=" + System.Uri.EscapeDataString(code ?? "");

        /// <summary>The folder the old installers are downloaded from (FormPos2017update adds the file name).</summary>
        public static string PosDownloadOld => 服务器 + "/download/2017/";

        /// <summary>The .NET Framework 4.6.1 installer (FormPos2017update).</summary>
        public static string Net461 => PosDownloadOld + "nf461.exe";

        /// <summary>An address shown on Google Maps (FormMiniOrderEdit checks a customer's address there).</summary>
        public static string Googlemaps(string 地址) => "https://www.google.com/maps/search/?api=1&query=" + System.Uri.EscapeDataString(地址 ?? "");
    }
}
