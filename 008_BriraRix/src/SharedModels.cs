/*
 * Holds models used across replies and requests: a value-by-denomination list, the shared code and
 * error-message bases, a base that turns a JSON "value" in hundredths into units, and a withdrawal
 * request built from Pieza entries.
 */
using Newtonsoft.Json;
using System.Collections.Generic;

namespace BriraRix
{
    public class PaymentByDenomination
    {
        public Pieces pieces { get; set; }

        public class Pieces
        {
            public Piece[] piece { get; set; }
        }

        public class Piece
        {
            [JsonProperty("value")]
            public int? ValueCash { get; set; }
            public string level { get; set; }
            public string isBill { get; set; }
        }
    }

    public class GeneralCode
    {
        public int code { get; set; }
    }

    public class GeneralResponse
    {
        public string errorMessage { get; set; }
    }

    public class General
    {
        [JsonProperty("value")]
        public int? ValueCash { get; set; }
        public decimal? ValueFormatted { get => ValueCash == null ? null : (decimal?)ValueCash / 100; }
    }

    public class WithdrawMoney
    {
        /// <summary>
        /// Both lists start empty so a caller can add entries without a null check; the
        /// parameterless Piezas constructor leaves its list null.
        /// </summary>
        public Piezas Piezas { get; set; } = new Piezas { pieza = new List<Pieza>() };
        public Piezas PiezasCasete { get; set; } = new Piezas { pieza = new List<Pieza>() };

        public WithdrawMoney() { }
        /// <summary>
        /// Replaces only Piezas with the fixed list built by Piezas(decimal), leaving PiezasCasete
        /// empty.
        /// </summary>
        public WithdrawMoney(decimal value)
        {
            Piezas = new Piezas(value);
        }
    }
    public class Piezas
    {
        public Piezas() { }
        /// <summary>
        /// Builds the same four entries each time, two marked as coins and two as bills, with only
        /// the first having a nonzero nivel.
        /// </summary>
        public Piezas(decimal value)
        {
            pieza = new List<Pieza> {
                new Pieza { valor = 20, nivel = 5, isBillete = false },
                new Pieza { valor = 100, nivel = 0, isBillete = false },
                new Pieza { valor = 50 * 10, nivel = 0, isBillete = true },
                new Pieza { valor = 50 * 20, nivel = 0, isBillete = true }
            };
        }
        public List<Pieza> pieza { get; set; }
    }

    public class Pieza
    {
        public int? valor { get; set; }
        public int? nivel { get; set; }
        public bool? isBillete { get; set; }
    }
}
