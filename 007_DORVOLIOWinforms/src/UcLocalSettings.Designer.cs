using System;
using System.Linq;
using System.Drawing;
using System.Threading.Tasks;
using System.Collections.Generic;
using System.Windows.Forms;

namespace DORVOLIO.Winforms;

public partial class UcLocalSettings : BaseDI
{
    private List<FlowLayoutPanel> Flps = new();

    /// <summary>
    /// UserControl overrides dispose to clean up the component list.
    /// </summary>
    /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    protected override void Dispose(bool disposing)
    {
        try
        {
            if (disposing && components != null)
                components.Dispose();
        }
        finally
        {
            base.Dispose(disposing);
        }
    }

    #region Component Designer generated code

    private System.ComponentModel.IContainer components = null;
    private RoundButton btnSave;
    private TabControl TabControl1;
    private TextBox SearchBox;
    private Panel Panel1;

    /// <summary>
    ///     Required method for Designer support - do not modify
    ///     the contents of this method with the code editor.
    /// </summary>
    private void InitializeComponent()
    {
        TabControl1 = new TabControl();
        SearchBox = new TextBox();
        Panel1 = new Panel();
        btnSave = new RoundButton();
        Panel1.SuspendLayout();
        SuspendLayout();
        // 
        // TabControl1
        // 
        TabControl1.Dock = DockStyle.Fill;
        TabControl1.Location = new System.Drawing.Point(0, 0);
        TabControl1.Name = "TabControl1";
        TabControl1.SelectedIndex = 0;
        TabControl1.Size = new System.Drawing.Size(681, 401);
        TabControl1.TabIndex = 1187;
        // 
        // SearchBox
        // 
        SearchBox.Dock = DockStyle.Fill;
        SearchBox.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 134);
        SearchBox.Location = new System.Drawing.Point(2, 2);
        SearchBox.Name = "SearchBox";
        SearchBox.Size = new System.Drawing.Size(489, 23);
        SearchBox.TabIndex = 0;
        // 
        // Panel1
        // 
        Panel1.Controls.Add(SearchBox);
        Panel1.Controls.Add(btnSave);
        Panel1.Dock = DockStyle.Bottom;
        Panel1.Location = new System.Drawing.Point(0, 401);
        Panel1.Name = "Panel1";
        Panel1.Padding = new Padding(2);
        Panel1.Size = new System.Drawing.Size(681, 28);
        Panel1.TabIndex = 1188;
        // 
        // btnSave
        // 
        btnSave.Dock = DockStyle.Right;
        btnSave.Font = new System.Drawing.Font("Arial Narrow", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        btnSave.Location = new System.Drawing.Point(491, 2);
        btnSave.Name = "btnSave";
        btnSave.Size = new System.Drawing.Size(188, 24);
        btnSave.TabIndex = 2;
        btnSave.Text = "本地设置存入漫游设置表";
        btnSave.UseVisualStyleBackColor = true;
        btnSave.Visible = false;
        // 
        // UcLocalSettings
        // 
        AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
        AutoScaleMode = AutoScaleMode.Font;
        AutoScroll = true;
        Controls.Add(TabControl1);
        Controls.Add(Panel1);
        Name = "UcLocalSettings";
        Size = new System.Drawing.Size(681, 429);
        Panel1.ResumeLayout(false);
        Panel1.PerformLayout();
        ResumeLayout(false);
    }

    #endregion
}
