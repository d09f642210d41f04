/*
 * Models JSON replies about devices, operations, money pieces and alerts, and derives usable
 * figures from their raw fields. Each reply class derives from GeneralCode for the numeric code
 * and holds a response deriving from GeneralResponse, whose operation object carries the data.
 * Read-only shortcut properties reach through these layers with null propagation, so a missing
 * level yields null rather than an exception. Amounts arrive as integer hundredths and are divided
 * by 100 on read, and BriraRixUtil turns a result code into the text that
 * BriraRixResult.ErrorMessage rebuilds on each read.
 */
using DORVOLIO;
using Newtonsoft.Json;
using System.Collections.Generic;
using System.Linq;

namespace BriraRix
{
    public class BriraRixUtil
    {
        /// <summary>
        /// Returns the description of the defined enum member equal to code, otherwise the raw code
        /// with message; any int therefore yields text, and message is used only in the fallback.
        /// </summary>
        public static string GenRennonoBriraRixCode(int code, string message)
        {
            // Parses the number's text as a name or value of the enum. Enum.TryParse also succeeds
            // for a number that matches no named member, so such a number is treated as unparsed.
            var err_code_obj = System.Enum.TryParse(code.ToString(), out RennonoBriraRixCode codeDescr);

            // Both checks are needed: TryParse alone would accept any number and pass an unnamed
            // value on to GetDescription.
            if (err_code_obj && System.Enum.IsDefined(typeof(RennonoBriraRixCode), codeDescr))
            {
                return codeDescr.GetDescription();
            }

            // For an undefined code 42 with message "timeout" this gives "code:42\ntimeout"; a
            // null message leaves just "code:42\n".
            return $"code:{code}\n{message}";
        }
    }

    /// <summary>
    /// Code starts at 1, so a new result reports code 1 until a caller assigns another value.
    /// </summary>
    public class BriraRixResult
    {
        public decimal? OrderPaid { get; set; }
        /// <summary>
        /// Has no setter and is rebuilt from Code and MoneypayIILastinfo on each read, so it tracks
        /// later changes to either.
        /// </summary>
        public string ErrorMessage { get => BriraRixUtil.GenRennonoBriraRixCode(Code, MoneypayIILastinfo); }
        public string MoneypayIILastinfo { get; set; }
        public int Code { get; set; } = 1;
    }

    public class Diagnosis : GeneralCode
    {
        public ResponseDiagnosis response { get; set; }
        /// <summary>
        /// Null when response or its operation is missing.
        /// </summary>
        public Device[] Devices { get => response?.operation?.Devices; }

        public class ResponseDiagnosis : GeneralResponse
        {
            public OperationDiagnosis operation { get; set; }
        }

        public class OperationDiagnosis
        {
            public bool WithError { get; set; }
            public bool WithErrorMRX { get; set; }
            public object WithErrorState { get; set; }
            public Device[] Devices { get; set; }
        }

        public class Device
        {
            public object deviceId { get; set; }
            public string deviceName { get; set; }
            public object deviceType { get; set; }
            public object deviceModel { get; set; }
            public object deviceState { get; set; }
            public string deviceImage { get; set; }
            public string portName { get; set; }
            public string SecondaryPortName { get; set; }
            public int? portState { get; set; }
            public int? portProtocol { get; set; }
            public string protocolName { get; set; }
            public object[] deviceMessagesInfo { get; set; }
            public object[] portMessagesInfo { get; set; }
            public bool? deviceWithError { get; set; }
            public string ip { get; set; }
            public bool? tooManyChanges { get; set; }
        }
    }
    /// <summary>
    /// Reads a transaction reply; the decimal properties convert the operation's integer hundredths
    /// into units.
    /// </summary>
    public class TransactionStatus : GeneralCode
    {
        public TransactionResponse response { get; set; }
        public Operation1 operation { get => response?.operation?.operation; }
        /// <summary>
        /// A missing operation or total counts as 0, so this is never null: total 1250 gives 12.50.
        /// </summary>
        public decimal? Total { get => (operation?.total ?? 0) / 100M; }
        public decimal? TotalIn { get => (operation?.totalin ?? 0) / 100M; }
        /// <summary>
        /// Dividing by -100 flips the sign: totalout -250 gives 2.50, while a positive 250 would
        /// give -2.50.
        /// </summary>
        public decimal? TotalOut { get => (operation?.totalout ?? 0) / -100M; }
        /// <summary>
        /// With totalin 1000 and totalout -250 this is 10.00 - 2.50 = 7.50.
        /// </summary>
        public decimal? TotalPaid { get => TotalIn - TotalOut; }

