// Stand-in for the Huawei OBS object-storage SDK (ObsClient and its request/response models). No cloud is called:
// each bucket is a folder under a local root, each object a file in it (its key's '/' parts are subfolders).
// The root is the OBS_LOCAL_ROOT environment variable, else the folder "obs" beside the program.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Security.Cryptography;
using OBS.Model;

namespace OBS
{
    /// <summary>Client settings (the callers only hold one).</summary>
    public class ObsConfig { }

    /// <summary>Raised when the store refuses a request, as the SDK does.</summary>
    public class ObsException : Exception
    {
        public ObsException(string errorCode, string message, HttpStatusCode statusCode) : base(message)
        {
            ErrorCode = errorCode;
            StatusCode = statusCode;
        }

        public string ErrorCode { get; }
        public string ErrorMessage => Message;
        public HttpStatusCode StatusCode { get; }
    }

    public class ObsClient
    {
        private readonly string endpoint;

        public ObsClient(string accessKeyId, string secretAccessKey, string endpoint)
        {
            this.endpoint = endpoint ?? "";
        }

        private static string Root =>
            Environment.GetEnvironmentVariable("OBS_LOCAL_ROOT") is string r && r.Length > 0
                ? r
                : Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "obs");

        private static string BucketFolder(string bucket)
        {
            if (string.IsNullOrEmpty(bucket)) throw new ObsException("InvalidBucketName", "The bucket name is empty.", HttpStatusCode.BadRequest);
            return Path.Combine(Root, bucket);
        }

        private static string ObjectFile(string bucket, string key)
        {
            if (string.IsNullOrEmpty(key)) throw new ObsException("InvalidArgument", "The object key is empty.", HttpStatusCode.BadRequest);
            var parts = key.Split('/').Where(p => p.Length > 0).ToArray();
            if (parts.Any(p => p == "." || p == ".."))
                throw new ObsException("InvalidArgument", "The object key is not valid: " + key, HttpStatusCode.BadRequest);
            return Path.Combine(new[] { BucketFolder(bucket) }.Concat(parts).ToArray());
        }

        private static string ETagOf(string file)
        {
            using (var md5 = MD5.Create())
            using (var s = File.OpenRead(file))
                return "\"" + BitConverter.ToString(md5.ComputeHash(s)).Replace("-", "").ToLowerInvariant() + "\"";
        }

        private string UrlOf(string bucket, string key) =>
            endpoint.Replace("https://", "https://" + bucket + ".") + "/" + key;

        public PutObjectResponse PutObject(PutObjectRequest request)
        {
            var target = ObjectFile(request.BucketName, request.ObjectKey);
            if (!File.Exists(request.FilePath))
                throw new ObsException("FileNotFound", "The file to upload does not exist: " + request.FilePath, HttpStatusCode.BadRequest);
            Directory.CreateDirectory(Path.GetDirectoryName(target));
            File.Copy(request.FilePath, target, true);
            return new PutObjectResponse
            {
                StatusCode = HttpStatusCode.OK,
                ETag = ETagOf(target),
                ObjectUrl = UrlOf(request.BucketName, request.ObjectKey),
            };
        }

        public GetObjectMetadataResponse GetObjectMetadata(GetObjectMetadataRequest request)
        {
            var file = ObjectFile(request.BucketName, request.ObjectKey);
            if (!File.Exists(file))
                throw new ObsException("NoSuchKey", "The object does not exist: " + request.ObjectKey, HttpStatusCode.NotFound);
            return new GetObjectMetadataResponse
            {
                StatusCode = HttpStatusCode.OK,
                ObjectKey = request.ObjectKey,
                ETag = ETagOf(file),
            };
        }

        public DeleteObjectResponse DeleteObject(DeleteObjectRequest request)
        {
            var file = ObjectFile(request.BucketName, request.ObjectKey);
            if (File.Exists(file)) File.Delete(file);
            return new DeleteObjectResponse { StatusCode = HttpStatusCode.NoContent };
        }

        public ListObjectsResponse ListObjects(ListObjectsRequest request)
        {
            var folder = BucketFolder(request.BucketName);
            var prefix = request.Prefix ?? "";
            var keys = (Directory.Exists(folder)
                    ? Directory.GetFiles(folder, "*", SearchOption.AllDirectories)
                    : new string[0])
                .Select(f => f.Substring(folder.Length).TrimStart(Path.DirectorySeparatorChar).Replace(Path.DirectorySeparatorChar, '/'))
                .Where(k => k.StartsWith(prefix, StringComparison.Ordinal))
                .Where(k => request.Marker == null || string.CompareOrdinal(k, request.Marker) > 0)
                .OrderBy(k => k, StringComparer.Ordinal)
                .ToList();
            int max = request.MaxKeys ?? 1000;
            var page = keys.Take(max).ToList();
            var response = new ListObjectsResponse
            {
                StatusCode = HttpStatusCode.OK,
                Prefix = request.Prefix,
                ObsObjects = page.Select(k =>
                {
                    var f = ObjectFile(request.BucketName, k);
                    return new ObsObject { ObjectKey = k, Size = new FileInfo(f).Length, ETag = ETagOf(f) };
                }).ToList(),
            };
            if (keys.Count > page.Count && page.Count > 0) response.NextMarker = page[page.Count - 1];
            return response;
        }
    }
}

namespace OBS.Model
{
    public class ObsWebServiceResponse
    {
        public HttpStatusCode StatusCode { get; set; }
    }

    public class PutObjectRequest
    {
        public string BucketName { get; set; }
        public string ObjectKey { get; set; }
        public string FilePath { get; set; }
    }

    public class PutObjectResponse : ObsWebServiceResponse
    {
        public string ETag { get; set; }
        public string ObjectUrl { get; set; }
    }

    public class GetObjectMetadataRequest
    {
        public string BucketName { get; set; }
        public string ObjectKey { get; set; }
    }

    public class GetObjectMetadataResponse : ObsWebServiceResponse
    {
        public string ObjectKey { get; set; }
        public string ETag { get; set; }
    }

    public class DeleteObjectRequest
    {
        public string BucketName { get; set; }
        public string ObjectKey { get; set; }
    }

    public class DeleteObjectResponse : ObsWebServiceResponse { }

    public class ListObjectsRequest
    {
        public string BucketName { get; set; }
        public string Prefix { get; set; }
        public string Marker { get; set; }
        public int? MaxKeys { get; set; }
    }

    public class ListObjectsResponse : ObsWebServiceResponse
    {
        public string Prefix { get; set; }
        public string NextMarker { get; set; }
        public List<ObsObject> ObsObjects { get; set; } = new List<ObsObject>();
    }

    public class ObsObject
    {
        public string ObjectKey { get; set; }
        public long Size { get; set; }
        public string ETag { get; set; }
    }
}

// The callers import these two namespaces and use nothing of them; a namespace needs a type to exist.
namespace OBS.Util
{
    public static class CommonUtil { }
}

namespace OBS.Internal.Log
{
    public static class LoggerMgr { }
}
