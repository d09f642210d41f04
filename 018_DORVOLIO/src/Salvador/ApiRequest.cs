/*
 * Declares the code lists for Salvadoran electronic tax documents: the environment, a withholding
 * code set, document types, departments and payment methods. Most members carry a Description
 * attribute with the label text, and their integer value is the numeric code. The file holds no
 * logic.
 */
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Salvador
{
    /// <summary>
    /// Selects the environment: 0 for test and 1 for production. The explicit values keep these
    /// numbers fixed even if the members are reordered.
    /// </summary>
    public enum enumAmbiente
    {
        Pruebas = 0,
        Produccion = 1
    }
    #region 字典
    /// <summary>
    /// These codes live only in the member names. They have no explicit values, so the integers are
    /// 0, 1 and 2 in declaration order. The leading underscore lets the first name begin with what
    /// would otherwise be a digit.
    /// </summary>
    public enum enumRetencionIVA_MH
    {
        _22,
        C4,
        C9,
    }
    #endregion

    #region ENUMS
    /// <summary>
    /// Each value matches the two-digit number in the member name, so
    /// D03_CCF_Comprobante_de_credito_fiscal casts to 3 and D14_FSE_代交税发票 to 14.
    /// </summary>
    public enum enumSalvadorDTEType
    {
        [System.ComponentModel.Description("Factura")]
        D01_FC_Factura = 1,
        [System.ComponentModel.Description("Comprobante de Crédito fiscal")]
        D03_CCF_Comprobante_de_credito_fiscal = 3,
        [System.ComponentModel.Description("Nota de crédito | 退货")]
        D05_NC_Nota_de_credito = 5,
        [System.ComponentModel.Description("Facturas de exportación | 出口")]
        D11_FEX_出口发票 = 11,
        [System.ComponentModel.Description("Factura de sujeto excluido | 进货")]
        D14_FSE_代交税发票 = 14,

        /// <summary>
        /// From here on, every Description starts with an asterisk, which sets these six members
        /// apart from the five above.
        /// </summary>
        [System.ComponentModel.Description("*Nota de remisión | 送货单")]
        先不做_D04_NR_Nota_de_remision = 4,
        [System.ComponentModel.Description("*Nota de débito | 借记票据")]
        先不做_要测试通过_D06_ND_Nota_de_debito = 6,
        [System.ComponentModel.Description("*Comprobante de retención | 扣缴凭证")]
        先不做_D07_CR_Comprobante_de_retencion = 7,
        [System.ComponentModel.Description("*Comprobante de liquidación | 清算凭证")]
        先不做_D08_CL_Comprobante_de_liquidacion = 8,
        [System.ComponentModel.Description("*Documento contable de liquidación | 清算会计凭证")]
        先不做_D09_DCL_Documento_contable_de_liquidacion = 9,
        [System.ComponentModel.Description("*Comprobante de donación | 捐赠凭证")]
        先不做_D15_CD_Comprobante_de_donacion = 15
    }
    /// <summary>
    /// Departments are numbered 1 to 14, with 0 reserved for Otro. The descriptions keep spaces and
    /// the Ñ that identifiers cannot hold, so CABANAS is described as CABAÑAS.
    /// </summary>
    public enum enumSalvadorDepartamento
    {
        [System.ComponentModel.Description("AHUACHAPAN")]
        AHUACHAPAN = 1,
        [System.ComponentModel.Description("SANTA ANA")]
        SANTA_ANA = 2,
        [System.ComponentModel.Description("SONSONATE")]
        SONSONATE = 3,
        [System.ComponentModel.Description("CHALATENANGO")]
        CHALATENANGO = 4,
        [System.ComponentModel.Description("LA LIBERTAD")]
        LA_LIBERTAD = 5,
        [System.ComponentModel.Description("SAN SALVADOR")]
        SAN_SALVADOR = 6,
        [System.ComponentModel.Description("CUSCATLAN")]
        CUSCATLAN = 7,
        [System.ComponentModel.Description("LA PAZ")]
        LA_PAZ = 8,
        [System.ComponentModel.Description("CABAÑAS")]
        CABANAS = 9,
        [System.ComponentModel.Description("SAN VICENTE")]
        SAN_VICENTE = 10,
        [System.ComponentModel.Description("USULUTAN")]
        USULUTAN = 11,
        [System.ComponentModel.Description("SAN MIGUEL")]
        SAN_MIGUEL = 12,
        [System.ComponentModel.Description("MORAZAN")]
        MORAZAN = 13,
        [System.ComponentModel.Description("LA UNION")]
        LA_UNION = 14,

        /// <summary>
        /// Declared last but valued 0, so this is the enum's default value when none is set.
        /// </summary>
        [System.ComponentModel.Description("Otro (Para extranjeros)")]
        Otro = 0
    }
    /// <summary>
    /// 收款方式
    /// </summary>
    public enum enumSalvadorFormaPago
    {
        [System.ComponentModel.Description("Billetes y monedas")]
        BilletesYMonedas = 1,
        [System.ComponentModel.Description("Tarjeta Débito")]
        TarjetaDebito = 2,
        [System.ComponentModel.Description("Tarjeta Crédito")]
        TarjetaCredito = 3,
        [System.ComponentModel.Description("Cheque")]
        Cheque = 4,
        [System.ComponentModel.Description("Transferencia-Depósito Bancario")]
        TransferenciaDepositoBancario = 5,
        /// <summary>
        /// The values skip 6, 7 and 10. Casting one of those integers gives a value that matches no
        /// named member.
        /// </summary>
        [System.ComponentModel.Description("Dinero electrónico")]
        DineroElectronico = 8,
        [System.ComponentModel.Description("Monedero electrónico")]
        MonederoElectronico = 9,
        [System.ComponentModel.Description("Bitcoin")]
        Bitcoin = 11,
        [System.ComponentModel.Description("Otras Criptomonedas")]
        OtrasCriptomonedas = 12,

        [System.ComponentModel.Description("Cuentas por pagar del receptor")]
        CuentasPorPagarDelReceptor = 13,

        [System.ComponentModel.Description("Giro bancario")]
        GiroBancario = 14,

        /// <summary>
        /// 99 is the catch-all, and its description says the actual payment medium must be stated.
        /// </summary>
        [System.ComponentModel.Description("Otros (se debe indicar el medio de pago)")]
        Otros = 99
    }
    #endregion
}
