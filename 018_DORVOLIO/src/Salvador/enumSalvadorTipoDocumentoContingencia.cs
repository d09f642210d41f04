/*
 * Lists the electronic document kinds available under contingency, each with a Description label.
 * The values are explicit and leave gaps (2, 7 to 10, 12, 13), so code must not assume consecutive
 * numbers or step through them by incrementing.
 */
using System.ComponentModel;

namespace DORVOLIO.Salvador
{
    public enum enumSalvadorTipoDocumentoContingencia
    {
        [Description("Factura Electrónico")] FacturaElectronico = 1,
        [Description("Comprobante de Crédito Fiscal Electrónico")] ComprobanteCreditoFiscalElectronico = 3,
        [Description("Nota de Remisión Electrónica")] NotaRemisionElectronica = 4,
        [Description("Nota de Crédito Electrónica")] NotaCreditoElectronica = 5,
        [Description("Nota de Débito Electrónica")] NotaDebitoElectronica = 6,
        [Description("Factura de Exportación Electrónica")] FacturaExportacionElectronica = 11,
        [Description("Factura de Sujeto Excluido Electrónica")] FacturaSujetoExcluidoElectronica = 14
    }
}
