/*
 * Lists Tokens rows in an editable grid and keeps it in step with the database. getData queries
 * the rows, filtered by the search text when there is any, and rebinds the grid. Each finished
 * cell edit writes the row back with a new UpdateTime. The generate button inserts a one-time
 * token, and delete removes the current row after a Yes/No prompt. Every change ends with getData,
 * so the grid always shows the stored rows.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using GalaSoft.MvvmLight.Messaging;
using BootstrapBlazor.Components;
using DORVOLIO.i18n;
using DORVOLIO.Services;

namespace DORVOLIO.Winforms
{
    public partial class Form一次性登录 : FormBase, ServiceCollectionExtension.ITransientDependency
    {
        #region 构造函数
        public Form一次性登录(SessionState state, ReportService reportService) : base(state, reportService)
        {
            InitializeComponent();
            MessageID = Guid.NewGuid();
        }
        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        #endregion

        #region eventHandle
        private DateTime? _timeStamp = null;
        private void Form_Closing(object sender, FormClosingEventArgs e)
        {
            Messenger.Default.Unregister(this);
        }
        private void Form一次性登录_Load(object sender, EventArgs e)
        {
            // Reset sets up the grid while IsFirstLoad still holds its starting value. Clearing
            // the flag afterwards means later Reset calls, such as the one from the all button,
            // pass false.
            Reset();
            IsFirstLoad = false;
            getData();
        }
        void Reset()
        {
            dgv.GenDgvEdit(isFirstLoad: IsFirstLoad, ds: _list);
        }
        void getData()
        {
            // The filter applies only when the search text is not blank, and it matches Token,
            // Description or Remark.
            _list = State.fsql.Select<Tokens>().WhereIf(!string.IsNullOrWhiteSpace(textBox查找.Text), a => a.Token.Contains(textBox查找.Text) || a.Description.Contains(textBox查找.Text) || a.Remark.Contains(textBox查找.Text)).ToList();
            
            // The grid is rebound to a new list, so rows deleted or added elsewhere show up here.
            dgv.DataSource = _list;
        }
        private void btn删除_Click(object sender, EventArgs e)
        {
            if (dgv.CurrentRow == null) return;
            // Only an explicit No cancels the delete.
            if (MessageBox.Show("确定删除吗？", "删除", MessageBoxButtons.YesNo) == DialogResult.No) return;

            var cust = dgv.CurrentRow.DataBoundItem as Tokens;
            // Deletes by ID, then reloads so the row leaves the grid.
            State.fsql.Delete<Tokens>().Where(a => a.ID == cust.ID).ExecuteAffrows();
            getData();
        }
        List<Tokens> _list = new List<Tokens>();
        private bool _isBusy = false;
        private void textBox查找_TextChanged(object sender, EventArgs e)
        {
            _timeStamp = _timeStamp ?? DateTime.Now;
            // Drops a text change that arrives while a reload is still running.
            if (_isBusy) return;
            _isBusy = true;
            getData();
            _isBusy = false;
        }
        /// <summary>
        /// 保存编辑单元格
        /// </summary>
        private void SaveData(object sender, DataGridViewCellEventArgs e)
        {
            if (dgv.CurrentRow == null) return;
            var token = dgv.CurrentRow.DataBoundItem as Tokens;
            // Stamps the edit time, then writes the whole bound row back.
            token.UpdateTime = DateTime.Now;
            State.fsql.Update<Tokens>().SetSource(token).ExecuteAffrows();
        }
        private void btn全部_Click(object sender, EventArgs e)
        {
            Reset();
            getData();
        }
        private void btn刷新_Click(object sender, EventArgs e)
        {
            getData();
        }
        private void btn生成_Click(object sender, EventArgs e)
        {
            // Creates a short unique string as the token value and stores it with type OneTime.
            // The reload then shows the new token.
            var token = new Tokens() { Token = new Unique.LocalUniqueShortString().Create(), Description = "一次性登录", CreateTime = DateTime.Now, Type = Enums.EnumsTokenType.OneTime };
            State.fsql.Insert(token).ExecuteAffrows();
            getData();
        }
        #endregion
    }
}
