/*
 * Wraps an OBS client bound to a bucket and a subfolder. Init stores the keys, bucket and
 * subfolder and creates the client that every service call uses, so it must run first. Uploads
 * build object keys from the subfolder and a local file name. They return a BaseResponse whose
 * message holds the object URL with the quote-free ETag as its query, and they can delete the
 * local file afterwards; one overload also zips the files and records the package in the database.
 * Listing, metadata and delete use the same fields. UploadPhoto converts a folder tree of images
 * to JPEG, uploads them and moves them aside.
 */
using System;
using System.IO;
using System.Net;
using System.Threading.Tasks;
using System.Collections.Generic;
using System.Linq;
using OBS;
using OBS.Model;
using Force.DeepCloner;

using DORVOLIO.Extensions;
using DORVOLIO.EnumsRes;
using DORVOLIO.Models;
using DORVOLIO.Data;
using OBS.Internal.Log;
using DORVOLIO.Data.Map;
using EngineCore;
using DORVOLIO.Localization.Models;
using System.ComponentModel;
using System.Net.Http;
using FreeSql;
using DORVOLIO.Localization.Services;
using DORVOLIO.Localization.Letter;
using OBS.Util;
using System.IO.Compression;
using DORVOLIO.Extensions.Text;
using SixLabors.ImageSharp;

namespace DORVOLIO.Service
{
    /// <summary>
    /// 仅仅显示必要的代码
    /// </summary>
    public class HuaweiObsPureServices
    {
        /// <summary>
        /// Assigned only in Init; each OBS call below goes through it.
        /// </summary>
        ObsClient client;
        ObsConfig config;
        /// <summary>
        /// Database handle that the zipped upload uses to record the package as an ObsFile row.
        /// </summary>
        IFreeSql fsql;

        #region 用户自定义变量
        /// <summary>
        /// 终端节点
        /// </summary>
        public string endpoint = "https://obs.eu-west-101.myhuaweicloud.eu";
        /// <summary>
        /// 访问键
        /// </summary>
        public string AK = "";
        /// <summary>
        /// 密钥
        /// </summary>
        public string SK = "";
        /// <summary>
        /// 存储桶
        /// </summary>
        [DisplayName("存储桶")]
        public string bucketName { get; set; } = "app";
        /// <summary>
        /// 子文件夹
        /// </summary>
        [DisplayName("子文件夹")]
        public string bucketSubName { get; set; } = "tool";

        public int PageIndex;

        /// <summary>
        /// 每页大小
        /// </summary>
        public int PageSize = 20;
        /// <summary>
        /// When true, PutObject logs each upload's status and URL; UploadPhoto switches it off for
        /// its run. The other methods log regardless of it.
        /// </summary>
        public bool debug = true;
        #endregion

        #region 构造函数
        /// <summary>
        /// 依赖注入清空构造函数
        /// </summary>

        public HuaweiObsPureServices()
        {

        }
        #endregion

        #region 操作桶

        /// <summary>
        /// Null arguments keep the current field values, and the subfolder falls back to "tool"
        /// when both the argument and the field are null; empty strings are taken as given. A new
        /// client is built from AK, SK and the endpoint field, so set endpoint before calling. It
        /// reports Success with code 100 every time.
        /// </summary>
        public BaseResponse Init(string _AK, string _SK, string _bucketName, string _bucketSubName)
        {
            BaseResponse result = new BaseResponse();
            bucketSubName = _bucketSubName ?? bucketSubName ?? "tool";
            AK = _AK ?? AK;
            SK = _SK ?? SK;
            bucketName = _bucketName ?? bucketName;
            client = new ObsClient(AK, SK, endpoint);

            result.code = 100;
            result.Success = true;
            return result;
        }

