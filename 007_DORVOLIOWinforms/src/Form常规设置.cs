/*
 * On load, shows the display name of the CustomsDeclarationBankAccount setting as the input box
 * label. Its value text is bound to that property of 公共.appSetting, and each edit is pushed into
 * the setting as the text changes.
 */
using DORVOLIO.API;
using DORVOLIO.Helpers;
using DORVOLIO.i18n;
using DORVOLIO.Models;
using DORVOLIO.Services;
using Microsoft.Extensions.DependencyInjection;
using System;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public partial class Form常规设置 : FormBase, Services.ServiceCollectionExtension.ITransientDependency
    {
        #region 窗体初始化
        public Form常规设置(GlobalValue 公共) : base(公共)
        {
            InitializeComponent();
        }

        private void Form常规设置_Load(object sender, EventArgs e)
        {
            ucInputBox1.InputLabel.Text = 公共.appSetting.GetDisplayNameI("CustomsDeclarationBankAccount");
            ucInputBox1.InputValue.DataBindings.Add("Text", 公共.appSetting, "CustomsDeclarationBankAccount", false, DataSourceUpdateMode.OnPropertyChanged);
        }


        #endregion 窗体

    }
}
