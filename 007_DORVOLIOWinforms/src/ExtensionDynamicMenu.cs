/*
 * Extension helpers that run UI work on the thread that owns a form, control or menu, and that
 * append or insert items into drop-down menus. The InvokeAuto overloads call Invoke only when
 * InvokeRequired, so the action runs synchronously either way; the menu overload asks the item's
 * current parent strip. InvokeAutoAsync splits work into a thread-pool part and a posted UI part.
 * The AddMenu helpers share one pattern: place the item by index, attach the Click handler, then
 * pass the item to an optional callback for further setup.
 */
using System;
using System.Threading;
using System.Threading.Tasks;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public static class MenuExtensions
    {
        public static void InvokeAuto(this Form f, Action onAction)
        {
            if (f.InvokeRequired)
            {
                // Invoke blocks the caller until the action has finished on the form's thread.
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

        public static void InvokeAuto(this ToolStripMenuItem f, Action onAction)
        {
            // The strip currently showing the item decides the thread, because a ToolStripMenuItem
            // is not a Control and has no InvokeRequired of its own.
            var parent = f.GetCurrentParent();
            if (parent.InvokeRequired)
            {
                parent.Invoke(onAction);
            }
            else
            {
                onAction();
            }
        }

        /// <summary>
        /// Using async/await method
        /// </summary>
        public static async Task InvokeAutoAsync(Action onAction, Action onActionUI)
        {
            // The context is captured on the calling thread before Task.Run, so a call made from
            // the UI thread posts onActionUI back to that thread. Post does not wait, so the
            // returned task can complete before onActionUI has run.
            var context = SynchronizationContext.Current; // 保存UI上下文

            await Task.Run(() =>
            {
                // 执行后台操作
                onAction();
                // 通过上下文安全更新UI
                context.Post(_ => onActionUI(), null);
            });
        }

        private static async Task UpdateUILabelAsync()
        {
            await Task.Delay(1000); // 模拟后台操作
        }

        public static void AddMenuSeparator(this ToolStripMenuItem f)
        {
            f.DropDownItems.Add(new ToolStripSeparator());
        }

        public static void AddMenuAndHandler(this ToolStripMenuItem f, ToolStripMenuItem s,
            EventHandler eventHandler = null, int index = -1, Action<ToolStripMenuItem> menuClick = null)
        {
            var parent = f.GetCurrentParent();
            if (parent != null)
                if (parent.InvokeRequired)
                {
                    // Re-enters this same method on the strip's thread and returns, so the add and
                    // the handler wiring below happen once, on that thread. With no parent, the
                    // item is added from the current thread.
                    parent.Invoke(new Action(() => f.AddMenuAndHandler(s, eventHandler, index, menuClick)));
                    return;
                }

            // A value of -1 appends. Any other index goes to Insert and must lie between 0 and the
            // current item count.
            if (index == -1)
                f.DropDownItems.Add(s);
            else
                f.DropDownItems.Insert(index, s);
            if (eventHandler != null) s.Click += eventHandler;
            menuClick?.Invoke(s);
        }

        public static void AddMenuFromNameAndHandler(this ToolStripMenuItem f, string formname,
            EventHandler eventHandler = null, int index = -1, Action<ToolStripMenuItem> menuClick = null)
        {
            // The item is named "btn" plus formname, and its text comes from GetTitle(false) on
            // that name.
            f.AddMenuAndHandler("btn" + formname, formname.GetTitle(false), eventHandler, index, menuClick);
        }

        public static void AddMenuAndHandler(this ToolStripMenuItem f, string name, string title,
            EventHandler eventHandler = null, int index = -1, Action<ToolStripMenuItem> menuClick = null,
            string tag = null)
        {
            var sitem = new ToolStripMenuItem
            {
                Name = name,
                Text = title,
                Tag = tag
            };
            if (index == -1)
                f.DropDownItems.Add(sitem);
            else
                f.DropDownItems.Insert(index, sitem);

            if (eventHandler != null) sitem.Click += eventHandler;
            menuClick?.Invoke(sitem);
        }
    }

    public static class DropDownButtonExtensions
    {
        public static void AddMenuSeparator(this ToolStripDropDownButton f)
        {
            f.DropDownItems.Add(new ToolStripSeparator());
        }

        public static void AddMenuAndHandler(this ToolStripDropDownButton f, ToolStripMenuItem s,
            EventHandler eventHandler = null, int index = -1, Action<ToolStripMenuItem> menuClick = null)
        {
            if (index == -1)
                f.DropDownItems.Add(s);
            else
                f.DropDownItems.Insert(index, s);
            if (eventHandler != null) s.Click += eventHandler;
            menuClick?.Invoke(s);
        }
    }
}