        /// <summary>
        /// 批量上传
        /// </summary>
        /// <param name="files">本地文件</param>
        /// <param name="deleteAfter">上传后删除</param>
        /// <returns></returns>
        public BaseResponse PutObjects(List<string> files, bool deleteAfter = false)
        {
            var result = new BaseResponse();
            // A null or empty list returns at once with code 404 and Success left false.
            if (files == null || files.Count == 0)
            {
                result.code = (int)HttpStatusCode.NotFound;
                result.message = $"没有文件";
                return result;
            }

            try
            {
                // Each file goes to subfolder/file name. Message and ETag are overwritten per
                // file, so on return they describe the last upload. An exception stops the loop
                // with the earlier files already uploaded (and already deleted when deleteAfter is
                // set) and Success still false.
                foreach (var fileName in files)
                {
                    //桶后面的子目录
                    string objectName = bucketSubName + '/' + Path.GetFileName(fileName);
                    // With an empty subfolder the key would start with '/', e.g. "/a.jpg";
                    // trimming gives "a.jpg".
                    objectName = objectName.TrimStart('/');
                    var request = new PutObjectRequest
                    {
                        BucketName = bucketName,
                        //上传到桶前缀
                        ObjectKey = objectName,
                        FilePath = fileName,
                    };
                    var response = client.PutObject(request);
                    result.message = $"{response.ObjectUrl}?{response.ETag.ToString().Trim('"')}";//如果是缓存图片的话这样
                    result.ETag = response.ETag.ToString().Trim('"');
                    Console.WriteLine("PutObject {0} response: {1}", objectName, response.StatusCode);
                    // The local file is removed only after PutObject returned without throwing.
                    if (deleteAfter)
                    {
                        File.Delete(fileName);
                    }

                }
                result.Success = true;
                Console.WriteLine($"PutObjects: {result.message}");
            }
            catch (ObsException ex)
            {
                Console.WriteLine("Exception errorcode: {0}, when put object.", ex.ErrorCode);
                Console.WriteLine("Exception errormessage: {0}", ex.ErrorMessage);
                result.message = ex.ErrorMessage;
            }
            catch (Exception ex)
            {
                Console.WriteLine("Exception: {0}", ex.Message);
                result.message = ex.Message;
            }
            return result;
        }
        /// <summary>
        /// 上传单个文件
        /// </summary>
        /// <param name="filePath">本地路径</param>
        /// <param name="deleteAfter">上传后删除</param>
        /// <param name="subPath">额外子路径</param>
        /// <returns></returns>
        public BaseResponse PutObject(string filePath, bool deleteAfter = false, string subPath = null)
        {
            var result = new BaseResponse();
            if (filePath == null)
            {
                result.code = (int)HttpStatusCode.NotFound;
                result.message = $"没有文件";
                return result;
            }

            try
            {
                // Key is subfolder/file name, or subfolder/subPath/file name when subPath has
                // text. For example, tool and p1 with C:\x\a.jpg give tool/p1/a.jpg; only the
                // file-name part of filePath is kept.
                string objectName = string.IsNullOrWhiteSpace(subPath) ? (bucketSubName + '/' + Path.GetFileName(filePath)) : bucketSubName + '/' + subPath + '/' + Path.GetFileName(filePath);
                objectName = objectName.TrimStart('/');

                var request = new PutObjectRequest
                {
                    BucketName = bucketName,
                    //上传到桶前缀
                    ObjectKey = objectName,
                    FilePath = filePath,
                };
                var response = client.PutObject(request);
                result.message = $"{response.ObjectUrl}?{response.ETag.ToString().Trim('"')}";//如果是缓存图片的话这样
                result.ETag = response.ETag.ToString().Trim('"');
                // Tag carries the final object key, so callers can see where the file landed.
                result.Tag = objectName;
                if (debug)
                {
                    Console.WriteLine("PutObject {0} response: {1}", objectName, response.StatusCode);
                }
                if (deleteAfter)
                {
                    File.Delete(filePath);
                }
                // Success is set only after both the upload and the optional deletion finished.
                result.Success = true;
                if (debug)
                {
                    Console.WriteLine($"PutObjects: {result.message}");
                }
            }
            catch (ObsException ex)
            {
                Console.WriteLine("Exception errorcode: {0}, when put object.", ex.ErrorCode);
                Console.WriteLine("Exception errormessage: {0}", ex.ErrorMessage);
                result.message = ex.ErrorMessage;
            }
            catch (Exception ex)
            {
                Console.WriteLine("Exception: {0}", ex.Message);
                result.message = ex.Message;
            }
            return result;
        }
        /// <summary>
        /// 获取订单子文件夹清单
        /// </summary>
        /// <param name="_bucketSubName">覆盖下载目录</param>
        /// <param name="Marker"></param>
        /// <returns></returns>
        public ObjectListResponse ListObjects(string _bucketSubName = null, string Marker = null)
        {
            var result = new ObjectListResponse();
            // Only ObsException is caught here; any other exception reaches the caller.
            try
            {
                // On the first page (no Marker) one extra key is requested, e.g. 21 for PageSize
                // 20; with a Marker exactly PageSize keys are requested. A non-null _bucketSubName
                // replaces the configured subfolder as the prefix for this call only.
                ListObjectsResponse response = client.ListObjects(new ListObjectsRequest
                {
                    BucketName = bucketName,
                    Marker = Marker,
                    Prefix = _bucketSubName ?? bucketSubName,//桶前缀，用于筛选桶根目录下的文件
                    MaxKeys = Marker == null ? (PageSize + 1) : PageSize//如果用了marker,那就不增加一页
                });
                // A non-OK status returns code 404 with Success false and no data.
                if (response.StatusCode != HttpStatusCode.OK)
                {
                    result.code = (int)HttpStatusCode.NotFound;
                    result.message = $"没有文件";
                    return result;
                }
                result.Endpoint = this.endpoint.Replace("https://", "https://" + this.bucketName + ".") + "/";
                result.Prefix = response.Prefix;
                result.NextMarker = response.NextMarker;
                // Keeps keys that start with the prefix, sorts them by key and strips the quotes
                // from each ETag. NextMarker above is handed back so the caller can ask for the
                // following page.
                result.datas = response.ObsObjects
                    .Where(a => a.ObjectKey.StartsWith(_bucketSubName ?? bucketSubName))
                    .OrderBy(a => a.ObjectKey)
                    .Select(a => new OBSObj()
                    {
                        Name = a.ObjectKey,
                        Size = a.Size,
                        ETag = a.ETag.ToString().Trim('"')
                    }).ToList();


                result.Success = true;
            }
            catch (ObsException ex)
            {
                result.message = ex.Message;
                Console.WriteLine("Exception errorcode: {0}, when get object metadata.", ex.ErrorCode);
                Console.WriteLine("Exception errormessage: {0}", ex.ErrorMessage);
            }
            return result;
        }

