/*
 * Records one stored object file. It holds a database-generated ID, creation time, ETag, version
 * ID, object URL, a type enum saved as text, extension, object name and file name. Every setter
 * stores a value and calls OnPropertyChanged with the matching PropertyCache entry only when the
 * value differs from the stored one. Strings are compared ordinally, so a change in case alone
 * counts as a change.
 */
using FreeSql.DataAnnotations;
using DORVOLIO.Models.Dto;
using DORVOLIO.EnumsRes;
using System.Diagnostics;

namespace DORVOLIO.Models
{
    public class ObsFile : DataTableBase
    {
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int _ID;
        /// <summary>
        /// IsIdentity makes FreeSql treat ID as an auto-increment column that the database fills on
        /// insert.
        /// </summary>
        [Column(IsIdentity = true)]
        public int ID
        {
            get { return _ID; }
            set
            {
                if (_ID == value) return;
                _ID = value;
                OnPropertyChanged(PropertyCache.ID);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.DateTime _CreateTime;
        public System.DateTime CreateTime
        {
            get { return _CreateTime; }
            set
            {
                // Equality compares ticks and ignores Kind. A CreateTime with the same ticks but a
                // different Kind is not stored and raises nothing.
                if (System.DateTime.Equals(_CreateTime, value)) return;
                _CreateTime = value;
                OnPropertyChanged(PropertyCache.CreateTime);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _ETag;
        public string ETag
        {
            get { return _ETag; }
            set
            {
                // The ETag comparison is ordinal. An ETag that differs only in case or in
                // surrounding quotes counts as a change and is stored.
                if (string.Equals(_ETag, value, System.StringComparison.Ordinal)) return;
                _ETag = value;
                OnPropertyChanged(PropertyCache.ETag);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _VersionId;
        public string VersionId
        {
            get { return _VersionId; }
            set
            {
                if (string.Equals(_VersionId, value, System.StringComparison.Ordinal)) return;
                _VersionId = value;
                OnPropertyChanged(PropertyCache.VersionId);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _ObjectUrl;
        public string ObjectUrl
        {
            get { return _ObjectUrl; }
            set
            {
                if (string.Equals(_ObjectUrl, value, System.StringComparison.Ordinal)) return;
                _ObjectUrl = value;
                OnPropertyChanged(PropertyCache.ObjectUrl);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private enumObsFile _Type;
        /// <summary>
        /// MapType string stores the enum by member name rather than by number. Reordering
        /// enumObsFile leaves saved rows readable, but renaming a member breaks reading rows saved
        /// under the old name.
        /// </summary>
        [Column(MapType = typeof(string))]
        public enumObsFile Type
        {
            get { return _Type; }
            set
            {
                if (_Type == value) return;
                _Type = value;
                OnPropertyChanged(PropertyCache.Type);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _Extension;
        public string Extension
        {
            get { return _Extension; }
            set
            {
                // The extension is stored exactly as given. With the ordinal comparison, ".JPG"
                // and ".jpg" count as different values.
                if (string.Equals(_Extension, value, System.StringComparison.Ordinal)) return;
                _Extension = value;
                OnPropertyChanged(PropertyCache.Extension);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _ObsName;
        public string ObsName
        {
            get { return _ObsName; }
            set
            {
                if (string.Equals(_ObsName, value, System.StringComparison.Ordinal)) return;
                _ObsName = value;
                OnPropertyChanged(PropertyCache.ObsName);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _FileName;
        public string FileName
        {
            get { return _FileName; }
            set
            {
                if (string.Equals(_FileName, value, System.StringComparison.Ordinal)) return;
                _FileName = value;
                OnPropertyChanged(PropertyCache.FileName);
            }
        }

    }
}
