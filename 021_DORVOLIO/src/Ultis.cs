/*
 * Small logging and retry helpers. Every Log overload ends in Debug.WriteLine, which only emits in
 * builds with DEBUG defined, and RetryAsync repeats a failing async call.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.Threading.Tasks;

namespace DORVOLIO.Services
{
    public static class Ultis
    {
        // 使用 Debug.WriteLine 实现日志输出
        public static void Log(string message, params object[] args)
        {
            // Formatting only when arguments are given keeps braces in plain messages from
            // breaking string.Format.
            if (args != null && args.Length > 0)
            {
                message = string.Format(message, args);
            }
            Log(message);
        }

        // 添加泛型列表的日志记录方法
        public static void Log<T>(List<T> models)
        {
            if (models == null)
            {
                Log("models is null");
                return;
            }

            StringBuilder sb = new StringBuilder();
            // The header shows the element type name and the count, followed by one line per item.
            sb.AppendLine($"Logging List<{typeof(T).Name}> (Count: {models.Count}):");

            foreach (var model in models)
            {
                // A null item adds an empty line.
                sb.AppendLine(model?.ToString()); // ToString() is recommended to be overridden for models
            }

            Log(sb.ToString());
        }

        // 使用 Debug.WriteLine 输出调试信息
        public static void Log(string message)
        {
            System.Diagnostics.Debug.WriteLine(message);
        }

        /// <summary>
        /// Runs the call again after an exception, waiting delayMilliseconds between tries; the last try's exception
        /// is thrown.
        /// </summary>
        public static async Task<T> RetryAsync<T>(Func<Task<T>> action, int maxAttempts = 3, int delayMilliseconds = 1000)
        {
            for (var attempt = 1; ; attempt++)
            {
                try
                {
                    return await action();
                }
                catch (Exception ex) when (attempt < maxAttempts)
                {
                    Log($"重试 {attempt}/{maxAttempts}: {ex.Message}");
                    await Task.Delay(delayMilliseconds);
                }
            }
        }
    }
}
