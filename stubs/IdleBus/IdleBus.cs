// Stands in for IdleBus (not served here): a keyed pool of disposable objects, each made by its
// factory on first Get and disposed once it has stood unused longer than the idle time.
using System;
using System.Collections.Concurrent;
using System.Threading;

public class IdleBus<T> : IDisposable where T : class, IDisposable
{
    class Item
    {
        public Func<T> Create;
        public Lazy<T> Value;
        public DateTime LastUse;
    }

    readonly ConcurrentDictionary<string, Item> _items = new ConcurrentDictionary<string, Item>();
    readonly TimeSpan _idle;
    readonly Timer _timer;

    public IdleBus() : this(TimeSpan.FromMinutes(20)) { }

    public IdleBus(TimeSpan idle)
    {
        _idle = idle;
        var period = TimeSpan.FromTicks(Math.Max(TimeSpan.FromSeconds(1).Ticks, Math.Min(idle.Ticks / 2, TimeSpan.FromMinutes(1).Ticks)));
        _timer = new Timer(_ => Sweep(), null, period, period);
    }

    /// <summary>Number of keys whose object has been made and is alive.</summary>
    public int UsageQuantity
    {
        get { var n = 0; foreach (var i in _items.Values) if (i.Value.IsValueCreated) n++; return n; }
    }

    public bool Exists(string key) => _items.ContainsKey(key);

    public bool TryRegister(string key, Func<T> create) =>
        _items.TryAdd(key, new Item { Create = create, Value = new Lazy<T>(create), LastUse = DateTime.Now });

    public IdleBus<T> Register(string key, Func<T> create)
    {
        if (!TryRegister(key, create)) throw new ArgumentException($"IdleBus: key {key} is registered already");
        return this;
    }

    public T Get(string key)
    {
        if (!_items.TryGetValue(key, out var item)) throw new ArgumentException($"IdleBus: key {key} is not registered");
        item.LastUse = DateTime.Now;
        return item.Value.Value;
    }

    public bool TryRemove(string key, bool now = false)
    {
        if (!_items.TryRemove(key, out var item)) return false;
        if (item.Value.IsValueCreated) item.Value.Value.Dispose();
        return true;
    }

    void Sweep()
    {
        foreach (var kv in _items)
        {
            var item = kv.Value;
            if (!item.Value.IsValueCreated || DateTime.Now - item.LastUse < _idle) continue;
            var old = item.Value;
            item.Value = new Lazy<T>(item.Create);
            try { old.Value.Dispose(); } catch { }
        }
    }

    public void Dispose()
    {
        _timer.Dispose();
        foreach (var key in _items.Keys) TryRemove(key);
    }
}
