namespace DORVOLIO.Italia
{
    /// <summary>The issuing company's data on an Italian e-invoice (FatturaPA).</summary>
    public class ClientInfo
    {
        public string CompanyName { get; set; } = "";
        public string TaxNo { get; set; } = "";
        public string TaxNumberAtt { get; set; } = "";
        public string Adress { get; set; } = "";
        public string PostalCode { get; set; } = "";
        public string City { get; set; } = "";
        public string Region { get; set; } = "";
        public string Country { get; set; } = "";
        public string MyPEC { get; set; } = "";
        public string MyEmail { get; set; } = "";
        public string MyIdCodice { get; set; } = "";
        public string TaxNo2 { get; set; } = "";
    }
}
