using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using Microsoft.Extensions.Logging;

/// <summary>
/// What the program's list services share (the sync services of 022, the cash machine's service of 006): a title,
/// the busy flag and progress, one page of items of T and the store they come from.
/// </summary>
public partial class BaseService<T> : INotifyPropertyChanged
{
    public event PropertyChangedEventHandler PropertyChanged;

    public string Title { get; set; }
    public bool IsBusy { get; set; }
    public double Syncprogress { get; set; }
    public string SyncInfo { get; set; }

    public long 记录数量;
    public int 页码 = 1;
    public List<T> _itemList = new List<T>();
    public ObservableCollection<T> ItemListOb { get; set; } = new ObservableCollection<T>();

    public GlobalValue 公共;
    public IDBConnector 连接;
    public UserAuthority userAuthority;
    public AppSetting appSetting;
    public IdleBus<IFreeSql> ib;
    public ILogger<T> Logger;
    public Connector _connector;
    public POSLogService _log;

    /// <summary>The store of this shop (公共.appSetting.DSID), from the Connector's pool.</summary>
    public IFreeSql Fsql => _connector?.ib连接数据(公共?.appSetting?.DSID);

    /// <summary>Fills the list with one page of items; a service gives its own query.</summary>
    public virtual void 自定义查询(BindingList<T> itemList)
    {
    }
}
