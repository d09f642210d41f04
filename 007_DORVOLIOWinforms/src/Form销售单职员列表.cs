/*
 * Lets the user assign an employee to each job title on one order and saves each choice at once.
 * Init runs from the constructor. It loads the order's OrderAnalytics rows and the default
 * EmployeeTitle groups, with each group's employees limited to that title. If the order has no
 * rows yet, it creates and inserts one per title, prefilled with the employee flagged IsDefault.
 * Otherwise it gives each stored row its title's employee list and looks up the stored employee in
 * it. It then builds one combo box per row. Changing the style checkbox rebuilds everything by
 * running Init again.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Entity;
using DORVOLIO.Services;
using BootstrapBlazor.Components;
using FreeSql;
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Windows.Forms;

namespace DORVOLIO.Winforms;

public partial class Form销售单职员列表 :FormBase, ServiceCollectionExtension.ITransientDependency
{
    string Title;
    int OrderID;
    FlowLayoutPanel flpOptions = new FlowLayoutPanel();
    /// <summary>
    /// Starts true so that the SelectedIndexChanged events fired while Init sets the initial
    /// selections do not write to the database. Load clears it.
    /// </summary>
    bool isBusy = true;
    List<OrderAnalytics?>? OrderAnalyticsList { get; set; } = new List<OrderAnalytics?>();

    public Form销售单职员列表(GlobalValue 公共, SessionState state, AppSettingDataService appSetting461,string title,int orderID) : base(公共, state,appSetting461)
    {
        InitializeComponent();

        this.Title= title;
        this.OrderID = orderID;
        Init();
    }

    private void Form销售单职员列表_Load(object sender, EventArgs e)
    {
        isBusy = false;
    }
    void Init()
    {
        //确保员工信息加载后再显示界面
        var repo = State.fsql.GetRepository<OrderAnalytics>();
        
            OrderAnalyticsList = State.fsql
                .Select<OrderAnalytics>()
                .Where(a=>a.OrderID==this.OrderID)
                .ToList();
        
        var em2s = State.fsql
           .Select<EmployeeTitle>()
               .IncludeMany(a => a.Details.Where(b => b.Title == a.Title))
               .Where(a => a.IsDefault==true)
               .ToList();
        if (OrderAnalyticsList==null||OrderAnalyticsList.Count==0)
        {
            OrderAnalyticsList = new List<OrderAnalytics?>();
            foreach (var em2 in em2s)
            {
                // Picks the title's default employee. If none is flagged, EmployeeID stays at its
                // default and Employee is an empty EmployeesLite.
                var one= em2.Details.FirstOrDefault(a => a.IsDefault);
                OrderAnalyticsList.Add(new OrderAnalytics
                {
                    Title= em2.Title,
                    OrderID= this.OrderID,
                    EmployeeID = one?.EmployeeID??default,
                    Details = em2.Details,
                    Name = one?.LastName,
                    Employee =one??new EmployeesLite()

                });
            }
            repo.Insert(OrderAnalyticsList);
        }
        else
        {
            foreach (var item in OrderAnalyticsList)
            {
                item.Details=em2s.FirstOrDefault(a=>a.Title==item.Title)?.Details;
                // A null or zero EmployeeID means nobody is assigned yet, so a blank employee is
                // used. If the stored ID is not in the title's list, Employee becomes null and no
                // combo entry is selected.
                if (item.EmployeeID!=null&&item.EmployeeID!=0)
                {
                    item.Employee=item.Details?.FirstOrDefault(a=>a.EmployeeID== item.EmployeeID);
                }
                else
                {
                    item.Employee = new();
                }
                

            }



        }
        FormBorderStyle = FormBorderStyle.FixedDialog;

        // 创建表单上的选择框
        flpOptions.Margin=new Padding(60);
        flpOptions.FlowDirection = FlowDirection.LeftToRight; //左右
        flpOptions.AutoScroll = true; // 启用滚动条
        flpOptions.Dock = DockStyle.Fill; // 填满宽度
        // The Simple combo style keeps its list always open, and that layout gets a taller window:
        // 400 instead of 300, scaled by ToRealDpi.
        if (appSetting461.AppSettingAPI_461.EnableOrderEmployeesSelectStyleSimple)
        {
            this.Height = this.ToRealDpi(400);
            this.Width = this.ToRealDpi(600);
        }
        else
        {
            this.Height = this.ToRealDpi(300);
            this.Width = this.ToRealDpi(600);
        }
        foreach (var item in OrderAnalyticsList)
        {
            try
            {
                var cmb=flpOptions.添加下拉框("Employee", item,item.Title, item.Details, "LastName", "EmployeeID", appSetting461.AppSettingAPI_461.EnableOrderEmployeesSelectStyleSimple ? ComboBoxStyle.Simple : ComboBoxStyle.DropDown,item.Employee);
                cmb.SelectedIndexChanged += (sender, e) =>
                {
                    // Index -1 means nothing is selected, so there is no employee to copy into the
                    // row.
                    if (isBusy || cmb.SelectedIndex == -1) return;
                    item.Employee = (EmployeesLite)cmb.SelectedItem;
                    item.EmployeeID = item.Employee.EmployeeID;
                    item.Name = item.Employee.LastName;
                    // Each pick is written to its row right away, so the dialog has no separate
                    // save step.
                    repo.InsertOrUpdate(item);
                };
                if (item.Employee != null && item.Employee.EmployeeID != 0)
                {
                    cmb.SelectedItem =item.Employee;
                }
                   
            }
            catch (Exception ex)
            {
                // An error on one title is only written to debug output, and the loop goes on to
                // build the remaining combo boxes.
                System.Diagnostics.Debug.WriteLine(ex.Message );
            }


        }



        var cb = flpOptions.添加复选框(nameof(appSetting461.AppSettingAPI_461.EnableOrderEmployeesSelectStyleSimple), appSetting461.AppSettingAPI_461);
        cb.CheckStateChanged += (sender, e) =>
        {
            if (isBusy) return;
            // The old controls include the checkbox whose event is running. They are taken out of
            // the panel now, but disposal is posted with BeginInvoke so it happens after this
            // handler returns.
            var oldControls = flpOptions.Controls.Cast<Control>().ToArray();
            flpOptions.Controls.Clear();
            // Init reads the rows again from the database, so the rebuilt combos show the saved
            // assignments in the newly chosen style.
            this.Init();
            BeginInvoke(new Action(() =>
            {
                foreach (var c in oldControls) c.Dispose();
            }));
        };
        // 添加 FlowLayoutPanel 到窗体
        this.Controls.Add(flpOptions);
        flpOptions.BringToFront(); // 确保面板在最上层
    }
    public void SetTitle(string title)
    {
        this.Text = title;
    }
}