        /// <summary>
        /// 获取元数据中的图片，否则给默认图
        /// </summary>
        /// <param name="objectName">元数据名，如果为空就查找默认地址</param>
        /// <param name="defaultUrl">不存在则返回</param>
        /// <param name="timestamp">时间戳</param>
        /// <param name="checkObjectMetadata">检查对象有没有元数据</param>
        /// <returns></returns>
        public string GetOrDefault(string objectName, string defaultUrl, string timestamp, bool checkObjectMetadata = false)
        {
            // There are three cases. A name without checking builds a URL directly, with the
            // timestamp as its query and no service call. An empty or null name returns
            // defaultUrl. A name with checking asks the service and falls back to defaultUrl when
            // that lookup fails.
            if (!checkObjectMetadata && !string.IsNullOrEmpty(objectName))
            {
                return "https://media.obs.example/" + objectName + "?" + timestamp;
            }
            else if (string.IsNullOrEmpty(objectName))
            {
                return defaultUrl;
            }
            else
            {
                // The string overload keeps only the file-name part of objectName and looks it up
                // under the configured subfolder.
                var head = GetObjectMetadata(objectName);
                if (head.Success)
                {
                    return head.message;
                }
                else
                {
                    return defaultUrl;
                }
            }

        }

        /// <summary>
        /// 获取对象的属性
        /// </summary>
        /// <param name="objectName"></param>
        /// <returns></returns>
        public BaseResponse GetObjectMetadata(string objectName)
        {
            BaseResponse result = new BaseResponse();

            try
            {
                // With an empty subfolder the name is used whole; otherwise only its file name
                // goes under the subfolder, e.g. tool and x/y/a.jpg give tool/a.jpg. A null
                // subfolder yields "/a.jpg", which the next line trims to "a.jpg".
                string objectKeyfull = bucketSubName == "" ? objectName : bucketSubName + '/' + Path.GetFileName(objectName);
                objectKeyfull = objectKeyfull.TrimStart('/');


                var request = new GetObjectMetadataRequest
                {
                    BucketName = bucketName,
                    ObjectKey = objectKeyfull,
                };
                var response = client.GetObjectMetadata(request);
                // Success is set right after the call returns, so on ObsException it stays false
                // and the message holds the exception text.
                result.Success = true;
                result.ETag = response.ETag.ToString().Trim('"');
                // The message is the object's public URL with its ETag as the query string.
                result.message = this.endpoint.Replace("https://", "https://" + this.bucketName + ".") + "/" + response.ObjectKey + "?" + response.ETag.ToString().Trim('"');
                Console.WriteLine("Get object metadata response: {0}", response.StatusCode);

            }
            catch (ObsException ex)
            {
                result.message = ex.Message;
                Console.WriteLine("Exception errorcode: {0}, when get object metadata.", ex.ErrorCode);
                Console.WriteLine("Exception errormessage: {0}", ex.ErrorMessage);
            }
            return result;
        }
        /// <summary>
        /// 删除
        /// </summary>
        /// <param name="filePath">本地文件路径</param>
        /// <returns></returns>
        public BaseResponse DeleteObject(string filePath, string subPath = null)
        {
            var result = new BaseResponse();
            if (filePath == null)
            {
                result.code = (int)HttpStatusCode.NotFound;
                result.message = $"没有文件";
                return result;
            }

            try
            {
                // Builds the key exactly as PutObject does, so the same filePath and subPath
                // target the object that upload created.
                string objectName = string.IsNullOrWhiteSpace(subPath) ? (bucketSubName + '/' + Path.GetFileName(filePath)) : bucketSubName + '/' + subPath + '/' + Path.GetFileName(filePath);
                objectName = objectName.TrimStart('/');
                var request = new DeleteObjectRequest
                {
                    BucketName = bucketName,
                    ObjectKey = objectName
                };

                var response = client.DeleteObject(request);
                // The message holds only the status code text.
                result.message = $"{response.StatusCode}";
                result.Success = true;
                Console.WriteLine("Deleted object response: {0}", response.StatusCode);

            }
            catch (ObsException ex)
            {
                Console.WriteLine("Exception errorcode: {0}, when delete object.", ex.ErrorCode);
                Console.WriteLine("Exception errormessage: {0}", ex.ErrorMessage);
                result.message = ex.ErrorMessage;
            }
            catch (Exception ex)
            {
                Console.WriteLine("Exception: {0}", ex.Message);
                result.message = ex.Message;
            }
            return result;
        }