        public class TransactionResponse : GeneralResponse
        {
            public TransactionOperation operation { get; set; }
        }

        public class TransactionOperation
        {
            public int? operationId { get; set; }
            public Operation1 operation { get; set; }
            public Device[] devices { get; set; }
            public Message[] messages { get; set; }
            public string[] messagesFixed { get; set; }
            public string withError { get; set; }
            public bool? withErrorMRX { get; set; }
            public bool? WithErrorByCassetteWithdrawn { get; set; }
        }

        public class Operation1
        {
            public int? operationid { get; set; }
            public string batchid { get; set; }
            public OperationState? state { get; set; }
            /// <summary>
            /// total, totalin and totalout hold hundredths, as the properties of the outer class
            /// read them.
            /// </summary>
            public int? total { get; set; }
            public int? totalin { get; set; }
            public int? totalout { get; set; }
            public PayInProgress? payInProgress { get; set; }
            public PayOutProgress? payOutProgress { get; set; }
            public string type { get; set; }
            public string datefinish { get; set; }
            public string hourfinish { get; set; }
            public string amountchangenotavailable { get; set; }
            public int? totalrounded { get; set; }
            public string error { get; set; }
            public string posuser { get; set; }
            public string posid { get; set; }
            public int progressPartial { get; set; }
            public int progressTotal { get; set; }
            public string aliasid { get; set; }
            public int canceled { get; set; }
            public string userId { get; set; }
            public string userName { get; set; }
            public string rfId { get; set; }
            public string roundValue { get; set; }
            public string finalStatus { get; set; }
        }

        public class Device
        {
            public DeviceType? type { get; set; }
            public string state { get; set; }
            /// <summary>
            /// The device-level totals stay as strings and are not converted by any member here.
            /// </summary>
            public string totalin { get; set; }
            public string totalout { get; set; }
            public Piece[] pieces { get; set; }
        }

        public class Piece : General
        {
            public int? value { get; set; }
            public int? finishlevelrecycler { get; set; }
            public int? finishlevelcassette { get; set; }
            public string currencyid { get; set; }
            public string unitsincassette { get; set; }
            public string unitsinrecycler { get; set; }
            public string unitsoutcassette { get; set; }
            public string unitsoutrecycler { get; set; }
            public string unitstransferred { get; set; }
            public string exchangerate { get; set; }
            public string startlevelrecycler { get; set; }
            public string startlevelcassette { get; set; }
            public string initials { get; set; }
            public string initialsfront { get; set; }
            public string status { get; set; }
            public string Image { get; set; }
        }

        public class Message
        {
            public int? Id { get; set; }
            public int? OperationId { get; set; }
            public int? MessageId { get; set; }
            public string Info { get; set; }
            public System.DateTime? Date { get; set; }
        }
    }

    public class 正在执行的任务 : GeneralCode
    {
        public Response response { get; set; }

        public class Response : GeneralResponse
        {
            public Operation operation { get; set; }
        }

        public class Operation
        {
            public int OperationId { get; set; }
            public OperationType? Type { get; set; }
            public int Amount { get; set; }
            public int AmountRounded { get; set; }
            public int AmountIn { get; set; }
            public int AmountOut { get; set; }
            public int AmountTransferred { get; set; }
            public Device[] Devices { get; set; }
            public string Error { get; set; }
            public string PosId { get; set; }
            public string UserName { get; set; }
            public string UserId { get; set; }
            public string Canceled { get; set; }
        }

