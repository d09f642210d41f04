/*
 * Builds a touch keyboard at runtime as rows of buttons and turns each press into keystrokes sent
 * with SendKeys to the focused control. Reload chooses a layout from Type, from the Btns and
 * BtnAlias lists, or from the built-in pads, and fills the shared flps list with top-docked
 * FlowLayoutPanel rows. It fills them through addKeys, which works character by character, and
 * addKeysAlias, which works entry by entry. AddBtn maps special characters to key names and wires
 * each button's Click to Accept_keys. Accept_keys refocuses Focus_Ctrl, raises Press, sends the
 * keys and mirrors typed text into TextBoxInput.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Linq;
using System.Reflection;
using System.Threading.Tasks;
using System.Windows.Forms;
using Microsoft.Win32;
#pragma warning disable 1591

namespace DORVOLIO.TouchScreen
{
    public partial class UcKeyboard : UserControl
    {
        /// <summary>
        /// Read from LicenseManager at construction, so it works inside the constructor; Reload
        /// uses it to keep rebuilding in the designer.
        /// </summary>
        private bool designMode = LicenseManager.UsageMode == LicenseUsageMode.Designtime;
        /// <summary>
        /// Compares the exact type, so a class derived from DataGridView does not count and still
        /// gets refocused.
        /// </summary>
        private bool IsDataGridView => Focus_Ctrl != null && Focus_Ctrl.GetType() == typeof(DataGridView);
        private Padding margins => new Padding(BtnPadding, BtnPadding, BtnPadding, BtnPadding);
        /// <summary>
        /// Set by the first Reload that gets past its guard; later plain Reload calls then return
        /// at once outside the designer.
        /// </summary>
        private bool isInit;
        /// <summary>
        /// Every row panel added since the last clear, in creation order; Reload, addKeys and
        /// addKeysAlias each append to it, and the last two add the whole list to Controls.
        /// </summary>
        List<FlowLayoutPanel> flps = new List<FlowLayoutPanel>();
        private const string BS = "⌫";

        /// <summary>
        /// Full and Mini share the default branch in Reload, so both build the full layout.
        /// </summary>
        public enum KbType
        {
            Full,
            Mini,
            NumPad,
            NumPadMini,
            Control,
            DIY,
            PassPad,
            PayPad
        }


        public enum KB
        {
            ESC,
            Caps,
            Enter
        }

        /// <summary>
        /// Target that gets focus back before each keystroke; with null, keys go wherever focus
        /// already is.
        /// </summary>
        public Control Focus_Ctrl { get; set; }

        [Description("设置键盘类型")]
        [Category("Appearance")]
        [Browsable(true)]
        [DefaultValue(KbType.Full)]
        public KbType Type { get; set; } = KbType.Full;


        [Description("设置默认字体大小")]
        [Category("Appearance")]
        [Browsable(true)]
        public float DefautfontSize { get; set; } = 13f;

        [Description("设置自定义按钮每行个数")]
        [Category("Appearance")]
        [Browsable(true)]
        public int BtnsInLine = 4;

        [Description("设置按钮宽度")]
        [Category("Appearance")]
        [Browsable(true)]
        public int BtnWidth { get; set; } = 60;

        /// <summary>
        /// Divisor for the first BtnWidth estimate in Reload; the layout branches that follow
        /// recompute the width themselves.
        /// </summary>
        public int BtnCount { get; set; } = 20;

        [Description("设置Padding")]
        [Category("Appearance")]
        [Browsable(true)]
        public int BtnPadding { get; set; } = 3;

        /// <summary>
        /// Starts at 1, so the display scale lookup in Reload runs only if this is set to 0.
        /// </summary>
        private double DpiRate { get; set; } = 1;
        /// <summary>
        /// One instance lives through every Reload; Accept_keys keeps its Text as a copy of the
        /// typed characters even when it is not shown.
        /// </summary>
        public TextBox TextBoxInput { get; set; } = new TextBox();

        [Description("设置是否大写输出")]
        [Category("Appearance")]
        [Browsable(true)]
        public bool Caps { get; set; } = false;

        [Description("设置按钮固定宽度")]
        [Category("Appearance")]
        [Browsable(true)]
        public bool BtnFixedWidth { get; set; } = false;

        [Description("设置单行按钮是否可以滚动")]
        [Category("Appearance")]
        [Browsable(false)]
        public bool AutoScrollBtnLine { get; set; } = false;

        /// <summary>
        /// When true, Accept_keys raises Press and sends no keystrokes.
        /// </summary>
        [Description("设置仅 OnPress 通知")]
        [Category("Appearance")]
        [Browsable(false)]
        public bool OnPressOnly { get; set; } = false;

        [Description("设置是否密码框")]
        [Category("Appearance")]
        [Browsable(true)]
        public bool IsPassword { get; set; } = false;

        /// <summary>
        /// Puts a 4x4 number pad before the main layout; PayPad uses its own variant.
        /// </summary>
        [Description("追加小键盘")]
        [Category("Appearance")]
        [Browsable(true)]
        public bool AddNumPad { get; set; } = false;

        /// <summary>
        /// Differs from PayPad only in the third key of the last row: "…" is ignored by
        /// Accept_keys, while "×" clears TextBoxInput.
        /// </summary>
        private readonly List<string> NumPadadd = new List<string>() { "789⌫", "456+", "123-", ".0…✓" };
        private readonly List<string> PayPad = new List<string>() { "789⌫", "456+", "123-", ".0×✓" };
        public int BtnsBottomInLine = 4;
        /// <summary>
        /// Key codes: "X" is ESC, circled digits become F1 to F10, "½" is a half-width spacer, "C"
        /// is Caps, "M" is Menu and "E" is Enter. The single space in the last row becomes the wide
        /// space bar.
        /// </summary>
        private readonly List<string> FullPad = new List<string>() { "X①②③④⑤⑥⑦⑧⑨⑩", "½qwertyuiop½789/", "½½asdfghjkl½½456*", "½½½zxcvbnm↑↓½123-", "½C ME½,0.+" };

        private readonly List<string> NumPad = new List<string>() { "789*", "456+", "123-", ".0⌫✓" };
        private readonly List<string> NumPadMini = new List<string>() { "789", "456", "123", ".0⌫" };
        /// <summary>
        /// "▄" becomes a blank button whose label is a space, so it types a space.
        /// </summary>
        private readonly List<string> PassPad = new List<string>() { "789…", "456⌫", "123×", "▄0.✓" };
        private readonly List<string> ControlPad = new List<string>() { "①②③", "④⑤⑥", "⑦⑧⑨", "⑪⑫⑬" };
        /// <summary>
        /// Row strings, one character per key; when null, addKeys fills it from Type and keeps that
        /// value for later reloads.
        /// </summary>
        public List<string> Btns;
        /// <summary>
        /// Display texts matched by position to keys; for PayPad and DIY they are full
        /// "text|key|height|width" entries instead.
        /// </summary>
        public List<string> BtnAlias;

        /// <summary>
        /// Extra alias rows built before everything else on each Reload, wrapped every
        /// BtnsBottomInLine entries.
        /// </summary>
        public List<string> BtnAliasBottom;

        public delegate void KeyboardHandler(string value);

        /// <summary>
        /// 在 Press 后发生。
        /// </summary>
        [Browsable(true)]
        [Description("在 Press 后发生。")]
        [Category("Action")]
        public event KeyboardHandler Press;

        /// <summary>
        /// Raised by Accept_keys before any key is sent, so handlers also see presses that send
        /// nothing, such as Menu or "…".
        /// </summary>
        protected void OnPressEvent(string value)
        {
            Press?.Invoke(value);
        }

        /// <summary>
        /// Full layout only: swaps the "%", "…" and "×" buttons for a TextBoxInput three buttons
        /// wide.
        /// </summary>
        public bool AddInputLine { get; set; }


        /// <summary>
        /// When true, the constructor's delayed build does nothing and the caller must call Reload.
        /// </summary>
        [Description("设置 手动初始化")]
        [Category("Appearance")]
        [Browsable(false)]
        public bool LazyLoad { get; set; } = false;

        public UcKeyboard()
        {
            InitializeComponent();
            if (!LazyLoad)
            {
                // The constructor runs before a designer or caller can set LazyLoad, so it is
                // checked again once the handle exists; the loop polls every 100 ms until the handle
                // exists, then marshals Reload onto the UI thread because controls must be created
                // there.
                Task.Run(async() =>
                {
                    while (!IsHandleCreated)
                    {
                        await Task.Delay(100);
                    }
                    Invoke(new Action(() => { if (!LazyLoad) Reload(); }));
                });
            }
        }


        /// <summary>
        /// Rebuilds the keyboard. Setting clear tears down the old rows first and forces a rebuild;
        /// force rebuilds without clearing. Passing btnWidth overrides the computed width unless
        /// BtnFixedWidth is set.
        /// </summary>
        public void Reload(bool clear = false, int? btnWidth = null, bool force = false)
        {
            // Without force or clear, the call does nothing when the control is disabled or was
            // already built outside the designer.
            if (!force && !clear && (!Enabled || (isInit && !designMode)))
            {
                return;
            }

            isInit = true;
            if (clear)
            {
                foreach (var f in flps.ToList())
                {
                    // TextBoxInput is detached before its panel is disposed so the shared box
                    // survives for the next build.
                    f.Controls.Remove(TextBoxInput);
                    // Fonts are collected before the panel is disposed and freed afterwards,
                    // because AddBtn creates a new Font for every button.
                    var fonts = f.Controls.OfType<Button>().Select(b => b.Font).ToList();
                    f.Dispose();
                    fonts.ForEach(x => x.Dispose());
                }
                Controls.Clear();
                flps.Clear();
            }

            try
            {
                // Any exception from the scale lookup leaves the rate at 1.
                DpiRate = DpiRate == 0 ? this.GetDisplayScaleFactor2() : DpiRate;
            }
            catch
            {
                DpiRate = 1;
            }

            if (!BtnFixedWidth)
                BtnWidth = btnWidth ?? (int)((this.Width / BtnCount) * DpiRate);

            int index = 0;
            List<string> list_btns, list_btns_alias;
            // addKeysAlias reverses BtnAliasBottom in place, so each Reload flips the order of
            // that caller's list.
            if (BtnAliasBottom != null) addKeysAlias(BtnAliasBottom, BtnsBottomInLine, false);
            if (AddNumPad)
            {
                list_btns = Btns;
                list_btns_alias = BtnAlias;
                // Btns and BtnAlias are swapped out only for this call and restored after it;
                // addKeys reverses the pad and then reverses it back.
                Btns = Type == KbType.PayPad ? PayPad : NumPadadd;
                BtnAlias = null;
                addKeys(ref index);
                Btns = list_btns;
                BtnAlias = list_btns_alias;
            }
            // Alias numbering for the main layout starts again at the first key.
            index = 0;

            if (BtnAlias != null && BtnAlias.Count > 0)
            {
                // Reversed in place on every Reload, before addKeys or the full layout reads it by
                // key index.
                BtnAlias.Reverse();
            }

            switch (Type)
            {
                case KbType.NumPad:
                case KbType.NumPadMini:
                case KbType.Control:
                case KbType.PassPad:
                    addKeys(ref index);
                    break;
                case KbType.PayPad:
                case KbType.DIY:
                    addKeysAlias(BtnAlias, BtnsInLine, BtnFixedWidth);
                    break;
                default:
                    // Fits 15 keys per row. Example: Width 900 and padding 3 give 900 - 3*45 =
                    // 765, and 765 / 15 = 51 at rate 1.
                    int labelWidth = this.Width - (BtnPadding * (15 * BtnPadding));
                    BtnWidth = (int)(Math.Ceiling((decimal)labelWidth / 15) * (decimal)DpiRate);
                    Btns = new List<string>(FullPad);
                    // Btns is a copy of FullPad, so the shared field keeps its order. Rows are
                    // added bottom-up because of top docking.
                    Btns.Reverse();
                    foreach (var item in Btns)
                    {
                        var p = AddBtnLine();
                        flps.Add(p);
                        foreach (var c in item)
                        {
                            string str = c.ToString();
                            int i = Convert.ToInt32(c);
                            string tag = null;
                            if (BtnAlias != null && BtnAlias.Count > index)
                            {
                                tag = BtnAlias?[index];
                            }

                            // U+2460 to U+2473 are the circled numbers 1 to 20; ① becomes "F1" and
                            // ⑩ becomes "F10".
                            if (i >= 0x2460 && i <= 0x2473)
                            {
                                str = $"F{i - 0x2460 + 1}";
                                AddBtn(str, p, fontSize: 10, tag: tag);
                            }
                            else
                            {
                                AddBtn(str, p, tag: tag);
                            }
                            index++;

                        }
                    }
                    // flps.Last() is the panel for FullPad's first row, which docks at the top, so
                    // these keys end the ESC and function-key row.
                    if (AddInputLine)
                    {
                        CreateInput(BtnWidth * 3 + BtnPadding * 3, flps.Last(), 30);
                    }
                    else
                    {
                        AddBtn("%", flps.Last());
                        AddBtn("…", flps.Last());
                        AddBtn("×", flps.Last());
                    }

                    AddBtn(BS, flps.Last());
                    // Adding the rows in reversed order makes the first FullPad row dock topmost.
                    this.Controls.AddRange(flps.ToArray());
                    break;
            }

            Debug.WriteLine($"Type: {Type} DpiRate: {DpiRate} Width: {this.Width} BtnWidth: {BtnWidth}");
        }

        #region Input
        /// <summary>
        /// Click handler for every button; key is the label after AddBtn's remapping. A null sender
        /// skips the Caps toggle and Press and only sends the key.
        /// </summary>
        private void Accept_keys(object s, string key)
        {
            // Buttons are made non-selectable, but focus can still be elsewhere; SendKeys types
            // into whatever has focus, so the target is refocused first, on its own thread if
            // needed.
            if (Focus_Ctrl != null && !Focus_Ctrl.Focused && !IsDataGridView)
            {
                if (Focus_Ctrl.InvokeRequired)
                {
                    Invoke(new Func<bool>(() => Focus_Ctrl.Focus()));
                }
                else
                {
                    Focus_Ctrl.Focus();
                }
            }

            if (s != null)
            {
                Button b = (Button)s;
                if (key == "Caps")
                {
                    Caps = !Caps;
                    if (Caps)
                        b.BackColor = Color.OrangeRed;
                    else
                        b.BackColor = Color.White;
                }
                // AddBtn sets Tag to the same label when an alias is shown, so Press gets the key
                // name and not the displayed alias text.
                OnPressEvent(b.Tag?.ToString() ?? key);
            }
            // Caps has already been toggled at this point, so the Caps key still works when only
            // Press is wanted.
            if (OnPressOnly)
            {
                return;
            }
            // Combos like "Ctrl+A" map to SendKeys modifier prefixes. Example: "Ctrl+A" is sent as
            // "^{A}". The length check lets a bare "+" fall through.
            if (key.Length > 3 && key.Contains("+"))
            {
                var map = key.Split('+');
                key = map[0] == "Ctrl" ? "^" : map[0] == "Shift" ? "+" : map[0] == "Alt" ? "%" : map[0];
                SendKeys.Send(key + "{" + map[1] + "}");
                return;
            }
            switch (key)
            {
                case "ESC":
                    // Clears the target by sending 50 backspaces, so longer text is only partly
                    // erased.
                    SendKeys.Send("{BS 50}");
                    TextBoxInput.Text = "";
                    break;
                case "Menu":
                case "Caps": break;
                case "Del":
                case "⌫":
                    SendKeys.Send("{BS}");
                    if (TextBoxInput.Text.Length > 0)
                    {
                        TextBoxInput.Text = TextBoxInput.Text.Remove(TextBoxInput.Text.Length - 1, 1);
                    }
                    break;
                case "↑":
                case "🡡":
                    SendKeys.Send("{UP}");
                    break;
                case "↓":
                case "🡣":
                    SendKeys.Send("{DOWN}");
                    break;
                case "←":
                case "🡠":
                    SendKeys.Send("{LEFT}");
                    break;
                case "→":
                case "🡢":
                    SendKeys.Send("{RIGHT}");
                    break;
                case "×":
                    // Clears only the copy in TextBoxInput and sends no key.
                    TextBoxInput.Text = "";
                    break;
                default:
                    // Any key containing "…" is ignored here, including multi-character labels.
                    if (key.Contains("…"))
                    {
                        break;
                    }

                    if (key == "✓" || key == "Enter")
                    {
                        SendKeys.Send("{Enter}");
                        TextBoxInput.Text = string.Empty;
                    }
                    else if (key.Length > 1 && key != "Menu")
                    {
                        // A trailing "✓" on a multi-character key means send the key, then Enter.
                        // Example: "Tab✓" sends {Tab} and then {Enter}.
                        bool isEnter = key.EndsWith("✓");
                        if (isEnter)
                        {
                            key = key.Remove(key.Length - 1);
                        }

                        try
                        {
                            // Names such as "F1" or "Home" work in braces. If SendKeys rejects the
                            // braced form, the raw text is sent as literal characters instead.
                            SendKeys.Send("{" + key.ToString() + "}");
                        }
                        catch
                        {
                            SendKeys.Send(key.ToString());
                        }

                        if (isEnter)
                        {
                            SendKeys.Send("{Enter}");
                            TextBoxInput.Text = string.Empty;
                        }
                    }
                    else
                    {
                        // These are SendKeys modifier or special characters, so they are wrapped
                        // in braces to type them literally.
                        if (key == "+" || key == "-" || key == "%")
                        {
                            SendKeys.Send("{" + key.ToString() + "}");
                            TextBoxInput.Text += key;
                            break;
                        }

                        // Letter keys are stored in lower case, so Caps alone decides the case
                        // that is typed.
                        if (Caps)
                        {
                            SendKeys.Send(key.ToUpper());
                            TextBoxInput.Text += key.ToUpper();
                        }
                        else
                        {
                            SendKeys.Send(key.ToLower());
                            TextBoxInput.Text += key.ToLower();
                        }

                    }
                    break;

            }
        }

        /// <summary>
        /// Calls the protected Control.SetStyle through reflection to clear Selectable, so clicking
        /// the button does not take focus from Focus_Ctrl.
        /// </summary>
        public static void SetNoFocusButton(Button button)
        {
            var c = button.GetType();
            MethodInfo methodInfoByName = c.GetMethod(
                "SetStyle",
                BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.InvokeMethod);

            methodInfoByName.Invoke(
                button,
                BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.InvokeMethod,
                null,
                new object[] { ControlStyles.Selectable, false },
                Application.CurrentCulture);
        }

        /// <summary>
        /// Builds one key. Width defaults to BtnWidth, height to the width, and a height of 1 means
        /// BtnWidth. Some one-character codes are remapped to wider or named keys.
        /// </summary>
        private void AddBtn(string label, FlowLayoutPanel flowLayoutPanel1, float? fontSize = null, int? width = null, int? height = null, string tag = null)
        {

            fontSize = fontSize ?? DefautfontSize;
            width = width ?? BtnWidth;
            height = height ?? width.Value;
            height = height == 1 ? BtnWidth : height;

            // 1.5 times the width, used by the Caps and "E" Enter keys. Example: width 40 gives
            // 60, plus padding 3, so 63.
            var w = (int)(width * 1.5);

            switch (label)
            {
                case "X":
                    label = "ESC";
                    fontSize = 10;
                    break;
                case "½":
                    // Half-width spacer with no button and no click.
                    CreatePlaceholder(width.Value / 2, flowLayoutPanel1);
                    return;
                case "M":
                    label = "Menu";
                    fontSize = 10;
                    break;
                case "@":
                    width = width * 2 + BtnPadding * 2;
                    label = "Enter";
                    fontSize = 10;
                    break;
                case "E":
                    width = w + BtnPadding;
                    label = "Enter";
                    fontSize = 10;
                    break;
                case "C":
                    width = w + BtnPadding;
                    label = "Caps";
                    fontSize = 10;
                    break;
                case " ":
                    // Six keys plus the gaps. Example: width 40 and padding 3 give 240 + 30 = 270.
                    width = width * 6 + 10 * BtnPadding;
                    break;
                case BS:
                    // On Windows 7 and LTSB/LTSC editions the key shows "Del"; Accept_keys treats
                    // "Del" like backspace.
                    label = (IsWin7 || IsWinLTSC()) ? "Del" : BS;
                    fontSize = 10;
                    break;
                case "▄":
                    label = " ";
                    break;
                default:
                    break;
            }

            Button dynbutton = new Button();
            flowLayoutPanel1.Controls.Add(dynbutton);

            if (IsWin7)
            {
                dynbutton.FlatAppearance.BorderColor = Color.LightGray;
                dynbutton.FlatAppearance.BorderSize = 1;
                dynbutton.FlatStyle = FlatStyle.Flat;
            }
            dynbutton.Cursor = Cursors.Hand;
            dynbutton.Font = new Font(IsWin7 ? "宋体" : "Arial", fontSize.Value);
            dynbutton.BackColor = Color.White;
            dynbutton.Margin = margins;
            dynbutton.Size = new Size(width.Value, height.Value);
            dynbutton.Name = "ButtonPad_" + label;
            SetNoFocusButton(dynbutton);
            if (tag != null) dynbutton.Tag = label;
            // Without an alias, labels at the default font size are shown in upper case, while the
            // label sent on click stays unchanged.
            dynbutton.Text = tag != null ? tag : fontSize == DefautfontSize ? label.ToUpper() : label;
            if (dynbutton.Text.Length > 10)
            {
                // Long texts get a tooltip, which is disposed together with the button.
                ToolTip tt = new ToolTip();
                tt.SetToolTip(dynbutton, dynbutton.Text);
                dynbutton.Disposed += (s, e) => tt.Dispose();
            }
            // The lambda captures the remapped label, so "X" sends "ESC" and "C" toggles "Caps".
            dynbutton.Click += new EventHandler((object s, EventArgs e) => Accept_keys(s, label));
        }

        /// <summary>
        /// Windows 7 reports OS version 6.1.
        /// </summary>
        private static bool IsWin7 => System.Environment.OSVersion.Version.Major == 6 && System.Environment.OSVersion.Version.Minor == 1;

        /// <summary>
        /// Reads ProductName from HKLM; a missing key or value gives false.
        /// </summary>
        public static bool IsWinLTSC()
        {
            using (RegistryKey key = Registry.LocalMachine.OpenSubKey(@"SOFTWARE\Microsoft\Windows NT\CurrentVersion"))
            {
                if (key != null)
                {
                    object productName = key.GetValue("ProductName");
                    if (productName != null)
                    {
                        return productName.ToString().Contains("LTSB") || productName.ToString().Contains("LTSC");
                    }
                }
            }

            return false;
        }

        /// <summary>
        /// Invisible, zero-height label that only takes up horizontal space; a GUID name keeps each
        /// one unique.
        /// </summary>
        private void CreatePlaceholder(int width, FlowLayoutPanel flowLayoutPanel1)
        {
            Label dynbutton = new Label
            {
                Name = $"ButtonPad_{Guid.NewGuid():N}",
                Text = "",
                AutoSize = false
            };
            flowLayoutPanel1.Controls.Add(dynbutton);
            dynbutton.Margin = new Padding(BtnPadding, BtnPadding, 0, BtnPadding);
            dynbutton.Size = new Size(width, 0);
        }
        #endregion

        /// <summary>
        /// Sets up the shared TextBoxInput and places it in the given row, masking its text when
        /// IsPassword is set. Its font is recreated on every call.
        /// </summary>
        private void CreateInput(int width, FlowLayoutPanel flowLayoutPanel1, int fontSize = 30)
        {
            if (IsPassword)
            {
                TextBoxInput.PasswordChar = '*';
            }

            TextBoxInput.Name = "TextBoxInput";
            flowLayoutPanel1.Controls.Add(TextBoxInput);
            TextBoxInput.Margin = new Padding(BtnPadding + 2, BtnPadding + 1, BtnPadding, BtnPadding);
            TextBoxInput.Size = new Size(width, BtnWidth);
            TextBoxInput.Font = new Font("Arial", fontSize, FontStyle.Regular);
        }

        /// <summary>
        /// Builds rows from display entries. Text before the first '|' is shown, the next part is
        /// the key sent on click, and optional third and fourth parts set height and width. The
        /// list is reversed in place first.
        /// </summary>
        private void addKeysAlias(List<string> btnAlias, int btnsInLine, bool btnFixedWidth = false)
        {
            if (btnAlias == null)
            {
                return;
            }

            btnAlias.Reverse();

            int index = 0;
            var p = AddBtnLine();
            // With flexible width, rows wrap every btnsInLine entries. With fixed width, index is
            // never reset, so one filled panel holds every button and the buttons wrap by size.
            if (!btnFixedWidth)
            {
                int labelWidth = this.Width - (BtnPadding * (btnsInLine * BtnPadding));
                BtnWidth = (int)(Math.Ceiling((decimal)labelWidth / btnsInLine) * (decimal)DpiRate);
                Debug.WriteLine($"Type: {Type} Btns: {btnsInLine} Width: {this.Width} widthReal: {labelWidth}");
            }
            else
            {
                p.Dock = DockStyle.Fill;
            }

            foreach (var item1 in btnAlias)
            {
                int fontSize = 9;
                string label = item1;
                // A single entry fills the whole control minus six paddings.
                int? w = btnAlias.Count == 1 ? this.Width - (BtnPadding * 6) : (int?)null;
                int? h = null;
                string tag = null;
                if (!btnFixedWidth && index == btnsInLine)
                {
                    index = 0;
                }

                if (index == 0)
                {
                    p = AddBtnLine();
                    if (btnFixedWidth)
                    {
                        p.Dock = DockStyle.Fill;
                    }

                    flps.Add(p);
                }

                // Example: "Copy|Ctrl+C" shows "Copy" and sends Ctrl+C as "^{C}".
                if (item1.IndexOf('|') != -1)
                {
                    tag = item1.Split('|')[0];
                    label = item1.Split('|')[1];
                    switch (btnAlias.Count)
                    {
                        case 1:
                            fontSize = 12;
                            break;
                        default:
                            fontSize = tag.Length > 4 ? 8 : 9;
                            break;
                    }

                    try
                    {
                        // A non-numeric height jumps to the empty catch, so the width part is not
                        // read either.
                        if (item1.Split('|').Length > 2)
                        {
                            h = Convert.ToInt32(item1.Split('|')[2]);
                        }
                        if (item1.Split('|').Length > 3)
                        {
                            w = Convert.ToInt32(item1.Split('|')[3]);
                        }
                    }
                    catch
                    {
                    }
                }

                // Arrow glyphs, looked up by displayed text or by label, get a larger font.
                if ("⇧⇩⇦⇨🡠🡢🡡🡣🡤🡥🡦🡧🡨🡪🡩🡫🡬🡭🡮🡯🡰🡲🡱🡳🡴🡵🡶🡷🡸🡺🡹🡻🡼🡽🡾🡿🢀🢂🢁🢃🢄🢅🢆🢇".Contains(tag ?? label))
                {
                    AddBtn(label, p, IsWin7 ? 18f : 15f, width: w, height: h, tag: tag);
                }
                else
                {
                    AddBtn(label, p, fontSize, width: w, height: h, tag: tag);
                }

                index++;
            }

            this.Controls.AddRange(flps.ToArray());

        }

        /// <summary>
        /// Builds rows one character per key from Btns, or from the built-in pad for Type. index
        /// continues the alias numbering for the caller. Btns is reversed for docking and restored
        /// at the end.
        /// </summary>
        private void addKeys(ref int index)
        {
            // Any type other than the three named pads falls back to ControlPad.
            Btns = Btns ?? (Type == KbType.NumPad ? NumPad : Type == KbType.NumPadMini ? NumPadMini : Type == KbType.PassPad ? PassPad : ControlPad);
            Btns.Reverse();

            // The column count comes from the first row after the reversal. Example for NumPad:
            // Width 240 and padding 3 give 240 - 36 = 204, and 204 / 4 = 51.
            int labelWidth = this.Width - (BtnPadding * (Btns.First().Length * BtnPadding));
            BtnWidth = (int)(Math.Ceiling((decimal)labelWidth / Btns.First().Length) * (decimal)DpiRate);
            Debug.WriteLine($"Type: {Type} Btns: {Btns.First().Length} Width: {this.Width} widthReal: {labelWidth}");

            foreach (var item in Btns)
            {
                var p = AddBtnLine();
                flps.Add(p);
                foreach (var c in item)
                {
                    string str = c.ToString();
                    int i = Convert.ToInt32(c);
                    string tag = null;
                    if (BtnAlias != null && BtnAlias.Count > index)
                    {
                        tag = BtnAlias?[index];
                    }

                    // Same circled-number mapping as the full layout, so ControlPad's ⑪ to ⑬
                    // become F11 to F13.
                    if (i >= 0x2460 && i <= 0x2473)
                    {
                        str = $"F{i - 0x2460 + 1}";
                        AddBtn(str, p, fontSize: 10, tag: tag);
                    }
                    else
                    {
                        AddBtn(str, p, tag: tag);
                    }

                    index++;

                }
            }

            Btns.Reverse();
            this.Controls.AddRange(flps.ToArray());
        }

        /// <summary>
        /// New top-docked row; its height is one button plus padding, and docking stretches its
        /// nominal width of 875 to the control.
        /// </summary>
        private FlowLayoutPanel AddBtnLine(int? height = null)
        {
            FlowLayoutPanel p = new FlowLayoutPanel
            {
                Dock = DockStyle.Top,
                Name = $"flp_{Guid.NewGuid():N}",
                Size = new Size(875, (height ?? BtnWidth) + BtnPadding),
                AutoScroll = AutoScrollBtnLine
            };
            return p;
        }
    }
}
