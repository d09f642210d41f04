/*
 * Paints one-based row numbers into row headers and colours a price cell by comparing two price
 * columns, both meant for DataGridView paint and formatting events, and turns a query result
 * sideways into a new grid data source. Errors during painting and formatting are swallowed, so a
 * bad cell does not stop the grid from drawing.
 */
using System;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace DORVOLIO;

public static class DataGridViewExtension
{
    public static void 显示行号(DataGridView s, DataGridViewRowPostPaintEventArgs e)
    {
        // Turning headers on first means the visibility check in DGV显示序号 passes and the number is
        // drawn.
        s.RowHeadersVisible = true;
        DGV显示序号(s, e);
    }

    public static void DGV显示序号(DataGridView s, DataGridViewRowPostPaintEventArgs e)
    {
        try
        {
            if (s.RowHeadersVisible)
            {
                using var brush = new SolidBrush(Color.Gray);
                // Row index 0 is drawn as "1"; the text starts at the row's left edge, 10 pixels
                // below its top.
                e.Graphics.DrawString((e.RowIndex + 1).ToString(), e.InheritedRowStyle.Font, brush, e.RowBounds.Location.X,
                    e.RowBounds.Location.Y + 10);
            }
        }
        catch
        {
        }
    }

    public static void DGV价格走向分析颜色(DataGridView s, DataGridViewCellFormattingEventArgs e, string 新价格列,string 原价格列,string 渲染列 =null)
    {
        try
        {
            if (e.ColumnIndex == s.Columns[渲染列 ?? 新价格列].Index)
            {
                // A null or DBNull old price counts as 0, so any positive new price shows red.
                var price = s.Rows[e.RowIndex].Cells[原价格列].Value is { } oldValue and not DBNull ? Convert.ToDecimal(oldValue) : 0m;
                var newPrice = Convert.ToDecimal(s.Rows[e.RowIndex].Cells[新价格列].Value ?? 0);
                // Red marks a rise, while an equal or lower price shows light green; the selection
                // colour matches so the cue stays visible on a selected row.
                s.Rows[e.RowIndex].Cells[渲染列 ?? 新价格列].Style.BackColor = newPrice > price ? Color.Red : Color.LightGreen;
                s.Rows[e.RowIndex].Cells[渲染列 ?? 新价格列].Style.SelectionBackColor = newPrice > price ? Color.Red : Color.LightGreen;
            }
        }
        catch
        {
        }
    }

    public static void DGV行转列(DataGridView s, DataSet dsTemp)
    {
        var dtTemp = new DataTable();
        //根据查询结果循环插入到中间数据集表的列
        for (var i = 0; i < dsTemp.Tables[0].Rows.Count; i++)
        {
            // Each source row's first cell becomes a column name, so those values must be distinct
            // for Columns.Add to accept them.
            var name = dsTemp.Tables[0].Rows[i][0].ToString();

            dtTemp.Columns.Add(name);
        }

        //循环插入数据
        for (var i = 1; i < dsTemp.Tables[0].Columns.Count; i++) //表字段次循环
        {
            // Each source column after the first becomes one row; for example, a 3-row, 4-column
            // result yields 3 columns and 3 rows.
            DataRow row = dtTemp.NewRow(); //创建行
            for (var j = 0; j < dsTemp.Tables[0].Rows.Count; j++) //字段值循环
                row[j] = dsTemp.Tables[0].Rows[j][i].ToString(); //行赋值
            //表插入一行                
            dtTemp.Rows.InsertAt(row, dtTemp.Rows.Count);
        }

        s.DataSource = dtTemp;
    }
}