        public class Device
        {
            public string Type { get; set; }
            public string State { get; set; }
        }
    }

    public class Paying
    {
        public string amount { get; set; }
    }

    public class 纸币数量 : GeneralCode
    {
        public 纸币数量Response response { get; set; }
        public Piece[] pieces { get => response?.operation?.pieces; }
        /// <summary>
        /// Counts pieces whose MinLevel is above zero and whose state is one of four alert values;
        /// no pieces gives 0, and a null MinLevel compares false so that piece is skipped.
        /// </summary>
        public int Alerts()
        {
            if (pieces == null) return 0;
            return pieces.Where(a => a.MinLevel > 0 && (a.State == AlertType.临界 || a.State == AlertType.零 || a.State == AlertType.空 || a.State == AlertType.很少)).Count();
        }
        /// <summary>
        /// Sums piece values by type and by storage into one summary row; pieces must be non-null,
        /// since Where throws on a null source.
        /// </summary>
        public List<PieceList> PieceTotal()
        {
            // The nullable arithmetic makes a piece's product null when either level is null, and
            // Sum skips nulls, so such a piece adds nothing here or to Total.
            var Moneda = pieces.Where(a => a.Type == PieceType.硬币).Sum(a => a.ValueFormatted * ((decimal?)a.LevelRecycler + (decimal?)a.LevelCasete));
            var Billete = pieces.Where(a => a.Type == PieceType.纸币).Sum(a => a.ValueFormatted * ((decimal?)a.LevelRecycler + (decimal?)a.LevelCasete));
            // Each storage sum needs only its own level: a 2.00 piece with recycler 3 and null
            // cassette adds 6.00 to Reciclador but nothing to Total.
            var Casete = pieces.Sum(a => a.ValueFormatted * (decimal?)a.LevelCasete);
            var Reciclador = pieces.Sum(a => a.ValueFormatted * (decimal?)a.LevelRecycler);
            var Total = pieces.Sum(a => a.ValueFormatted * ((decimal?)a.LevelRecycler + (decimal?)a.LevelCasete));
            // Always a one-element list, holding the single summary row.
            return new List<PieceList>{
                new PieceList{
                    Moneda = Moneda,
                    Billete = Billete,
                    Casete = Casete,
                    Reciclador = Reciclador,
                    Total = Total,
                }
            };
        }
        /// <summary>
        /// Projects pieces into PieceLite rows sorted by type, then value, both descending; the
        /// default 0 keeps only pieces with MinLevel of at least 1, -1 also admits MinLevel 0, and
        /// a null MinLevel is always excluded.
        /// </summary>
        public List<PieceLite> PieceLites(int minLevel = 0)
        {
            if (pieces != null)
            {
                // Reading through the Piece-typed variable picks up the computed DepositValue,
                // MissingQuantity and Total that Piece hides the base members with, and copies
                // them into settable fields; LevelCasete is kept only when minLevel is -1.
                return pieces.Where(a => a.MinLevel > minLevel).Select(a =>
                    new PieceLite
                    {
                        Type = a.Type,
                        Destination = a.Destination,
                        DepositLevel = a.DepositLevel,
                        DepositValue = a.DepositValue,
                        MissingQuantity = a.MissingQuantity,
                        LevelRecycler = a.LevelRecycler,
                        LevelCasete = minLevel != -1 ? null : a.LevelCasete,
                        State = a.State,
                        Values = a.ValueFormatted,
                        Total = a.Total
                    }).OrderByDescending(a => a.Type).ThenByDescending(a => a.Values).ToList();
            }
            else
            {
                // No pieces gives null rather than an empty list.
                return null;
            }
        }
        public class 纸币数量Response : GeneralResponse
        {
            public Operation operation { get; set; }
        }
        public class Operation
        {
            public Piece[] pieces { get; set; }
        }
        public class PieceList
        {
            public decimal? Moneda { get; set; }
            public decimal? Billete { get; set; }
            public decimal? Casete { get; set; }
            public decimal? Reciclador { get; set; }
            public decimal? Total { get; set; }
        }
        public class PieceLite
        {
            public PieceType? Type { get; set; }
            public decimal? Values { get; set; }
            public decimal? Total { get; set; }
            public AlertType? State { get; set; }
            public int? DepositLevel { get; set; }
            public decimal? DepositValue { get; set; }
            public int? LevelRecycler { get; set; }
            public int? MissingQuantity { get; set; }
            public int? LevelCasete { get; set; }
            public DestinationType? Destination { get; set; }
        }
        /// <summary>
        /// Hides Total, DepositValue and MissingQuantity with computed getters, so a reference
        /// typed as PieceLite sees the stored base values instead.
        /// </summary>
        public class Piece : PieceLite
        {
            /// <summary>
            /// Maps the JSON "value" field, a count of hundredths.
            /// </summary>
            [JsonProperty("value")]
            public int? ValueCash { get; set; }
            /// <summary>
            /// 250 becomes 2.50; null stays null.
            /// </summary>
            public decimal? ValueFormatted { get => ValueCash == null ? null : (decimal?)ValueCash / 100; }
            /// <summary>
            /// Null only when value and both levels are all null; otherwise missing parts count as
            /// 0, so 2.50 with recycler 4 and no cassette gives 10.00.
            /// </summary>
            public new decimal? Total { get => ValueFormatted == null && LevelRecycler == null && LevelCasete == null ? null : (decimal?)(ValueFormatted.GetValueOrDefault() * (LevelRecycler.GetValueOrDefault() + LevelCasete.GetValueOrDefault())); }
            public new decimal? DepositValue
            {
                get
                {
                    // The && binds tighter than ||, so null comes from MinLevel 0 or from value
                    // and DepositLevel both missing; a null MinLevel still computes, and 1.00 with
                    // DepositLevel 20 gives 20.00.
                    return MinLevel == 0
                        || ValueFormatted == null && DepositLevel == null
                        ? null
                        : (decimal?)(ValueFormatted.GetValueOrDefault() * DepositLevel.GetValueOrDefault());
                }
            }
            public new int? MissingQuantity
            {
                get
                {
                    // Deposit level minus recycler level, with missing levels as 0: 20 and 14 give
                    // 6, and a recycler above the deposit level gives a negative result such as
                    // -5.
                    return MinLevel == 0
                        || ValueFormatted == null && DepositLevel == null
                        ? null
                        : (int?)(DepositLevel.GetValueOrDefault() - LevelRecycler.GetValueOrDefault());
                }
            }
            public string CurrencyId { get; set; }
            public int? MinLevel { get; set; }
            public int? MaxLevel { get; set; }
            public int? MaxLevelTemp { get; set; }
            public int? DepositLevelTemp { get; set; }
            public int? MaxPiecesExchange { get; set; }
            public int? MaxPiecesChange { get; set; }
            public int? MaxPiecesCancel { get; set; }
            public int? IsChargeable { get; set; }
            public string Image { get; set; }
        }
    }



    public class 零件警报 : GeneralCode
    {
        public Response response { get; set; }
        /// <summary>
        /// Returns the alerts as a new array in ascending Source order, with null Source first and
        /// equal sources keeping their received order; a missing response, operation or list gives
        /// null.
        /// </summary>
        public Alert[] Alerts()
        {
            var ret = response?.operation?.alerts;
            if (ret != null)
            {
                return ret.OrderBy(a => a.Source).ToArray();
            }
            else
                return null;
        }

        public class Response : GeneralResponse
        {
            public Operation operation { get; set; }
        }

        public class Operation
        {
            public Alert[] alerts { get; set; }
        }

        public class Alert : General
        {
            public string AlertId { get; set; }
            public Source? Source { get; set; }
            public AlertType? Type { get; set; }
            public string CurrencyId { get; set; }
        }
    }
}
