/*
 * Downloads a URL to a file over HttpClient, copying the body in 1 KB chunks and reporting
 * progress and completion through the optional async OnStatus callback, which is awaited before
 * the copy continues. DownFileEventArgs carries those reports.
 */
using System;
using System.IO;
using System.Net.Http;
using System.Threading.Tasks;
using DORVOLIO.Extensions;

namespace DORVOLIO;

public class DownFileExtensions
{
    public Func<DownFileEventArgs, Task> OnStatus { get; set; }

    public async Task DownFileAsync(string url, string Filename)
    {
        var file = new FileInfo(Filename);
        using var httpClient = new HttpClient();
        using var response = await httpClient.GetAsync(url);
        // A non-success status throws here, before any file is created.
        response.EnsureSuccessStatusCode();
        double percent = 0;
        try
        {
            //总文件大小
            var totalBytes = response.Content.Headers.ContentLength;
            // Without a known, non-zero Content-Length the method returns quietly: no file is
            // written and no status is reported.
            if (totalBytes is null or 0L) return;
            //总共读取文件大小
            var readLength = 0L;
            var stream = await response.Content.ReadAsStreamAsync();
            using (var fileStream = file.Create())
            using (stream)
            {
                var buffer = new byte[1024];
                int length;
                while ((length = await stream.ReadAsync(buffer, 0, buffer.Length)) != 0)
                {
                    readLength += length;
                    // A failing progress handler is ignored so the copy goes on.
                    try
                    {
                        // For example, 2048 of 10240 bytes gives 20.0; a report goes out only when
                        // the whole-number percent rises above the last one reported.
                        var percentCurrent = readLength * 100.0 / totalBytes.Value;
                        if (percentCurrent > 0.99 && (int)percentCurrent > (int)percent)
                        {
                            percent = percentCurrent;
                            // Progress reports put 100 in TotalBytes and the whole percent in
                            // TotalDownloadedByte, while the completion report below carries real
                            // byte counts.
                            if (OnStatus != null)
                                await OnStatus(new DownFileEventArgs(100, (long)percent, false,
                                    $"下载更新 {readLength.GetAutoSizeString()}"));
                        }
                    }
                    catch
                    {
                    }

                    // Each chunk is written after its progress report, so the handler runs before
                    // those bytes reach the file.
                    fileStream.Write(buffer, 0, length);
                }
            }

            // Completion is reported only when a handler is set.
            if (OnStatus != null)
                await OnStatus(new DownFileEventArgs(totalBytes.Value, readLength, true, "下载完成"));
        }
        catch
        {
            throw;
        }
    }
}

public class DownFileEventArgs : EventArgs
{
    public DownFileEventArgs(long totalBytes, long totalDownloadedByte, bool finish, string status)
    {
        TotalBytes = totalBytes;
        TotalDownloadedByte = totalDownloadedByte;
        Finish = finish;
        Status = status;
    }

    public long TotalBytes { get; set; }
    public long TotalDownloadedByte { get; set; }

    public bool Finish { get; set; }

    public string Status { get; set; }
}
