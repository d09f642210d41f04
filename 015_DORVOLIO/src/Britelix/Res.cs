/*
 * Builds a semicolon-separated connection string; server falls back to localhost only when null,
 * while uid, pwd and database also fall back when blank.
 */
namespace Britelix
{
  public static class Res
  {
    public static string BritelixCon(string server = "localhost",
      string database = "dalsavextaurant",
      string uid = "dalsavextodbc",
      string pwd = null) =>
      $"server={server ?? "localhost"};uid={(string.IsNullOrWhiteSpace(uid) ? "dalsavextodbc" : uid)};pwd={(string.IsNullOrWhiteSpace(pwd) ? "YOUR_DB_PASSWORD" : pwd)};database={(string.IsNullOrWhiteSpace(database) ? "dalsavextaurant" : database)};CharSet=20936;";
  }
}
