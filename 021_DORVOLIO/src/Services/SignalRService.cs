using System;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Threading.Tasks;
using Microsoft.AspNetCore.SignalR.Client;
using Microsoft.Extensions.Configuration;
using Newtonsoft.Json;

namespace DORVOLIO.Services
{
    /// <summary>
    /// The chat of FormSignalRClient over the program's SignalR hub (setting SignalR:Hub, as SignalRNoticeService):
    /// the user (appSetting.ChatUserName) joins his group (appSetting.GroupName), sends it texts, files and screenshots,
    /// and keeps what the group sends: the messages, the last file (in the folder files) and, when it is a picture, its
    /// image.
    /// </summary>
    public class SignalRService : INotifyPropertyChanged
    {
        public event PropertyChangedEventHandler PropertyChanged;

        public class Message
        {
            public string user { get; set; }
            public string message { get; set; }
        }

        /// <summary>A file as it travels in a message.</summary>
        private class FileMessage
        {
            public string name { get; set; }
            public string data { get; set; }
        }

        private readonly string hub;
        private HubConnection connection;

        public GlobalValue 公共 { get; }
        public string NewMessage { get; set; }
        public string UserMessage { get; set; }
        public BindingList<Message> MessagesListBL { get; } = new BindingList<Message>();
        public FileInfo ReciveFile { get; set; }
        public Image Bmp { get; set; }

        public SignalRService(GlobalValue 公共, IConfiguration configuration)
        {
            this.公共 = 公共;
            hub = configuration?["SignalR:Hub"];
        }

        private string 用户 => 公共.appSetting.ChatUserName;
        private string 群组 => 公共.appSetting.GroupName;

        /// <summary>A new connection to the hub, joined to the group.</summary>
        public async void connectAgain(GlobalValue 公共)
        {
            await 连接(true);
        }

        private async Task<bool> 连接(bool 重新)
        {
            if (string.IsNullOrEmpty(hub)) return false;
            try
            {
                if (connection != null && 重新)
                {
                    await connection.DisposeAsync();
                    connection = null;
                }
                if (connection == null)
                {
                    connection = new HubConnectionBuilder().WithUrl(hub).WithAutomaticReconnect().Build();
                    connection.On<string, string, string>("ReceiveMessage", 收到);
                }
                if (connection.State == HubConnectionState.Disconnected)
                {
                    await connection.StartAsync();
                    await connection.InvokeAsync("AddToGroup", 群组);
                }
                return true;
            }
            catch (Exception ex)
            {
                NewMessage = "SignalR: " + ex.Message;
                return false;
            }
        }

        /// <summary>What the group sends: a text is listed, a file is kept (a picture is shown).</summary>
        private void 收到(string method, string message, string user)
        {
            if (method == "chat")
            {
                MessagesListBL.Add(new Message { user = user, message = message });
                NewMessage = $"{user}: {message}";
                return;
            }
            var file = JsonConvert.DeserializeObject<FileMessage>(message);
            Directory.CreateDirectory("files");
            var path = Path.Combine("files", Path.GetFileName(file.name));
            File.WriteAllBytes(path, Convert.FromBase64String(file.data));
            ReciveFile = new FileInfo(path);
            MessagesListBL.Add(new Message { user = user, message = file.name });
            NewMessage = $"{user}: {file.name}";
            try
            {
                using (var s = new MemoryStream(File.ReadAllBytes(path))) Bmp = new Bitmap(s);
            }
            catch (ArgumentException)
            {
                // not a picture
            }
        }

        private async Task 发送(string method, string message)
        {
            if (!await 连接(false)) return;
            await connection.InvokeAsync("SendMessageToGroup", 群组, method, message, 用户);
        }

        /// <summary>Sends the text given, else the one typed (UserMessage, then cleared).</summary>
        public async void 聊天(string message)
        {
            message = message ?? UserMessage;
            if (string.IsNullOrEmpty(message)) return;
            UserMessage = "";
            MessagesListBL.Add(new Message { user = 用户, message = message });
            await 发送("chat", message);
        }

        public async void 发送文件(string fileName)
        {
            if (string.IsNullOrEmpty(fileName) || !File.Exists(fileName)) return;
            await 发送("file", JsonConvert.SerializeObject(new FileMessage { name = Path.GetFileName(fileName), data = Convert.ToBase64String(File.ReadAllBytes(fileName)) }));
        }

        public Task 发送截屏(string filepath) =>
            string.IsNullOrEmpty(filepath) || !File.Exists(filepath) ? Task.FromResult(0)
            : 发送("screen", JsonConvert.SerializeObject(new FileMessage { name = Path.GetFileName(filepath), data = Convert.ToBase64String(File.ReadAllBytes(filepath)) }));
    }
}
