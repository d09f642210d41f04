/*
 * Models the issuer verification and NIF check requests and their replies. Verifications sends
 * only the issuer, and VerificationNIF adds the nif and name to check. Each reply has an error
 * code and description, plus a Descripcion property that builds a readable multi-line summary.
 */
using System;

namespace DORVOLIO.TicketBAI
{
    public class Verifications
    {
        public FacturasAlta.Titular titular { get; set; }
    }

    public class VerificationRespone
    {
        public Titular titular { get; set; }
        public Software software { get; set; }
        public int ErrorCodigo { get; set; }
        public string ErrorDescripcion { get; set; }
        /// <summary>
        /// Rebuilt on every read by joining titular and software fields with Environment.NewLine.
        /// Both objects must be non-null, or reading this throws NullReferenceException.
        /// </summary>
        public string Descripcion => " - Info de verification -" + Environment.NewLine +
                "Nombre : " + titular.nombre + Environment.NewLine +
                "NIF : " + titular.nif+Environment.NewLine+Environment.NewLine +
                " - Info de desarrollador -" + Environment.NewLine +
                "Desarrollador : " + software.nombre_desarrollador + Environment.NewLine +
                "NIF : " + software.nif_desarrollador  + Environment.NewLine +
                "Nombre : " +software.nombre_software + Environment.NewLine +
                "Version : " + software.version_software;

        public class Titular
        {
            public string nombre { get; set; }

            public string nif { get; set; }
        }

        public class Software
        {
            public string nombre_desarrollador { get; set; }

            public string nif_desarrollador { get; set; }
            public string nombre_software { get; set; }
            public string version_software { get; set; }
        }
    }
    public class VerificationNIF: Verifications
    {
        public FacturasAlta.Comprobar comprobar { get; set; }
    }

    public class VerificationNIFRespone
    {
        public FacturasAlta.Comprobar comprobado { get; set; }
        public int ErrorCodigo { get; set; }
        public string ErrorDescripcion { get; set; }
        /// <summary>
        /// Builds three lines from comprobado, which must be non-null when this is read.
        /// </summary>
        public string Descripcion => " - Info de verification -" + Environment.NewLine +
                "Nombre : " + comprobado.nombre + Environment.NewLine +
                "NIF : " + comprobado.nif + Environment.NewLine;
    }
}
