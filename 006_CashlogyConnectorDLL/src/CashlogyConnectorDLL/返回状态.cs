/*
 * Turns a '#'-delimited device reply into a 返回结果. The field after the first '#' selects a 状态, and
 * the fields between that status and the final segment become 信息. A status text that matches no
 * case, or an exception while parsing, leaves 状态.严重错误. The 返回状态 constants double as the switch
 * labels, so editing one changes which replies are recognised. SerialNumberbject and General only
 * carry serial-number data and hold no logic.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace CashlogyConnectorDLL
{
    #region 返回信息
    /// <summary>
    /// 状态返回常量
    /// </summary>
    public static class 返回状态
    {
        /// <summary>
        /// 正常 
        /// </summary>
        public const string 正常 = "0";
        /// <summary>
        /// 正常返回信息 
        /// </summary>
        public const string 正常返回信息 = "WR:LEVEL";
        /// <summary>
        /// 取消操作
        /// </summary>
        public const string 错误_取消操作 = "WR:CANCEL";
        /// <summary>
        /// 退款或一般错误
        /// </summary>
        public const string 错误_一般或退款 = "ER:GENERIC";
        /// <summary>
        /// 指令问题 重发刚才的命令，所有连续收款命令需要从"#A#1#"再次开始
        /// </summary>
        public const string 错误_指令有问题 = "ER:BAD_DATA";
        /// <summary>
        /// 系统忙
        /// </summary>
        public const string 错误_系统忙 = "ER:BUSY";
        /// <summary>
        /// 非法操作
        /// </summary>
        public const string 错误_非法操作 = "ER:ILLEGAL";
      

        /// <summary>
        /// 检查返回状态
        /// </summary>
        /// <param name="response">要检查的字符</param>
        /// <returns>处理结果</returns>
        public static 返回结果 检查返回状态(string response)
        {
            //返回状态评估
            var 状态状态 = 状态.严重错误;
            // Only ER:GENERIC sets this flag. Every other status, and the catch path, leaves it
            // false.
            var IsError = false;
            try
            {

                // Example: "#0#12#34#" splits into "", "0", "12", "34", "". The leading empty
                // element is why the status sits at index 1.
                var lists = response.Split('#').ToList();//根据#分割的字符数量
                if (lists.Count > 1)
                {
                    switch (lists[1])//actionsPosition 1才是返回状态
                    {
                        case 正常:
                            状态状态 = 状态.正常; break;
                        case 正常返回信息:
                            状态状态 = 状态.正常返回信息; break;
                        case 错误_取消操作:
                            状态状态 = 状态.错误_取消操作; break;
                        case 错误_一般或退款:
                            IsError = true;
                            状态状态 = 状态.错误_一般或退款; break;
                        case 错误_指令有问题:
                            状态状态 = 状态.错误_指令有问题; break;
                        case 错误_系统忙:
                            状态状态 = 状态.错误_系统忙; break;
                        case 错误_非法操作:
                            状态状态 = 状态.错误_非法操作; break;
                    } }
                // This drops the empty lead, the status and the last element. With 5 parts,
                // Skip(2).Take(2) keeps "12" and "34". Replies of three or fewer parts are
                // returned untrimmed, with the status still included.
                if (lists.Count > 3)
                    lists = lists.Skip(2).Take(lists.Count() - 3).ToList();

                // Debug.WriteLine calls are compiled only in DEBUG builds, so these traces are
                // absent in release.
                System.Diagnostics.Debug.WriteLine(Environment.NewLine + "*状态 " + 状态状态.ToString());
                System.Diagnostics.Debug.WriteLine(Environment.NewLine + "*信息 " + string.Join(", ", lists.ToArray()));
                return new 返回结果
                {  状态 = 状态状态,
                    信息 = lists,
                    IsError= IsError
                };
            }
            catch (Exception ex)
            {


                // A null response throws at Split and ends here. The result is 严重错误, with the
                // exception message as the only 信息 entry.
                return new 返回结果 { 状态 = 状态状态, 信息 = new List<string> { ex.Message } };
            }

        }



     
    }
    /// <summary>
    /// 业务处理返回结果
    /// </summary>
    public class 返回结果
    {
        /// <summary>
        /// 逻辑处理完成的状态
        /// </summary>
        public 状态 状态 { get; set; }

        /// <summary>
        /// Set by 检查返回状态, and true only for an ER:GENERIC reply.
        /// </summary>
        public bool IsError { get; set; }
        /// <summary>
        /// 返回信息
        /// </summary>
        public List<string> 信息 { get; set; }
    }
    #endregion

    /// <summary>
    /// Wrapper holding an array of General serial-number records.
    /// </summary>
    public class SerialNumberbject
    {
        public General[] General { get; set; }
    }

    public class General
    {
        public int Index { get; set; }
        public int Valid { get; set; }
        public string SerialNumber { get; set; }
        public string Date { get; set; }
        public string MechanicalVersion { get; set; }
        public string FirmwareVersion { get; set; }
        public string IP { get; set; }
        public string MAC { get; set; }
        public string IDTeamViewer { get; set; }
        public string WindowsVersion { get; set; }
        public string PIN { get; set; }
        public string PswUpdater { get; set; }
        public int SerialNumberStatus { get; set; }
        public int ExistCredentialsProvisional { get; set; }
        public string SerialNumberProvisional { get; set; }
        public string PINProvisional { get; set; }
    }
}