        /// <summary>
        /// 批量上传 压缩到一个包里
        /// </summary>
        /// <param name="files">本地文件</param>
        /// <param name="deleteAfter">上传后删除</param>
        /// <returns></returns>
        public BaseResponse PutObjects(List<string> files, string FileName, bool deleteAfter = false)
        {
            var result = new BaseResponse();
            if (files == null || files.Count == 0)
            {
                result.code = (int)HttpStatusCode.NotFound;
                result.message = $"没有文件";
                return result;
            }
            // The zip is named FileName.zip in the temp folder. ZipArchiveMode.Create opens it as
            // a new file, so a leftover file of that name throws into the general catch, and
            // finally then removes it.
            string tempZipFilePath = System.IO.Path.Combine(System.IO.Path.GetTempPath(), FileName + ".zip");
            // Ends up holding the ETag of the last uploaded file, which is the zip because its
            // path is appended to the list last.
            string ETag = "";
            try
            {
                //创建一个zip包在临时目录中
                using (ZipArchive archive = ZipFile.Open(tempZipFilePath, ZipArchiveMode.Create))
                {
                    foreach (var filePath in files)
                    {
                        // Paths that do not exist are left out of the archive. Entries are named
                        // by file name only, so two paths with the same name give two entries of
                        // that name.
                        if (File.Exists(filePath))
                        {
                            archive.CreateEntryFromFile(filePath, Path.GetFileName(filePath));
                        }
                    }
                }
                //添加到当前文件名
                files.Add(tempZipFilePath);
                // Uploads every original file and then the zip; the caller's list itself now also
                // holds the zip path.
                foreach (var fileName in files)
                {
                    //桶后面的子目录
                    string objectName = bucketSubName + "_" + FileName + Path.GetExtension(fileName);
                    // Each key is subfolder_FileName plus the file's own extension: tool, 42 and
                    // a.pdf give tool_42.pdf, and the zip gives tool_42.zip. Keys therefore differ
                    // between files only by extension.
                    objectName = objectName.TrimStart('/');
                    var request = new PutObjectRequest
                    {
                        BucketName = bucketName,
                        //上传到桶前缀
                        ObjectKey = objectName,
                        FilePath = fileName,
                    };
                    var response = client.PutObject(request);

                    ETag = response.ETag.ToString().Trim('"');
                    result.ETag = response.ETag.ToString().Trim('"');

                    Console.WriteLine("PutObject {0} response: {1}", objectName, response.StatusCode);
                    // With deleteAfter, the originals and the zip are each deleted right after
                    // their own upload.
                    if (deleteAfter)
                    {
                        File.Delete(fileName);
                    }

                }

                //保存新的

                string objectNameSave = bucketSubName + "_" + FileName + ".zip";
                // Records the package with the zip's ETag, the key stem without extension, the
                // .zip extension and the local creation time.
                fsql.Insert<ObsFile>(new ObsFile()
                {
                    ETag = ETag,
                    ObsName = bucketSubName + "_" + FileName,
                    FileName = FileName,
                    Type = enumObsFile.Order,
                    Extension = ".zip",
                    CreateTime = DateTime.Now,
                }).ExecuteAffrows();


                result.Success = true;
                result.message = $"https://{bucketName}.{TrimStart(endpoint, "https://")}/{objectNameSave}";
                Console.WriteLine($"PutObjects: {result.message}");
            }
            catch (ObsException ex)
            {
                Console.WriteLine("Exception errorcode: {0}, when put object.", ex.ErrorCode);
                Console.WriteLine("Exception errormessage: {0}", ex.ErrorMessage);
                result.message = ex.ErrorMessage;
            }
            catch (Exception ex)
            {
                Console.WriteLine("Exception: {0}", ex.Message);
                result.message = ex.Message;
            }
            finally
            {
                //删除
                if (File.Exists(tempZipFilePath))
                {
                    File.Delete(tempZipFilePath);
                }
            }
            return result;
        }

