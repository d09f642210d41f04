/*
 * Asks the user for a whole number in a small modal form built on the fly, separate from this
 * FormBase instance. The text box accepts only digits and control keys, and Enter and Escape
 * trigger the confirm and cancel buttons. Every size passes through ToRealDpi. Confirming with
 * text that int.TryParse rejects shows a message and reopens the dialog, while cancelling returns
 * (0, false).
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Drawing;
using System.Windows.Forms;
using System.Threading.Tasks;
using DORVOLIO.Models;
using FontAwesome.Sharp;
using System.Windows.Forms.VisualStyles;

namespace DORVOLIO.Winforms
{
    public class InputDialog : FormBase
    {
        // 数字选择框
        public (int Value, bool Success) ShowNumberInputDialog(int defaultValue, string prom = null, string prom1 = null)
        {
            using Form inputForm = new Form
            {
                Width = 300.ToRealDpi(),
                Height = 170.ToRealDpi(),
                Text = prom ?? "输入数字",
                StartPosition = FormStartPosition.CenterParent,
            }; //添加准备框体
            Label label = new Label
            {
                Left = 10.ToRealDpi(),
                Top = 20.ToRealDpi(),
                Width = 260.ToRealDpi(),
                Text = prom1 ?? "请输入一个数字:"
            }; //添加标签控件用于提示用户如何输入
            inputForm.Controls.Add(label);
            Button confirmButton = new Button
            {
                Text = "确认",
                Left = 10.ToRealDpi(),
                Width = 120.ToRealDpi(),
                Top = 85.ToRealDpi(),
                Height = 30.ToRealDpi(),
                DialogResult = DialogResult.OK
            }; //创建一个确定按钮 当点击的时候提交对话框
            confirmButton.Click += (sender, e) => { inputForm.Close(); };
            inputForm.Controls.Add(confirmButton);
            Button cancelButton = new Button
            {
                Text = "取消",
                Left = 150.ToRealDpi(),
                Width = 120.ToRealDpi(),
                Top = 85.ToRealDpi(),
                Height = 30.ToRealDpi(),
                DialogResult = DialogResult.Cancel
            }; //创建一个关闭按钮 当点击的时候就关闭对话框
            cancelButton.Click += (sender, e) => { inputForm.Close(); };
            inputForm.Controls.Add(cancelButton);
            using Font textFont = new Font("黑体", 15);
            TextBox textBox = new TextBox
            {
                Left = 10.ToRealDpi(),
                Top = 50.ToRealDpi(),
                Width = 260.ToRealDpi(),
                Font = textFont,
                TextAlign = HorizontalAlignment.Center,
                Text = defaultValue.ToString(),
            }; //创建文本框来接收用户的输入
            textBox.KeyPress += InputBox_OnKeyPress;
            // Enter and Escape call PerformClick, so they produce the same DialogResult as
            // clicking OK or Cancel.
            textBox.KeyDown += (sender, e) =>
            {
                switch (e.KeyCode)
                {
                    case Keys.Escape:
                        cancelButton.PerformClick();
                        break;
                    case Keys.Enter:
                        confirmButton.PerformClick();
                        break;
                }
            };
            inputForm.Controls.Add(textBox);
            textBox.TabIndex = 0;
            //显示对话框
            if (inputForm.ShowDialog() == DialogResult.OK)
            {
                var userInput = textBox.Text;

                // TryParse rejects empty text and values beyond int range, such as 99999999999,
                // because the key filter limits which characters can be typed but not how many.
                if (int.TryParse(userInput, out int number))
                    return (number, true);
                MessageBox.Show("输入的不是有效的数字");
                // The retry calls this method again with the original defaultValue, so the
                // rejected text is discarded. Each retry adds a call level until a valid number is
                // entered or the dialog is cancelled.
                return ShowNumberInputDialog(defaultValue, prom, prom1);
            }
            // Cancel, Escape and the window's close box all end here.
            return (0, false);
        }

        internal static void InputBox_OnKeyPress(object sender, KeyPressEventArgs e)
        {
            // Control characters such as Backspace pass through, while letters, '-' and the
            // decimal point are blocked, so negative numbers cannot be typed.
            if (!char.IsControl(e.KeyChar) && !char.IsDigit(e.KeyChar))
            {
                e.Handled = true;
            }
        }
    }
}
