namespace DORVOLIO
{
    /// <summary>
    /// Each array has 14 entries: indices 0 to 11 are the months, 12 means all and 13 means this
    /// year. This keeps one index valid in every language.
    /// </summary>
    public static class DateTimes
    {
        public static string[] 月份CN { get; set; } = new string[] { "一月", "二月", "三月", "四月", "五月", "六月", "七月", "八月", "九月", "十月", "十一月", "十二月", "全部", "本年" };
        public static string[] 月份ES { get; set; }
        = new string[] { "Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre", "Todos", "Este año" };
        public static string[] 月份CA { get; set; }
       = new string[] { "Gener", "Febrer", "Març", "Abril", "Maig", "Juny", "Juliol", "Agost", "Setembre", "Octubre", "Novembre", "Desembre", "Tots", "Aquest any" };

        public static string[] 月份IT { get; set; }
       = new string[] { "Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre", "Tutti", "Questo anno" };
        public static string[] 月份EN { get; set; }
 = new string[] { "January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December", "All", "This year" };
    }
}