        private static string TrimStart(string target, string prefix)
        {
            if (target.StartsWith(prefix))
            {
                return target.Substring(prefix.Length);
            }
            return target;
        }

        /// <summary>
        /// When request is null, one is built from the bucket and objectName as given, without the
        /// subfolder that the string overload adds. It returns null on ObsException, so callers
        /// must check the result; other exceptions propagate.
        /// </summary>
        public GetObjectMetadataResponse GetObjectMetadata(GetObjectMetadataRequest request = null, string objectName = null)
        {
            try
            {
                if (request == null)
                    request = new GetObjectMetadataRequest
                    {
                        BucketName = this.bucketName,
                        ObjectKey = objectName,
                    };
                var response = client.GetObjectMetadata(request);
                Console.WriteLine("Get object metadata response: {0}", response.StatusCode);
                return response;
            }
            catch (ObsException ex)
            {
                Console.WriteLine("Exception errorcode: {0}, when get object metadata.", ex.ErrorCode);
                Console.WriteLine("Exception errormessage: {0}", ex.ErrorMessage);
            }
            return null;
        }
        /// <summary>
        /// Semicolon-separated list of accepted image extensions, written without dots.
        /// </summary>
        public static string ValidAvatarFormat = "jpg;png;bmp;gif;jpeg;jfif;tiff;tga;webp;pbm;";
        /// <summary>
        /// 验证上传的文件类型
        /// </summary>
        /// <param name="format"></param>
        /// <returns></returns>
        public static bool CheckValidAvatarFormat(string format)
        {
            // Matches by case-insensitive substring, so ".PNG" passes through "png", while the ""
            // that a name without an extension gives fails. format must not be null.
            if (ValidAvatarFormat.Split(new[] { ';' }, StringSplitOptions.RemoveEmptyEntries).Any(f => format.IndexOf(f, StringComparison.OrdinalIgnoreCase) >= 0))
            {
                return true;
            }
            return false;
        }
        /// <summary>
        /// 按照目录上传图片，从目录对于
        /// </summary>
        /// <returns></returns>
        public async Task UploadPhoto()

