/*
 * Builds a settings dialog at run time: a FlowLayoutPanel of checkboxes, a text box and a combo
 * box, each bound by property name to an application setting. Init builds the panel before
 * InitializeComponent runs, and the constructors that take a title then set the caption. Any
 * property change on AppSettingAPI_461 is saved right away, so the dialog has no OK button.
 */
using static DORVOLIO.Enums;
using DORVOLIO.Models;
using DORVOLIO.Services;
using BootstrapBlazor.Components;
using System;
using System.Windows.Forms;

namespace DORVOLIO.Winforms;

public partial class Form附加设置 :FormBase, ServiceCollectionExtension.ITransientDependency
{
    string Title;
    FlowLayoutPanel flpOptions = new FlowLayoutPanel();

    /// <summary>
    /// Defaults to the first entry of the localized 箱包格式 list. The combo box below is given this
    /// form and this property's name.
    /// </summary>
    public SelectedItem 箱包格式 { get; set; } = i18nExtensions.ToSelectListI18n(typeof(DORVOLIO.Enums.箱包格式))[0];
    public Form附加设置(GlobalValue 公共) : base(公共)
    {
        // Init runs before InitializeComponent, which then applies the designer size and the
        // default caption. The titled constructors overwrite that caption afterward.
        Init();
        InitializeComponent();
    }
    public Form附加设置(GlobalValue 公共, string title) : base(公共)
    {
        Init();
        InitializeComponent();
        this.Title = title;
        this.Text = title;
    }
    public Form附加设置(GlobalValue 公共,SessionState state, AppSettingDataService appSetting461,  string title) : base(公共, state, appSetting461)
    {
        Init();
        InitializeComponent();
        this.Title = title;
        this.Text = title;

        
    }

    private void Form附加设置_Load(object sender, EventArgs e)
    {

    }

    void Init()
    {
        FormBorderStyle = FormBorderStyle.FixedDialog;

        // 创建表单上的选择框
        flpOptions.Margin=new Padding(60);
        // Top-to-bottom flow with AutoScroll keeps the long list of options in one scrollable
        // column.
        flpOptions.FlowDirection = FlowDirection.TopDown; //上下
        flpOptions.AutoScroll = true; // 启用滚动条
        flpOptions.Dock = DockStyle.Fill; // 填满宽度

        flpOptions.添加复选框(nameof(公共.AppSettingSimple.EnableShortcutsSwitchPrinter));
        flpOptions.添加复选框(nameof(公共.AppSettingSimple.EnableShortcutsSwitchVale));
        flpOptions.添加复选框(nameof(公共.AppSettingSimple.EnableShortcutsPrint));

        flpOptions.添加复选框(nameof(公共.AppSettingSimple.EnableShortcutsInvoice));

        flpOptions.添加复选框(nameof(公共.AppSettingSimple.ProductInfiniteLoading));

        flpOptions.添加复选框(nameof(公共.AppSettingSimple.A4WithNaturalOrdering));
        flpOptions.添加复选框(nameof(公共.AppSettingSimple.AfterExportExcelLocatefile));
        flpOptions.添加复选框(nameof(公共.AppSettingSimple.AfterExportPDFLocatefile));

        flpOptions.添加复选框(nameof(公共.AppSettingSimple.TicketBeep));

        flpOptions.添加复选框(nameof(公共.AppSettingSimple.ExportExcelWithClientShortName));
        flpOptions.添加复选框(nameof(公共.AppSettingSimple.ExportExcelWithClientInfoAndTotal));
        flpOptions.添加复选框(nameof(公共.AppSettingSimple.UseTemplateOrderA4));
        flpOptions.添加复选框(nameof(公共.AppSettingSimple.TemplateOrderA4Preview));
        flpOptions.添加复选框(nameof(公共.AppSettingSimple.TemplateOrderA4PreviewWithSumatraPDF));
        flpOptions.添加复选框(nameof(公共.AppSettingSimple.EnablePOSRedsys));

        flpOptions.添加复选框(nameof(公共.AppSettingSimple.CloudEnable));
        flpOptions.添加文本框(nameof(公共.AppSettingSimple.CloudToken), appSetting461.AppSettingAPI_461);

        try
        {
            flpOptions.添加复选框(nameof(公共.AppSettingSimple.ExportExcelPacksFormatWithNumerical), appSetting461.AppSettingAPI_461);
            var list=i18nExtensions.ToSelectListI18n(typeof(DORVOLIO.Enums.箱包格式));
            var cmb=flpOptions.添加下拉框(nameof(箱包格式), this, nameof(箱包格式), list, ComboBoxStyle.DropDownList);
            // The stored value is selected before the handler is attached, so setting it does not
            // write the value back.
            cmb.SelectedValue= appSetting461.AppSettingAPI_461.ExportExcelPacksFormat;
            cmb.SelectedIndexChanged+= (sender, e) =>
            {
                var item = (SelectedItem)cmb.SelectedItem;
                // Stores the selected value as an int. The change goes through AppSettingAPI_461
                // and so reaches the save handler below.
                appSetting461.AppSettingAPI_461.ExportExcelPacksFormat = cmb.SelectedValue.ToInt();
            };
        }
        catch (Exception exp)
        {
            // If building the pack-format options fails, that is only written to debug output. The
            // remaining steps still run, and the panel is still added.
            System.Diagnostics.Debug.WriteLine(exp.Message);
        }
        // Every change to a setting, such as ticking a bound checkbox, saves the whole settings
        // object at once.
        appSetting461.AppSettingAPI_461.PropertyChanged += (s, e) =>
        {
            appSetting461.AppSettingAPI461_Save(true);
        };

        // 添加 FlowLayoutPanel 到窗体
        this.Controls.Add(flpOptions);
        // Brings the panel in front of any other controls on the form.
        flpOptions.BringToFront(); // 确保面板在最上层
    }

    public void SetTitle(string title)
    {
        this.Text = title;
    }

}
