using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// The customs/transport document of a sales order (007 Form清关单): sender, consignee, goods, terms, weights,
    /// ports, containers and payment. ValueChanged tells the form each field that changes (its name).
    /// </summary>
    public partial class TransportDocs2
    {
        private string remitente, destinatario, mercancia, incoterm, pesoBruto, bultos, m3, ptoOrigen, ptoDestino, contenedores, formaDePago, cuentaBancaria;
        private DateTime? fechaVencimiento;

        public event Func<string, bool> ValueChanged;

        private void Set<T>(ref T field, T value, [CallerMemberName] string name = null)
        {
            if (Equals(field, value)) return;
            field = value;
            ValueChanged?.Invoke(name);
        }

        [JsonProperty] public string REMITENTE { get => remitente; set => Set(ref remitente, value); }
        [JsonProperty] public string DESTINATATRIO { get => destinatario; set => Set(ref destinatario, value); }
        [JsonProperty] public string MERCANCIA { get => mercancia; set => Set(ref mercancia, value); }
        [JsonProperty] public string INCOTERM { get => incoterm; set => Set(ref incoterm, value); }
        [JsonProperty, DisplayName("PESO BRUTO")] public string PESO_BRUTO { get => pesoBruto; set => Set(ref pesoBruto, value); }
        [JsonProperty] public string BULTOS { get => bultos; set => Set(ref bultos, value); }
        [JsonProperty] public string M3 { get => m3; set => Set(ref m3, value); }
        [JsonProperty, DisplayName("PTO. ORIGEN")] public string PTO_ORIGEN { get => ptoOrigen; set => Set(ref ptoOrigen, value); }
        [JsonProperty, DisplayName("PTO. DESTINO")] public string PTO_DESTINO { get => ptoDestino; set => Set(ref ptoDestino, value); }
        [JsonProperty] public string CONTENEDORES { get => contenedores; set => Set(ref contenedores, value); }
        [JsonProperty, DisplayName("Forma de pago")] public string Forma_de_pago { get => formaDePago; set => Set(ref formaDePago, value); }
        [JsonProperty, DisplayName("Fecha vencimiento")] public DateTime? Fecha_vencimiento { get => fechaVencimiento; set => Set(ref fechaVencimiento, value); }
        [JsonProperty, DisplayName("Cuenta bancaria")] public string Cuenta_bancaria { get => cuentaBancaria; set => Set(ref cuentaBancaria, value); }
        [JsonProperty] public DateTime? ModifyDate { get; set; }
    }
}
