/*
 * Appends a menu item to a BindingNavigator's tool strip and returns it, building one from a title
 * and optional click handler when no existing item is given.
 */
using System;
using System.Windows.Forms;

namespace DORVOLIO.Winforms.Extensions
{
    public static class BindingNavigatorExtensions
    {
        /// <summary>
        /// 新增导航栏菜单项
        /// </summary>
        /// <param name="controlParent">需要修改的父类控件</param>
        /// <param name="title">菜单名称</param>
        /// <param name="eventHandler">菜单事件</param>
        /// <param name="menuTemp">已有菜单项，为空时新建</param>
        public static ToolStripMenuItem AddMenuItem(this BindingNavigator controlParent, string title, EventHandler eventHandler = null, ToolStripMenuItem menuTemp = null)
        {
            // When an existing item is passed, title and eventHandler are ignored and that item is
            // added as is.
            if (menuTemp == null)
            {
                // A new GUID in the name keeps item names distinct even when titles repeat.
                menuTemp = new ToolStripMenuItem()
                {
                    Name = $"menuItem_{Guid.NewGuid()}",
                    Text = title,
                };
                if (eventHandler != null) menuTemp.Click += eventHandler;
            }
            controlParent.Items.Add(menuTemp);
            // Returning the item lets callers add sub-items or more handlers afterwards.
            return menuTemp;
        }
    }
}
