using System.ComponentModel;

namespace BriraRix
{
    /// <summary>
    /// Result codes of the machine's replies and of the payment workflow (BriraRixResult.Code).
    /// </summary>
    public enum RennonoBriraRixCode
    {
        [Description("Error de la máquina / 机器出错")] error = 0,
        [Description("Correcto / 成功")] correcto = 1,
        [Description("Transacción cancelada / 放弃交易")] cancelada = 2,
        [Description("Tiempo de espera agotado / 等待收款机空闲超时")] tiempo_agotado = 3,
        [Description("Sin movimiento de efectivo / 没有收付现金")] vacia = 4,
        [Description("Operación abandonada / 操作已放弃")] abandonada = 5,
        [Description("Máquina ocupada / 机器忙")] ocupada = -2,
        [Description("Error de la operación / 操作出错")] error_operacion = -3,
    }

    /// <summary>
    /// The type of a started operation, sent as its number (type=).
    /// </summary>
    public enum OperationType
    {
        [Description("销售")] venta = 1,
        [Description("付款")] pago = 2,
        [Description("存钱")] carga = 3,
        [Description("取钱")] retirar = 4,
        [Description("错误交付")] mal_entregado = 5,
        [Description("转入钱箱")] traspaso_a_casete = 6,
    }

    /// <summary>
    /// The state letter of an operation: E while it runs, F once finished.
    /// </summary>
    public enum OperationState
    {
        E,
        F,
    }

    /// <summary>
    /// How finishOperation ends an operation, sent as its number (type=).
    /// </summary>
    public enum FinishOperationType
    {
        [Description("Finalizar operación")] 完成交易 = 1,
        [Description("Abandonar operación")] 放弃交易 = 2,
        [Description("Retirar efectivo")] 现金交易 = 3,
    }

    /// <summary>
    /// The operations of the machine's web service (operation=).
    /// </summary>
    public enum Operation
    {
        startOperation,
        acknowledgeOperationId,
        askOperation,
        setOperationImported,
        finishOperation,
        askOperationExecuting,
        getPiecesCurrency,
        getDiagnosis,
        getAlerts,
    }

    public enum PieceType
    {
        未定义 = 0,
        硬币 = 1,
        纸币 = 2,
    }

    /// <summary>
    /// The level of a denomination or of an alert.
    /// </summary>
    public enum AlertType
    {
        正常 = 0,
        很少 = 1,
        临界 = 2,
        零 = 3,
        空 = 4,
    }

    public enum DestinationType
    {
        未定义 = 0,
        回收器 = 1,
        钱箱 = 2,
    }

    public enum Source
    {
        未定义 = 0,
        硬币 = 1,
        纸币 = 2,
    }

    public enum DeviceType
    {
        未定义 = 0,
        硬币 = 1,
        纸币 = 2,
    }

    public enum PayInProgress
    {
        否 = 0,
        是 = 1,
    }

    public enum PayOutProgress
    {
        否 = 0,
        是 = 1,
    }
}
