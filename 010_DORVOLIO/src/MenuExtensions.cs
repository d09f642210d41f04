using System;
using System.Windows.Forms;
using System.Threading;
using System.Threading.Tasks;

namespace DORVOLIO
{
    /// <summary>
    /// Helpers that run work on the UI thread and add items to menu drop-downs.
    /// </summary>
    public static class MenuExtensions
    {
        /// <summary>
        /// Runs the action synchronously, either on the form's UI thread or inline when already on
        /// it, so the caller blocks the same way in both cases.
        /// </summary>
        public static void InvokeAuto(this Form f, Action onAction)
        {
            if (f.InvokeRequired)
            {
                f.Invoke(onAction);
            }
            else
            {
                onAction();
            }
        }
        public static void InvokeAuto(this Control f, Action onAction)
        {
            if (f.InvokeRequired)
            {
                f.Invoke(onAction);
            }
            else
            {
                onAction();
            }
        }
        /// <summary>
        /// The item has no handle of its own, so the check goes through the strip that hosts it.
        /// The item must already sit on a strip, because GetCurrentParent is used here without a
        /// null check.
        /// </summary>
        public static void InvokeAuto(this ToolStripMenuItem f, Action onAction)
        {
            if (f.GetCurrentParent().InvokeRequired)
            {
                f.GetCurrentParent().Invoke(onAction);
            }
            else
            {
                onAction();
            }
        }


        /// <summary>
        /// Call this from the UI thread: the context is captured on entry and onActionUI is posted
        /// back to it after onAction finishes on a pool thread.
        /// </summary>
        public static async Task InvokeAutoAsync(Action onAction, Action onActionUI)
        {

            // This is read before Task.Run, because a thread-pool thread has no UI context of its
            // own.
            var context = SynchronizationContext.Current;

            await Task.Run(() =>
            {

                // 执行耗时操作...
                onAction();
                // Post only queues the callback, so the returned task can complete before
                // onActionUI has run. If onAction throws, nothing is posted and the task faults.
                context.Post(_ =>
                {
                    onActionUI();
                }, null);

            });

        }
        static async Task UpdateUILabelAsync()
        {
            await Task.Delay(1000);
        }
        public static void AddMenuSeparator(this ToolStripMenuItem f)
        {
            f.DropDownItems.Add(new ToolStripSeparator());
        }
        /// <summary>
        /// If the hosting strip belongs to another thread, the method calls itself again through
        /// Invoke so that all changes happen on the UI thread. An item that is not on a strip yet
        /// is changed on the calling thread.
        /// </summary>
        public static void AddMenuAndHandler(this ToolStripMenuItem f, ToolStripMenuItem s, EventHandler eventHandler = null, int index = -1, Action<ToolStripMenuItem> menuClick = null)
        {

            if (f.GetCurrentParent() != null && f.GetCurrentParent().InvokeRequired)
            {
                f.GetCurrentParent().Invoke(new Action(() => { AddMenuAndHandler(f, s, eventHandler, index, menuClick); }));
            }
            else
            {
                // An index of -1 appends the item; any other value goes to Insert and must be
                // within 0..Count.
                if (index == -1)
                {
                    f.DropDownItems.Add(s);
                }
                else
                {
                    f.DropDownItems.Insert(index, s);
                }
                if (eventHandler != null)
                {
                    s.Click += eventHandler;
                }
                // menuClick is a set-up callback that runs once after the item is attached. It is
                // not a click handler.
                if (menuClick != null)
                {
                    menuClick(s);
                }
            }
        }
        /// <summary>
        /// The name is "btn" + formname, and the text comes from FormExtensions.GetTitle.
        /// </summary>
        public static void AddMenuFromNameAndHandler(this ToolStripMenuItem f, string formname, EventHandler eventHandler = null, int index = -1, Action<ToolStripMenuItem> menuClick = null) => f.AddMenuAndHandler("btn" + formname, FormExtensions.GetTitle(formname), eventHandler, index, menuClick);
        /// <summary>
        /// This overload never switches to the UI thread, so call it on the thread that owns the
        /// menu.
        /// </summary>
        public static void AddMenuAndHandler(this ToolStripMenuItem f, string name, string title, EventHandler eventHandler = null, int index = -1, Action<ToolStripMenuItem> menuClick = null)
        {
            var ToolStripMenuItem = new ToolStripMenuItem()
            {
                Name = name,
                Text = title
            };
            if (index == -1)
            {
                f.DropDownItems.Add(ToolStripMenuItem);
            }
            else
            {
                f.DropDownItems.Insert(index, ToolStripMenuItem);
            }
            if (eventHandler != null)
            {
                ToolStripMenuItem.Click += eventHandler;
            }
            if (menuClick != null)
            {
                menuClick(ToolStripMenuItem);
            }
        }
    }
}
