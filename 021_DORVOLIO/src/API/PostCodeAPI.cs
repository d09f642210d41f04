namespace DORVOLIO.API.PostCodeAPI
{
    /// <summary>
    /// The answer of the Spanish postal codes search (opendatasoft's records API) that FormMiniOrderEdit asks through
    /// AppResService to find the town of a postal code: its records.
    /// </summary>
    public class Rootobject
    {
        public Record[] records { get; set; }
    }

    /// <summary>One postal code of the answer.</summary>
    public class Record
    {
        public Fields fields { get; set; }
    }

    /// <summary>The town's name (nombre) and its postal code (codigo_postal).</summary>
    public class Fields
    {
        public string nombre { get; set; }
        public string codigo_postal { get; set; }
    }
}
