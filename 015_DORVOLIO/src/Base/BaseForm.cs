/*
 * Holds a form's title, status and busy flag as bindable properties that share one
 * change-notification event.
 */
using PropertyChanged;
using System.ComponentModel;
namespace DORVOLIO.Base
{
    public class BaseForm : INotifyPropertyChanged
    {
        #region Properties
        [DisplayName("标题")]
        public string Title { get; set; }

        [DisplayName("状态")]
        public string Status { get; set; }

        [DisplayName("IsBusy")]
        public bool IsBusy { get; set; }
        #endregion

        /// <summary>
        /// No setter here raises this event, so change notifications depend on the imported
        /// PropertyChanged weaver adding them.
        /// </summary>
        public event PropertyChangedEventHandler PropertyChanged;
    }
}
