// Stand-in for DSAPI.网络.Socket传输_Tcp.客户端 (a private library, not to be had): a plain TCP client that sends
// text as bytes and raises 收到消息 with each block of bytes it receives. No framing of its own.
using System;
using System.Net.Sockets;
using System.Text;
using System.Threading.Tasks;

namespace DSAPI.网络.Socket传输_Tcp
{
    public class 客户端
    {
        private const int 连接超时毫秒 = 5000;
        private TcpClient client;

        public string 服务端IP { get; set; }
        public int 服务端端口 { get; set; }

        public bool 服务器已连接 => client?.Connected == true;

        public event Action 服务端连接成功;
        public event Action 连接超时;
        public event Action<string> 出错;
        public event Action<byte[]> 收到消息;

        /// <summary>Connects in the background; raises 服务端连接成功, 连接超时 or 出错, then reads until the server closes.</summary>
        public void 连接服务端()
        {
            client?.Close();
            var tcp = new TcpClient();
            client = tcp;
            Task.Run(async () =>
            {
                try
                {
                    var connect = tcp.ConnectAsync(服务端IP, 服务端端口);
                    if (await Task.WhenAny(connect, Task.Delay(连接超时毫秒)) != connect)
                    {
                        tcp.Close();
                        连接超时?.Invoke();
                        return;
                    }
                    await connect;
                    服务端连接成功?.Invoke();
                    var stream = tcp.GetStream();
                    var buffer = new byte[8192];
                    int n;
                    while ((n = await stream.ReadAsync(buffer, 0, buffer.Length)) > 0)
                    {
                        var block = new byte[n];
                        Array.Copy(buffer, block, n);
                        收到消息?.Invoke(block);
                    }
                }
                catch (Exception ex)
                {
                    出错?.Invoke(ex.Message);
                }
            });
        }

        public void 发送文本(string text, Encoding encoding)
        {
            try
            {
                var bytes = encoding.GetBytes(text ?? "");
                client.GetStream().Write(bytes, 0, bytes.Length);
            }
            catch (Exception ex)
            {
                出错?.Invoke(ex.Message);
            }
        }

        public string 提取有效文本(byte[] bytes, Encoding encoding) => encoding.GetString(bytes ?? new byte[0]).TrimEnd('\0');
    }
}