        {
            // The debug flag is switched off for the batch so that the per-file PutObject logging
            // stays quiet; finally restores it even when an exception escapes.
            bool _debug = this.debug;
            this.debug = false;
            try
            {
            string UserPath = ("UserA");
            string sourceDirectory = @"C:\Users\user\Desktop\Fotos P.promo\SortedFiles";//单阶段源目录
            string targetDirectory = @"C:\Users\user\Desktop\Fotos P.promo\done";//单阶段目标目录
            Directory.CreateDirectory(targetDirectory);
            // 获取所有待转换文件
            var dirs = Directory.GetDirectories(sourceDirectory).OrderBy(a => a.Length).ThenBy(a => a);
            foreach (var dir in dirs)
            {
                Console.WriteLine("目录:" + dir);
                // Takes the last path segment as the subfolder name and mirrors it under the
                // target directory.
                int lastIndex = dir.LastIndexOf(Path.DirectorySeparatorChar); // 找到最后一个目录分隔符的索引
                string subFolderName = dir.Substring(lastIndex + 1); // 提取子文件夹名称
                string subFolderPath = Path.Combine(targetDirectory, subFolderName);
                Directory.CreateDirectory(subFolderPath);
                // The upload counter restarts for each subfolder, and progress is printed after
                // every 100 successful uploads.
                int count = 0;
                var files = Directory.GetFiles(dir);
                if (files.Length != 0)
                {
                    foreach (var file in files)
                    {

                        string format = Path.GetExtension(file);

                        if (CheckValidAvatarFormat(format))
                        {

                            try { 
                            // Each accepted file ends up as name.jpg inside its source subfolder,
                            // e.g. a.png becomes a.jpg.
                            string fileName = Path.GetFileNameWithoutExtension(file) + ".jpg";
                            string filePath = Path.Combine(dir, fileName);
                            // The comparison is exact, so ".JPG" and ".jpeg" files also go through
                            // conversion.
                            if (format != ".jpg")
                            {
                                // The original is first moved to its name with "." plus the
                                // extension appended (a.png becomes a.png..png) and loaded from
                                // there. It is then saved as JPEG at filePath, and the moved copy
                                // is deleted.
                                file.Move(file + "." + format, true);
                                using (Image image = SixLabors.ImageSharp.Image.Load(file + "." + format))
                                {
                                    // 转换图片格式并保存到目标目录
                                    image.Save(filePath, new SixLabors.ImageSharp.Formats.Jpeg.JpegEncoder());
                                }
                                File.Delete(file + "." + format);
                            }
                            // Uploads under the configured subfolder, using the JPEG's file name.
                            BaseResponse ret = PutObject(filePath);
                            if (ret.Success)
                            {
                                count++;
                                if (count % 100 == 0)
                                {
                                    Console.WriteLine($"已上传 {count} 个文件");
                                }
                                string destinationPath = Path.Combine(subFolderPath, fileName);
                                // Only files that uploaded successfully move to the done folder;
                                // the others stay in the source subfolder.
                                filePath.Move(destinationPath, true);

                            }
                            }
                            catch (Exception ex)
                            {
                                // An error on one file is logged, and the loop goes on with the
                                // next file.
                                Console.WriteLine("错误 " + ex.Message);
                                continue;
                            }
                        }
                        else
                        {
                            Console.WriteLine("文件格式不正确 " + format);
                            continue;
                        }

                    }
                    Console.WriteLine("文件移动完成！");
                }
                else if (!Directory.EnumerateFileSystemEntries(dir).Any())
                {
                    // A subfolder with no files and no subfolders is removed from the source.
                    Directory.Delete(dir);
                }

            }
            }
            finally
            {
                this.debug = _debug;
            }


        }
        #endregion
    }
}
