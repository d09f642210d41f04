/*
 * Builds a settings dialog of five check boxes and two text boxes. BindingExtensions adds each one
 * to a top-down, scrolling FlowLayoutPanel, bound to one named property of
 * appSetting461.AppSettingAPI_461. Init runs before InitializeComponent, and the designer code
 * sets size, position and the default title but not the border style, so the FixedDialog style
 * from Init stays. Any property change on that settings object saves it at once, so there is no
 * separate save step.
 */
using DORVOLIO.API;
using DORVOLIO.Helpers;
using DORVOLIO.i18n;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using DORVOLIO.Services;
using Microsoft.Extensions.DependencyInjection;
using System;
using System.ComponentModel;
using System.Windows.Forms;


namespace DORVOLIO.Winforms
{
    public partial class Form定价策略 : FormBase, Services.ServiceCollectionExtension.ITransientDependency
    {
        FlowLayoutPanel flpOptions = new FlowLayoutPanel();
        public Form定价策略(GlobalValue 公共, SessionState state, AppSettingDataService appSetting461) : base(公共, state, appSetting461)
        {
            Init();
            InitializeComponent();
        }

        private void Form定价策略_Load(object sender, EventArgs e)
        { }

        private void Init()
        {
            FormBorderStyle = FormBorderStyle.FixedDialog;
            flpOptions.Margin = new Padding(60);
            flpOptions.FlowDirection = FlowDirection.TopDown;
            flpOptions.AutoScroll = true;
            flpOptions.Dock = DockStyle.Fill;
            BindingExtensions.添加复选框(flpOptions, "EnablePricingRule", appSetting461.AppSettingAPI_461, true);
            BindingExtensions.添加复选框(flpOptions, "EnableDiscountOnlyGranCustomer", appSetting461.AppSettingAPI_461, true);
            BindingExtensions.添加复选框(flpOptions, "EnableDiscountOnlyResaurantCustomer", appSetting461.AppSettingAPI_461, true);
            BindingExtensions.添加复选框(flpOptions, "EnableCategoriesUnitToPrice2OnlyResaurantCustomer", appSetting461.AppSettingAPI_461, true);
            BindingExtensions.添加复选框(flpOptions, "EnableUnit2ToPrice2OnlyGranCustomer", appSetting461.AppSettingAPI_461, true);
            BindingExtensions.添加文本框(flpOptions, "CustomerPolicies", appSetting461.AppSettingAPI_461, true);
            BindingExtensions.添加文本框(flpOptions, "InvoicePrefixText", appSetting461.AppSettingAPI_461, true);
            // The panel is added and brought to the front so its Fill docking takes the client
            // area.
            this.Controls.Add(flpOptions);
            flpOptions.BringToFront();
            // Each change, from these controls or from elsewhere, calls
            // AppSettingAPI461_Save(true), so edits are saved as soon as a bound value changes.
            appSetting461.AppSettingAPI_461.PropertyChanged += (s, e) =>
            {
                appSetting461.AppSettingAPI461_Save(true);
            };
        }
        /// <summary>
        /// When called after construction, this replaces the designer's default title "设置".
        /// </summary>
        public void SetTitle(string title)
        {
            Text = title;
        }
    }

    partial class Form定价策略
    {
        /// <summary>
        /// 必需的设计器变量。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// 清理所有正在使用的资源。
        /// </summary>
        /// <param name="disposing">如果应释放托管资源，为 true；否则为 false。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows 窗体设计器生成的代码

        /// <summary>
        /// 设计器支持所需的方法 - 不要修改
        /// 使用代码编辑器修改此方法的内容。
        /// </summary>
        private void InitializeComponent()
        {
            this.SuspendLayout();
            // 
            // Form定价策略
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(698, 472);
            this.Name = "Form定价策略";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "设置";
            this.Load += new System.EventHandler(this.Form定价策略_Load);
            this.ResumeLayout(false);

        }

        #endregion
    }
}
