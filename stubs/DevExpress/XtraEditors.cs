// Stand-in for DevExpress.XtraEditors: forms, message box, buttons, labels, panels and the data
// editors, on plain WinForms controls (TextBox, ComboBox, DateTimePicker, NumericUpDown, CheckBox...).
// Each editor keeps its settings in a repository item (Properties) and its value in EditValue.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    public enum HighlightStyle { Default, Standard, Skinned }
    public enum ImageLocation { Default, TopCenter, TopLeft, TopRight, MiddleCenter, MiddleLeft, MiddleRight, BottomCenter, BottomLeft, BottomRight }
    public enum SplitCollapsePanel { None, Panel1, Panel2 }

    /// <summary>A control that can open as a drop-down under a button (popup menus implement it).</summary>
    public interface IDXDropDownControl
    {
        void Show(Control control, Point location);
    }

    public class XtraForm : Form, ISupportLookAndFeel
    {
        /// <summary>
        /// LookAndFeel is held but not applied, so the form paints as a plain WinForms form;
        /// DevExpress paints an XtraForm with the chosen skin.
        /// </summary>
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
    }

    public class XtraUserControl : UserControl, ISupportLookAndFeel
    {
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
    }

    /// <summary>A real message box; returns the button the user pressed.</summary>
    public static class XtraMessageBox
    {
        /// <summary>
        /// Each overload shows the standard WinForms MessageBox, so no skin applies; DevExpress
        /// shows its own skinned dialog.
        /// </summary>
        public static DialogResult Show(string text) => MessageBox.Show(text);
        public static DialogResult Show(string text, string caption) => MessageBox.Show(text, caption);
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons) => MessageBox.Show(text, caption, buttons);
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon) => MessageBox.Show(text, caption, buttons, icon);
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon, MessageBoxDefaultButton defaultButton)
            => MessageBox.Show(text, caption, buttons, icon, defaultButton);
        public static DialogResult Show(IWin32Window owner, string text) => MessageBox.Show(owner, text);
        public static DialogResult Show(IWin32Window owner, string text, string caption) => MessageBox.Show(owner, text, caption);
        public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons) => MessageBox.Show(owner, text, caption, buttons);
        public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon)
            => MessageBox.Show(owner, text, caption, buttons, icon);
    }

    /// <summary>Base of the editors: look and feel, tooltips and style controller.</summary>
    public class BaseControl : Control, ISupportLookAndFeel, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        /// <summary>The layout control whose style the control takes (not painted here).</summary>
        public object StyleController { get; set; }
        /// <summary>
        /// ToolTip, ToolTipTitle, ToolTipIconType and SuperTip are only stored in this stub:
        /// nothing shows them on hover, unlike DevExpress editors, which do.
        /// </summary>
        public string ToolTip { get; set; }
        public string ToolTipTitle { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }
        public SuperToolTip SuperTip { get; set; }
    }

    /// <summary>An editor: a value (EditValue) shown and changed through a hosted WinForms control.</summary>
    public class BaseEdit : BaseControl
    {
        readonly RepositoryItem properties;
        object editValue;
        int updating;
        Control editorControl;

        public BaseEdit() : this(new RepositoryItem()) { }
        /// <summary>Without settings given, those named RepositoryItem(EditorTypeName) where the
        /// editor class is are taken, else CreateDefaultRepositoryItem's.</summary>
        protected BaseEdit(RepositoryItem properties)
        {
            if (properties == null)
            {
                var t = GetType().Assembly.GetType("DevExpress.XtraEditors.Repository.RepositoryItem" + EditorTypeName);
                properties = t != null ? (RepositoryItem)Activator.CreateInstance(t) : CreateDefaultRepositoryItem();
            }
            this.properties = properties;
            properties.OwnerEdit = this;
            properties.PropertiesChanged += (s, e) => OnPropertiesChanged();
            Size = new Size(100, 20);
            // The hosted control takes the tab stop; focusing the editor focuses it.
            TabStop = false;
        }

        [Browsable(false)]
        public RepositoryItem Properties => properties;
        public virtual string EditorTypeName => properties?.EditorTypeName ?? "BaseEdit";
        protected virtual RepositoryItem CreateDefaultRepositoryItem() => new RepositoryItem();

        /// <summary>The WinForms control that shows the value.</summary>
        protected Control EditorControl => editorControl;

        protected void SetEditorControl(Control c)
        {
            editorControl = c;
            c.Dock = DockStyle.Fill;
            c.KeyDown += (s, e) => OnKeyDown(e);
            c.KeyUp += (s, e) => OnKeyUp(e);
            c.KeyPress += (s, e) => OnKeyPress(e);
            c.Click += (s, e) => { properties.RaiseClick(this); OnClick(e); };
            c.DoubleClick += (s, e) => OnDoubleClick(e);
            c.MouseDown += (s, e) => OnMouseDown(e);
            c.MouseUp += (s, e) => OnMouseUp(e);
            c.Enter += (s, e) => properties.RaiseEnter(this);
            c.Leave += (s, e) => properties.RaiseLeave(this);
            Controls.Add(c);
        }

        public event EventHandler EditValueChanged { add => properties.EditValueChanged += value; remove => properties.EditValueChanged -= value; }
        public event ChangingEventHandler EditValueChanging { add => properties.EditValueChanging += value; remove => properties.EditValueChanging -= value; }

        [Bindable(true)]
        public virtual object EditValue { get => editValue; set => SetEditValue(value, true); }


        /// <summary>Takes a new value: EditValueChanging may refuse or change it, then the display
        /// follows and EditValueChanged is raised.</summary>
        protected bool SetEditValue(object value, bool updateDisplay)
        {
            if (Equals(editValue, value)) { if (updateDisplay) UpdateDisplay(); return true; }
            var e = new ChangingEventArgs(editValue, value);
            properties.RaiseEditValueChanging(this, e);
            if (e.Cancel) { UpdateDisplay(); return false; }
            editValue = e.NewValue;
            if (updateDisplay || !Equals(e.NewValue, value)) UpdateDisplay();
            OnEditValueChanged();
            return true;
        }

        protected virtual void OnEditValueChanged()
        {
            properties.RaiseEditValueChanged(this);
        }

        /// <summary>Called when the hosted control changed its value from user input.</summary>
        protected void OnEditorValueChanged(object value) { if (updating == 0) SetEditValue(value, false); }

        /// <summary>Shows EditValue in the hosted control.</summary>
        protected void UpdateDisplay()
        {
            updating++;
            try { ShowValue(editValue); } finally { updating--; }
        }

        protected bool IsUpdating => updating > 0;
        protected virtual void ShowValue(object value) { }

        protected virtual void OnPropertiesChanged() { UpdateDisplay(); }

        /// <summary>The value as it reads in the editor.</summary>
        public virtual string DisplayText => properties.GetDisplayText(editValue);

        public override string Text
        {
            get => DisplayText;
            set => EditValue = value;
        }

        /// <summary>Where the editor's parts are, in its own coordinates.</summary>
        public virtual ViewInfo.BaseEditViewInfo GetViewInfo() => new ViewInfo.BaseEditViewInfo(this);

        protected override void OnGotFocus(EventArgs e)
        {
            base.OnGotFocus(e);
            if (editorControl != null && editorControl.CanFocus) editorControl.Focus();
        }

        protected override void OnValidating(CancelEventArgs e)
        {
            properties.RaiseValidating(this, e);
            base.OnValidating(e);
        }

        internal static bool IsNull(object v) => v == null || v is DBNull;
    }

    /// <summary>A text box editor; EditValue is the typed text (a number with a Numeric mask).</summary>
    public class TextEdit : BaseEdit
    {
        string lastGoodText = "";
        public TextEdit() : this(new RepositoryItemTextEdit()) { }
        protected TextEdit(RepositoryItemTextEdit properties) : base(properties)
        {
            var c = CreateEditorControl();
            SetEditorControl(c);
            c.TextChanged += (s, e) => OnEditorTextChanged();
            c.Validating += (s, e) => OnEditorValidating(e);
            // The edit format shows while the editor has focus, the display format after.
            c.Enter += (s, e) => { if (Properties.DisplayFormat.FormatType != FormatType.None) UpdateDisplay(); };
            c.Leave += (s, e) => { if (Properties.DisplayFormat.FormatType != FormatType.None) UpdateDisplay(); };
            ApplyProperties();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemTextEdit Properties => (RepositoryItemTextEdit)base.Properties;
        protected virtual Control CreateEditorControl() => new TextBox();
        TextBoxBase TextBox => EditorControl as TextBoxBase;

        /// <summary>The text in the hosted control as typed.</summary>
        protected string EditorText { get => EditorControl.Text; set => EditorControl.Text = value ?? ""; }

        protected virtual void OnEditorTextChanged()
        {
            if (IsUpdating) return;
            var t = EditorText;
            // Only a Numeric mask makes typed text go back here; text typed under any other mask
            // type is taken as it is, while DevExpress enforces every mask type as the user types.
            if (!Properties.Mask.IsAcceptable(t) && Properties.Mask.MaskType == Mask.MaskType.Numeric)
            {
                if (Properties.Mask.BeepOnError) System.Media.SystemSounds.Beep.Play();
                EditorText = lastGoodText;
                return;
            }
            lastGoodText = t;
            OnEditorValueChanged(ParseText(t));
        }

        void OnEditorValidating(CancelEventArgs e)
        {
            if (!Properties.Mask.IsAcceptable(EditorText)) UpdateDisplay();
        }

        /// <summary>The value typed text stands for.</summary>
        protected virtual object ParseText(string text)
        {
            if (Properties.Mask.MaskType == Mask.MaskType.Numeric)
                return decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, out var d) ? (object)d : null;
            return text;
        }

        protected override void ShowValue(object value)
        {
            var t = Focused || EditorControl.Focused || Properties.DisplayFormat.FormatType == FormatType.None
                ? FormatEdit(value) : Properties.GetDisplayText(value);
            EditorText = t;
            lastGoodText = EditorText;
        }

        protected virtual string FormatEdit(object value)
            => Properties.EditFormat.FormatType != FormatType.None ? Properties.EditFormat.GetDisplayText(value) : IsNull(value) ? "" : Convert.ToString(value);

        public override string Text { get => EditorText; set => EditValue = ParseText(value); }

        protected override void OnPropertiesChanged()
        {
            ApplyProperties();
            base.OnPropertiesChanged();
        }

        protected virtual void ApplyProperties()
        {
            if (TextBox is TextBox tb)
            {
                tb.PasswordChar = Properties.PasswordChar;
            }
            if (TextBox != null)
            {
                TextBox.ReadOnly = Properties.ReadOnly;
                // A MaxLength of 0 caps the text at 32767 characters in this stub, while in
                // DevExpress 0 means no limit.
                TextBox.MaxLength = Properties.MaxLength > 0 ? Properties.MaxLength : 32767;
            }
        }

        public void SelectAll() { TextBox?.SelectAll(); }
    }

    public class MemoEdit : TextEdit
    {
        public MemoEdit() : base(new RepositoryItemMemoEdit()) { }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemMemoEdit Properties => (RepositoryItemMemoEdit)base.Properties;
        protected override Control CreateEditorControl() => new TextBox { Multiline = true, ScrollBars = ScrollBars.Vertical, AcceptsReturn = true };
    }

    /// <summary>A text editor with buttons beside it; pressing one raises ButtonClick with it.</summary>
    public class ButtonEdit : TextEdit
    {
        readonly Panel leftButtons = new Panel { Dock = DockStyle.Left, Width = 0 };
        readonly Panel rightButtons = new Panel { Dock = DockStyle.Right, Width = 0 };

        public ButtonEdit() : this(new RepositoryItemButtonEdit()) { }
        protected ButtonEdit(RepositoryItemButtonEdit properties) : base(properties)
        {
            Controls.Add(leftButtons);
            Controls.Add(rightButtons);
            EditorControl.BringToFront();
            CreateButtons();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemButtonEdit Properties => (RepositoryItemButtonEdit)base.Properties;
        public event ButtonPressedEventHandler ButtonClick { add => Properties.ButtonClick += value; remove => Properties.ButtonClick -= value; }
        public BorderStyles BorderStyle { get => Properties.BorderStyle; set => Properties.BorderStyle = value; }

        /// <summary>Presses a button: ButtonClick is raised with it.</summary>
        public void PerformClick(EditorButton button)
        {
            if (button == null || !button.Enabled) return;
            OnButtonPressed(button);
        }

        protected virtual void OnButtonPressed(EditorButton button)
        {
            Properties.RaiseButtonClick(this, new ButtonPressedEventArgs(button));
        }

        /// <summary>Buttons the hosted control draws itself (a combo box's arrow).</summary>
        protected virtual bool IsBuiltIn(EditorButton b) => false;

        protected override void OnPropertiesChanged()
        {
            base.OnPropertiesChanged();
            CreateButtons();
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (EditorControl is TextBoxBase tb)
                tb.ReadOnly = Properties.ReadOnly || Properties.TextEditStyle != TextEditStyles.Standard;
        }

        /// <summary>The control that shows an editor button (null when hidden).</summary>
        internal Control ButtonControl(EditorButton button)
        {
            foreach (var p in new[] { leftButtons, rightButtons })
                foreach (Control c in p.Controls) if (c.Tag == button) return c;
            return null;
        }

        public override ViewInfo.BaseEditViewInfo GetViewInfo() => new ViewInfo.ButtonEditViewInfo(this);

        void CreateButtons()
        {
            if (leftButtons == null) return;
            leftButtons.Controls.Clear(); rightButtons.Controls.Clear();
            foreach (var b in Properties.Buttons)
            {
                if (!b.Visible || IsBuiltIn(b)) continue;
                var btn = new Button
                {
                    Text = b.DisplayText, Image = b.Image, Tag = b, Enabled = b.Enabled, TabStop = false,
                    Width = b.Width > 0 ? b.Width : Math.Max(b.Image != null ? b.Image.Width + 8 : 22, TextRenderer.MeasureText(b.DisplayText ?? "", Font).Width + 10),
                    Dock = DockStyle.Left, FlatStyle = FlatStyle.System,
                };
                var current = b;
                btn.Click += (s, e) => PerformClick(current);
                var host = b.IsLeft ? leftButtons : rightButtons;
                host.Controls.Add(btn);
                btn.BringToFront();
            }
            leftButtons.Width = Sum(leftButtons); rightButtons.Width = Sum(rightButtons);
        }

        static int Sum(Panel p) { int w = 0; foreach (Control c in p.Controls) w += c.Width; return w; }

        /// <summary>The width of the buttons at the right, a drop-down's arrow included.</summary>
        internal int RightButtonsWidth => rightButtons.Width + (EditorControl is ComboBox || EditorControl is DateTimePicker ? SystemInformation.VerticalScrollBarWidth : 0);


        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (e.Handled) return;
            foreach (var b in Properties.Buttons)
                if (b.Shortcut != null && b.Shortcut.Key != Keys.None && b.Shortcut.Key == e.KeyData) { PerformClick(b); e.Handled = true; return; }
        }
    }

    /// <summary>A button editor with a drop-down part.</summary>
    public class PopupBaseEdit : ButtonEdit
    {
        public PopupBaseEdit() : this(new RepositoryItemPopupBase()) { }
        protected PopupBaseEdit(RepositoryItemPopupBase properties) : base(properties) { }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemPopupBase Properties => (RepositoryItemPopupBase)base.Properties;
        public event CloseUpEventHandler CloseUp { add => Properties.CloseUp += value; remove => Properties.CloseUp -= value; }
        public event EventHandler Popup { add => Properties.Popup += value; remove => Properties.Popup -= value; }
        public event EventHandler QueryPopUp { add => Properties.QueryPopUp += value; remove => Properties.QueryPopUp -= value; }

        protected override bool IsBuiltIn(EditorButton b)
            => (b.Kind == ButtonPredefines.Combo || b.Kind == ButtonPredefines.DropDown) && !(EditorControl is TextBoxBase);

        /// <summary>A drop-down button opens the popup; the others raise ButtonClick.</summary>
        protected override void OnButtonPressed(EditorButton button)
        {
            if (button.Kind == ButtonPredefines.Combo || button.Kind == ButtonPredefines.DropDown) ShowPopup();
            else base.OnButtonPressed(button);
        }

        public virtual bool IsPopupOpen => EditorControl is ComboBox cb && cb.DroppedDown;
        public virtual void ShowPopup() { if (EditorControl is ComboBox cb) cb.DroppedDown = true; }
        public virtual void ClosePopup() { if (EditorControl is ComboBox cb) cb.DroppedDown = false; }
        public virtual void CancelPopup() { ClosePopup(); }

        protected void RaisePopup() { Properties.RaisePopup(this); }
        protected void RaiseCloseUp() { Properties.RaiseCloseUp(this, new CloseUpEventArgs(EditValue)); }
    }

    /// <summary>A combo box; EditValue is the chosen item (or the typed text).</summary>
    public class ComboBoxEdit : PopupBaseEdit
    {
        public ComboBoxEdit() : this(new RepositoryItemComboBox()) { }
        protected ComboBoxEdit(RepositoryItemComboBox properties) : base(properties)
        {
            var cb = Combo;
            cb.SelectedIndexChanged += (s, e) => { if (!IsUpdating) OnComboSelected(); OnSelectedIndexChanged(); };
            cb.DropDown += (s, e) => RaisePopup();
            cb.DropDownClosed += (s, e) => RaiseCloseUp();
            FillItems();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemComboBox Properties => (RepositoryItemComboBox)base.Properties;
        protected override Control CreateEditorControl() => new DropDownBox { DropDownStyle = ComboBoxStyle.DropDown };
        protected ComboBox Combo => (ComboBox)EditorControl;
        public event EventHandler SelectedIndexChanged;

        protected virtual void OnSelectedIndexChanged()
        {
            SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
        }

        protected virtual void OnComboSelected()
        {
            var i = Combo.SelectedIndex;
            OnEditorValueChanged(i >= 0 && i < Properties.Items.Count ? Properties.Items[i] : (object)Combo.Text);
        }

        protected override void OnEditorTextChanged()
        {
            if (IsUpdating || Combo.SelectedIndex >= 0 || Combo.DropDownStyle == ComboBoxStyle.DropDownList) return;
            OnEditorValueChanged(Combo.Text);
        }

        public int SelectedIndex
        {
            get => Combo.SelectedIndex;
            set => EditValue = value >= 0 && value < Properties.Items.Count ? Properties.Items[value] : null;
        }

        protected virtual void FillItems()
        {
            if (Combo == null) return;
            Combo.BeginUpdate();
            Combo.Items.Clear();
            foreach (var i in Properties.Items) Combo.Items.Add(ItemText(i));
            Combo.EndUpdate();
        }

        protected virtual string ItemText(object item) => Convert.ToString(item);
        protected virtual int IndexOfValue(object value) => Properties.Items.IndexOf(value);

        protected override void ShowValue(object value)
        {
            var i = IsNull(value) ? -1 : IndexOfValue(value);
            if (Combo.SelectedIndex != i) Combo.SelectedIndex = i;
            if (i < 0 && Combo.DropDownStyle != ComboBoxStyle.DropDownList) Combo.Text = IsNull(value) ? "" : Convert.ToString(value);
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (Combo == null) return;
            Combo.DropDownStyle = Properties.TextEditStyle == TextEditStyles.Standard && AllowTyping ? ComboBoxStyle.DropDown : ComboBoxStyle.DropDownList;
            Combo.Enabled = !Properties.ReadOnly;
            Combo.MaxDropDownItems = Math.Max(1, Math.Min(100, Properties.DropDownRows));
        }

        protected virtual bool AllowTyping => true;
        public override string Text { get => Combo.Text; set => EditValue = value; }

        protected override void OnPropertiesChanged()
        {
            FillItems();
            base.OnPropertiesChanged();
        }
    }

    /// <summary>A list of (description, value, image) items; EditValue is the chosen item's value.</summary>
    public class ImageComboBoxEdit : ComboBoxEdit
    {
        public ImageComboBoxEdit() : base(new RepositoryItemImageComboBox()) { }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemImageComboBox Properties => (RepositoryItemImageComboBox)base.Properties;
        protected override bool AllowTyping => false;
        /// <summary>
        /// Only the description shows in the list: images from SmallImages are not drawn, unlike
        /// DevExpress, which draws them beside each item and in the edit box.
        /// </summary>
        protected override string ItemText(object item) => ((ImageComboBoxItem)item).Description;
        protected override int IndexOfValue(object value) => Properties.Items.IndexOf(Properties.Items.GetItem(value));

        protected override void OnComboSelected()
        {
            var i = Combo.SelectedIndex;
            OnEditorValueChanged(i >= 0 ? Properties.Items[i].Value : null);
        }
    }

    /// <summary>A list of the rows of a data source: shows DisplayMember, EditValue is ValueMember.</summary>
    public class LookUpEditBase : PopupBaseEdit
    {
        System.Collections.Generic.List<RepositoryItemLookUpEditBase.KeyValuePair> rows = new System.Collections.Generic.List<RepositoryItemLookUpEditBase.KeyValuePair>();

        protected LookUpEditBase(RepositoryItemLookUpEditBase properties) : base(properties)
        {
            var cb = Combo;
            cb.SelectedIndexChanged += (s, e) => { if (!IsUpdating) OnEditorValueChanged(cb.SelectedIndex >= 0 ? rows[cb.SelectedIndex].Value : null); };
            cb.DropDown += (s, e) => RaisePopup();
            cb.DropDownClosed += (s, e) => RaiseCloseUp();
            FillRows();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemLookUpEditBase Properties => (RepositoryItemLookUpEditBase)base.Properties;
        protected override Control CreateEditorControl() => new DropDownBox { DropDownStyle = ComboBoxStyle.DropDownList };
        protected ComboBox Combo => (ComboBox)EditorControl;
        protected override void OnEditorTextChanged() { }

        IBindingList watched;

        void FillRows()
        {
            if (Combo == null) return;
            // The list is read again when the rows of the data source change (a Fill, an edit).
            var list = Properties.GetDataList() as IBindingList;
            if (list != watched)
            {
                if (watched != null) watched.ListChanged -= OnListChanged;
                watched = list;
                if (watched != null) watched.ListChanged += OnListChanged;
            }
            rows = Properties.GetRows();
            Combo.BeginUpdate();
            Combo.Items.Clear();
            // Each row shows as one line of text here; a LookUpEdit's Columns and a
            // GridLookUpEdit's View are ignored, while DevExpress shows the chosen columns in a
            // grid-like drop-down.
            foreach (var r in rows) Combo.Items.Add(r.Text);
            Combo.EndUpdate();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && watched != null) { watched.ListChanged -= OnListChanged; watched = null; }
            base.Dispose(disposing);
        }

        void OnListChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.ItemMoved) return;
            FillRows();
            UpdateDisplay();
        }

        protected override void ShowValue(object value)
        {
            int index = -1;
            if (!IsNull(value))
                for (int i = 0; i < rows.Count; i++)
                    if (RepositoryItemLookUpEditBase.KeyEquals(rows[i].Value, value)) { index = i; break; }
            Combo.SelectedIndex = index;
        }

        protected override void OnPropertiesChanged()
        {
            FillRows();
            base.OnPropertiesChanged();
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (Combo != null) Combo.Enabled = !Properties.ReadOnly;
        }

        public override string Text { get => Properties.GetDisplayText(EditValue) ?? ""; set { } }

        /// <summary>The data source row of the current value.</summary>
        public object GetSelectedDataRow() => Properties.GetDataSourceRowByKeyValue(EditValue);
        public object GetColumnValue(string fieldName)
        {
            var row = GetSelectedDataRow();
            if (row == null) return null;
            var p = TypeDescriptor.GetProperties(row).Find(fieldName, true);
            return p?.GetValue(row);
        }

        /// <summary>Reads the data source again (after its rows changed).</summary>
        public void RefreshEditValue() { FillRows(); UpdateDisplay(); }
    }

    public class LookUpEdit : LookUpEditBase
    {
        public LookUpEdit() : base(new RepositoryItemLookUpEdit()) { }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemLookUpEdit Properties => (RepositoryItemLookUpEdit)base.Properties;
    }

    public class GridLookUpEdit : LookUpEditBase
    {
        public GridLookUpEdit() : base(new RepositoryItemGridLookUpEdit()) { }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemGridLookUpEdit Properties => (RepositoryItemGridLookUpEdit)base.Properties;
    }

    /// <summary>Shows a DateTime (or nothing) in a DateTimePicker in a .NET date format.</summary>
    static class Picker
    {
        internal static string ToCustomFormat(string f)
        {
            var dtf = CultureInfo.CurrentCulture.DateTimeFormat;
            switch (f)
            {
                case "d": return dtf.ShortDatePattern;
                case "D": return dtf.LongDatePattern;
                case "t": return dtf.ShortTimePattern;
                case "T": return dtf.LongTimePattern;
                case "g": return dtf.ShortDatePattern + " " + dtf.ShortTimePattern;
                case "G": return dtf.ShortDatePattern + " " + dtf.LongTimePattern;
                default: return f;
            }
        }

        /// <summary>The date a value stands for (a DateTime, a time of day or a date text).</summary>
        internal static DateTime? AsDate(object value)
        {
            if (value is DateTime d) return d;
            if (value is TimeSpan t) return DateTime.Today + t;
            if (value is string s && DateTime.TryParse(s, out var p)) return p;
            return null;
        }

        internal static void Show(DateTimePicker p, object value, string format)
        {
            var date = AsDate(value);
            p.Format = DateTimePickerFormat.Custom;
            p.CustomFormat = date.HasValue ? ToCustomFormat(format) : " ";
            p.Invalidate();
            if (!date.HasValue) return;
            var d = date.Value;
            if (d < p.MinDate) d = p.MinDate;
            if (d > p.MaxDate) d = p.MaxDate;
            p.Value = d;
        }
    }

    /// <summary>A date picker that takes a typed date, as Mono's takes none (a digit edits one part of
    /// the date, none when empty): the text typed shows in place of the date and is handed on (Typed) on
    /// Enter, Tab or leaving. A click focuses it, in a tool strip's drop-down too. Mono's calendar changes
    /// nothing when the day clicked is the one it stands on (today, in an empty box): while it is open for
    /// an empty box, the day clicked in it is handed on (Picked).</summary>
    sealed class DateBox : DateTimePicker, IMessageFilter
    {
        string typed;
        internal Action<string> Typed;
        internal Action<DateTime> Picked;
        protected override void OnMouseDown(MouseEventArgs e) { Focus(); base.OnMouseDown(e); }
        internal DateBox() { DropDown += (s, e) => { if (CustomFormat == " ") Application.AddMessageFilter(this); }; }
        protected override void OnGotFocus(EventArgs e) { Application.RemoveMessageFilter(this); base.OnGotFocus(e); }
        public bool PreFilterMessage(ref Message m)
        {
            var h = m.Msg == 0x201 && FromHandle(m.HWnd) is MonthCalendar c ? c.HitTest((short)(long)m.LParam, (int)(long)m.LParam >> 16) : null;
            if (h?.HitArea == MonthCalendar.HitArea.Date) Picked(h.Time);
            return false;
        }
        protected override void OnLeave(EventArgs e) { Take(); base.OnLeave(e); }
        protected override void OnLostFocus(EventArgs e) { Take(); base.OnLostFocus(e); }
        protected override bool ProcessDialogKey(Keys keyData)
        {
            if (keyData == Keys.Enter || keyData == Keys.Tab) Take();
            return base.ProcessDialogKey(keyData);
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            if (e.KeyChar == '\b') typed = (typed ?? "").Substring(0, Math.Max(0, (typed ?? "").Length - 1));
            else if (!char.IsControl(e.KeyChar)) typed += e.KeyChar;
            else return;
            CustomFormat = typed.Length == 0 ? " " : "'" + typed.Replace("'", "") + "'";
            Invalidate();
        }

        void Take()
        {
            if (typed == null) return;
            var t = typed;
            typed = null;
            Typed(t);
        }
    }

    /// <summary>A date picker; EditValue is a DateTime, or null when empty.</summary>
    public class DateEdit : PopupBaseEdit
    {
        public DateEdit() : base(new RepositoryItemDateEdit())
        {
            // A typed date is that day (at 00:00 unless a time is typed); no text clears it, a text that is no date is dropped.
            ((DateBox)DatePicker).Typed = t => { if (t.Trim().Length == 0 || ParseText(t) != null) Text = t; else UpdateDisplay(); };
            ((DateBox)DatePicker).Picked = d => EditValue = ShowsTime ? d.Date + DatePicker.Value.TimeOfDay : d.Date;
            DatePicker.ValueChanged += (s, e) =>
            {
                if (IsUpdating) return;
                // A day picked is that day at 00:00, unless the editor shows the time.
                var d = ShowsTime ? DatePicker.Value : DatePicker.Value.Date;
                Picker.Show(DatePicker, d, PickerFormat);
                OnEditorValueChanged(d);
            };
            // Mono's calendar makes a day cell as high as its font's Height and leaves out a day
            // whose text line is higher, as DejaVu Sans's is: Arial's (or its stand-in's) fits.
            DatePicker.CalendarFont = new Font("Arial", DatePicker.Font.Size);
            DatePicker.DropDown += (s, e) => RaisePopup();
            DatePicker.CloseUp += (s, e) => RaiseCloseUp();
            UpdateDisplay();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemDateEdit Properties => (RepositoryItemDateEdit)base.Properties;
        protected override Control CreateEditorControl() => new DateBox();
        protected DateTimePicker DatePicker => (DateTimePicker)EditorControl;
        protected override void OnEditorTextChanged() { }
        protected override bool IsBuiltIn(EditorButton b) => b.Kind == ButtonPredefines.Combo || b.Kind == ButtonPredefines.DropDown;

        public DateTime DateTime
        {
            get => Picker.AsDate(EditValue) ?? DateTime.MinValue;
            set => EditValue = value;
        }

        string PickerFormat
            => !string.IsNullOrEmpty(Properties.Mask.EditMask) ? Properties.Mask.EditMask : Properties.VistaEditTime ? "g" : "d";
        bool ShowsTime => Picker.ToCustomFormat(PickerFormat).IndexOfAny(new[] { 'h', 'H', 'm' }) >= 0;

        protected override void ShowValue(object value) { Picker.Show(DatePicker, value, PickerFormat); }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (EditorControl is DateTimePicker p) p.Enabled = !Properties.ReadOnly;
        }

        // A typed date is read in the order of the format it is shown in (its mask, where it has one).
        protected override object ParseText(string text)
        {
            var c = (CultureInfo)CultureInfo.CurrentCulture.Clone();
            if (PickerFormat.Length > 1) c.DateTimeFormat.ShortDatePattern = PickerFormat;
            return DateTime.TryParse(text, c, DateTimeStyles.None, out var d) ? (object)d : null;
        }
        public override string Text { get => IsNull(EditValue) ? "" : Properties.GetDisplayText(EditValue); set => EditValue = ParseText(value); }
        /// <summary>
        /// IsPopupOpen is always false and ClosePopup does nothing in this stub, so callers can
        /// neither see nor close an open calendar; DevExpress reports its open popup and closes it.
        /// </summary>
        public override bool IsPopupOpen => false;
        /// <summary>
        /// The calendar opens only when the posted Alt+Down keystroke is processed, not within this
        /// call, unlike DevExpress, which opens its popup at once.
        /// </summary>
        public override void ShowPopup() { DatePicker.Focus(); SendKeys.Send("%{DOWN}"); }
        public override void ClosePopup() { }
    }

    public class BaseSpinEdit : ButtonEdit
    {
        protected BaseSpinEdit(RepositoryItemBaseSpinEdit properties) : base(properties) { }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemBaseSpinEdit Properties => (RepositoryItemBaseSpinEdit)base.Properties;
        protected override void OnEditorTextChanged() { }
        /// <summary>The spin buttons are the hosted control's; buttons the program tags are shown.</summary>
        protected override bool IsBuiltIn(EditorButton b) => b.Tag == null;
    }

    /// <summary>A combo box whose open list takes Enter and Escape, as DevExpress's popups do, so they do not reach the
    /// dialog's accept or cancel button (Mono's ComboBox lets them through).</summary>
    sealed class DropDownBox : ComboBox
    {
        protected override bool IsInputKey(Keys keyData) => DroppedDown && (keyData == Keys.Enter || keyData == Keys.Escape) || base.IsInputKey(keyData);
    }

    /// <summary>A text box with spin buttons: the buttons and the Up and Down keys call Spin.</summary>
    sealed class TimeUpDown : UpDownBase
    {
        internal Action<int> Spin;
        public override void UpButton() => Spin?.Invoke(1);
        public override void DownButton() => Spin?.Invoke(-1);
        protected override void UpdateEditText() { }

        /// <summary>The text box of an up-down control.</summary>
        internal static TextBox Box(UpDownBase u)
        {
            foreach (Control c in u.Controls) if (c is TextBox t) return t;
            return null;
        }
    }

    /// <summary>A time editor: a time is typed, or the spin buttons and the Up and Down keys step
    /// the hour, minute or second under the caret. EditValue and Time are a DateTime whose time of
    /// day is shown, whatever its date.</summary>
    public class TimeEdit : BaseSpinEdit
    {
        public TimeEdit() : base(new RepositoryItemTimeEdit())
        {
            ((TimeUpDown)EditorControl).Spin = Spin;
            TimeUpDown.Box((UpDownBase)EditorControl).KeyPress += (s, e) => { if (!char.IsControl(e.KeyChar)) { e.Handled = true; TypeChar(e.KeyChar); } };
            UpdateDisplay();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemTimeEdit Properties => (RepositoryItemTimeEdit)base.Properties;
        protected override Control CreateEditorControl() => new TimeUpDown();
        string TimeFormat => Picker.ToCustomFormat(!string.IsNullOrEmpty(Properties.Mask.EditMask) ? Properties.Mask.EditMask : "t");
        public DateTime Time { get => Picker.AsDate(EditValue) ?? DateTime.MinValue; set => EditValue = value; }

        protected override void ShowValue(object value)
        {
            var d = Picker.AsDate(value);
            EditorText = d.HasValue ? d.Value.ToString(TimeFormat) : "";
        }

        /// <summary>Typed text: a time keeps the value's date, no text clears the value.</summary>
        protected override void OnEditorTextChanged()
        {
            if (IsUpdating) return;
            if (EditorText.Trim().Length == 0) OnEditorValueChanged(null);
            else if (DateTime.TryParse(EditorText, CultureInfo.CurrentCulture, DateTimeStyles.NoCurrentDateDefault, out var t))
                OnEditorValueChanged(Time.Date + t.TimeOfDay);
        }

        /// <summary>A typed digit takes the place of the next digit from the caret on (an empty
        /// editor shows 00:00 first), and the caret passes it: 0830 typed from the start is 08:30.
        /// A typed separator passes the next one; other characters are refused.</summary>
        void TypeChar(char c)
        {
            var box = TimeUpDown.Box((UpDownBase)EditorControl);
            var text = EditorText.Length > 0 ? EditorText : Time.Date.ToString(TimeFormat);
            int i = box.SelectionStart;
            if (!char.IsDigit(c)) { i = text.IndexOf(c, Math.Min(i, text.Length)); if (i >= 0) box.Select(i + 1, 0); return; }
            while (i < text.Length && !char.IsDigit(text[i])) i++;
            if (i == text.Length) return;
            EditorText = text.Remove(i, 1).Insert(i, c.ToString());
            box.Select(i + 1, 0);
        }

        /// <summary>Steps the part under the caret (hour, minute, second) by one, round the day.</summary>
        void Spin(int step)
        {
            var box = TimeUpDown.Box((UpDownBase)EditorControl);
            int caret = box.SelectionStart;
            var before = EditorText.Substring(0, Math.Min(caret, EditorText.Length));
            int part = before.Split(new[] { CultureInfo.CurrentCulture.DateTimeFormat.TimeSeparator }, StringSplitOptions.None).Length - 1;
            long ticks = part == 0 ? TimeSpan.TicksPerHour : part == 1 ? TimeSpan.TicksPerMinute : TimeSpan.TicksPerSecond;
            long day = TimeSpan.TicksPerDay;
            EditValue = Time.Date + new TimeSpan(((Time.TimeOfDay.Ticks + step * ticks) % day + day) % day);
            box.SelectionStart = Math.Min(caret, EditorText.Length);
        }

        protected override object ParseText(string text) => DateTime.TryParse(text, out var d) ? (object)d : null;
        public override string Text { get => IsNull(EditValue) ? "" : Properties.GetDisplayText(EditValue); set => EditValue = ParseText(value); }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (EditorControl != null) EditorControl.Enabled = !Properties.ReadOnly;
        }
    }

    /// <summary>A number spinner; EditValue is a decimal kept between MinValue and MaxValue.</summary>
    public class SpinEdit : BaseSpinEdit
    {
        public SpinEdit() : base(new RepositoryItemSpinEdit())
        {
            Spinner.ValueChanged += (s, e) => { if (!IsUpdating) OnEditorValueChanged(Spinner.Value); };
            // Mono's NumericUpDown raises nothing for typed text: the number is taken as it is typed.
            TimeUpDown.Box(Spinner).TextChanged += (s, e) =>
            {
                if (!IsUpdating && decimal.TryParse(Spinner.Text, NumberStyles.Number, CultureInfo.CurrentCulture, out var d))
                    OnEditorValueChanged(Math.Min(Math.Max(d, Spinner.Minimum), Spinner.Maximum));
            };
            EditValue = 0m;
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemSpinEdit Properties => (RepositoryItemSpinEdit)base.Properties;
        protected override Control CreateEditorControl() => new NumericUpDown { Minimum = decimal.MinValue, Maximum = decimal.MaxValue };
        protected NumericUpDown Spinner => (NumericUpDown)EditorControl;
        public decimal Value { get => EditValue == null ? 0m : Convert.ToDecimal(EditValue); set => EditValue = value; }

        bool HasRange => Properties.MinValue != 0m || Properties.MaxValue != 0m;

        public override object EditValue
        {
            get => base.EditValue;
            set
            {
                if (value != null && !(value is DBNull) && HasRange)
                {
                    var d = Convert.ToDecimal(value);
                    if (d < Properties.MinValue) value = Properties.MinValue;
                    else if (d > Properties.MaxValue) value = Properties.MaxValue;
                }
                base.EditValue = value;
            }
        }

        /// <summary>Right to left, the spin buttons go to the left of the number (Mono's text box
        /// puts the number right under them).</summary>
        protected override void OnRightToLeftChanged(EventArgs e)
        {
            base.OnRightToLeftChanged(e);
            Spinner.UpDownAlign = RightToLeft == RightToLeft.Yes ? LeftRightAlignment.Left : LeftRightAlignment.Right;
        }

        protected override void ShowValue(object value)
        {
            var d = IsNull(value) ? 0m : Convert.ToDecimal(value);
            if (d < Spinner.Minimum) d = Spinner.Minimum;
            if (d > Spinner.Maximum) d = Spinner.Maximum;
            Spinner.Value = d;
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (!(EditorControl is NumericUpDown n)) return;
            n.Minimum = HasRange ? Properties.MinValue : decimal.MinValue;
            n.Maximum = HasRange ? Properties.MaxValue : decimal.MaxValue;
            n.Increment = Properties.Increment;
            // A "d" mask takes whole numbers only.
            n.DecimalPlaces = Properties.IsFloatValue && !(Properties.Mask.EditMask ?? "").StartsWith("d", StringComparison.OrdinalIgnoreCase) ? 2 : 0;
            n.ReadOnly = Properties.ReadOnly;
        }
    }

    /// <summary>A check box; EditValue is ValueChecked / ValueUnchecked of the properties.</summary>
    public class CheckEdit : BaseEdit
    {
        public CheckEdit() : base(new RepositoryItemCheckEdit())
        {
            SetEditorControl(new CheckBox { Text = Properties.Caption });
            Box.CheckStateChanged += (s, e) =>
            {
                if (IsUpdating) return;
                OnEditorValueChanged(Properties.GetValue(Box.CheckState));
            };
            EditValue = false;
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemCheckEdit Properties => (RepositoryItemCheckEdit)base.Properties;
        CheckBox Box => (CheckBox)EditorControl;
        public event EventHandler CheckedChanged { add => Properties.CheckedChanged += value; remove => Properties.CheckedChanged -= value; }

        public bool Checked { get => CheckState == CheckState.Checked; set => CheckState = value ? CheckState.Checked : CheckState.Unchecked; }
        CheckState CheckState { get => Properties.GetCheckState(EditValue); set => EditValue = Properties.GetValue(value); }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            Properties.RaiseCheckedChanged(this);
        }

        protected override void ShowValue(object value)
        {
            Box.ThreeState = Properties.AllowGrayed;
            Box.CheckState = Properties.GetCheckState(value);
        }

        protected override void OnPropertiesChanged()
        {
            if (EditorControl is CheckBox b) { b.Text = Properties.Caption; b.AutoCheck = !Properties.ReadOnly; }
            base.OnPropertiesChanged();
        }

        public override string Text { get => Properties.Caption; set => Properties.Caption = value; }
    }

    /// <summary>An image; EditValue is the picture's bytes (or an Image).</summary>
    public class PictureEdit : BaseEdit
    {
        /// <summary>
        /// Properties.ShowMenu is not read: no context menu for cut, copy, paste or load is
        /// offered, unlike DevExpress's PictureEdit, which offers one.
        /// </summary>
        public PictureEdit() : base(new RepositoryItemPictureEdit())
        {
            SetEditorControl(new PictureBox { SizeMode = PictureBoxSizeMode.Zoom });
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemPictureEdit Properties => (RepositoryItemPictureEdit)base.Properties;
        PictureBox Box => (PictureBox)EditorControl;

        protected override void ShowValue(object value)
        {
            if (value is Image img) Box.Image = img;
            else if (value is byte[] bytes && bytes.Length > 0)
            {
                try { Box.Image = Image.FromStream(new MemoryStream(bytes)); } catch (ArgumentException) { Box.Image = null; }
            }
            else Box.Image = null;
            // Squeeze and every size mode other than Stretch and Clip show as Zoom here, which
            // also enlarges a small image; DevExpress's Squeeze shrinks only an image too large
            // for the editor.
            Box.SizeMode = Properties.SizeMode == PictureSizeMode.Stretch ? PictureBoxSizeMode.StretchImage
                : Properties.SizeMode == PictureSizeMode.Clip ? PictureBoxSizeMode.Normal : PictureBoxSizeMode.Zoom;
        }
    }

    /// <summary>A colour chooser (ColorDialog); EditValue is a Color, or its ARGB number.</summary>
    public class ColorEdit : PopupBaseEdit
    {
        public ColorEdit() : base(new RepositoryItemColorEdit())
        {
            Properties.TextEditStyle = TextEditStyles.DisableTextEditor;
            EditorControl.Click += (s, e) => ShowPopup();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemColorEdit Properties => (RepositoryItemColorEdit)base.Properties;
        protected override bool IsBuiltIn(EditorButton b) => false;

        Color Color
        {
            get => EditValue is Color c ? c : EditValue is int i ? Color.FromArgb(i) : Color.Empty;
            set => EditValue = Properties.StoreColorAsInteger ? (object)value.ToArgb() : value;
        }

        /// <summary>
        /// A modal ColorDialog opens here, and Cancel keeps the value; DevExpress opens a drop-down
        /// palette under the editor instead.
        /// </summary>
        public override void ShowPopup()
        {
            using (var d = new ColorDialog { Color = Color })
                if (d.ShowDialog(FindForm()) == DialogResult.OK) Color = d.Color;
        }

        protected override void ShowValue(object value)
        {
            var c = value is Color col ? col : value is int i ? Color.FromArgb(i) : Color.Empty;
            EditorControl.BackColor = c.IsEmpty ? SystemColors.Window : Color.FromArgb(255, c);
            EditorText = c.IsEmpty ? "" : Properties.ColorText == ColorText.Integer ? c.ToArgb().ToString() : c.IsNamedColor ? c.Name : $"{c.R}, {c.G}, {c.B}";
        }

        protected override object ParseText(string text) => EditValue;
    }

    /// <summary>Radio buttons built from Properties.Items; EditValue is the chosen item's value.</summary>
    public class RadioGroup : BaseEdit
    {
        readonly FlowLayoutPanel panel = new FlowLayoutPanel { FlowDirection = FlowDirection.TopDown, WrapContents = false, AutoScroll = true };
        public RadioGroup() : base(new RepositoryItemRadioGroup())
        {
            SetEditorControl(panel);
            Build();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]

        public new RepositoryItemRadioGroup Properties => (RepositoryItemRadioGroup)base.Properties;
        public event EventHandler SelectedIndexChanged;
        int picked = -1; // the item chosen last, told apart from items of the same value

        public int SelectedIndex
        {
            get
            {
                if (picked >= 0 && picked < Properties.Items.Count && Equals(Properties.Items[picked].Value, EditValue)) return picked;
                for (int i = 0; i < Properties.Items.Count; i++) if (Equals(Properties.Items[i].Value, EditValue)) return i;
                return -1;
            }
            set { Pick(value, value >= 0 && value < Properties.Items.Count ? Properties.Items[value].Value : null); }
        }

        void Pick(int index, object value)
        {
            bool same = Equals(value, EditValue) && index != picked;
            picked = index;
            EditValue = value;
            if (same) { UpdateDisplay(); SelectedIndexChanged?.Invoke(this, EventArgs.Empty); }
        }

        void Build()
        {
            panel.Controls.Clear();
            for (int i = 0; i < Properties.Items.Count; i++)
            {
                var item = Properties.Items[i];
                int index = i;
                var rb = new RadioButton { Text = item.Description, AutoSize = true, Enabled = item.Enabled, Tag = item };
                rb.CheckedChanged += (s, e) => { if (rb.Checked && !IsUpdating) Pick(index, item.Value); };
                panel.Controls.Add(rb);
            }
            UpdateDisplay();
        }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
        }

        protected override void ShowValue(object value)
        {
            var index = SelectedIndex;
            for (int i = 0; i < panel.Controls.Count; i++) ((RadioButton)panel.Controls[i]).Checked = i == index;
        }

        protected override void OnPropertiesChanged()
        {
            if (panel.Controls.Count != Properties.Items.Count) Build();
            base.OnPropertiesChanged();
        }
    }

    public class ProgressBarBaseControl : BaseEdit
    {
        /// <summary>
        /// ShowTitle and PercentView are not read, so the bar never shows its position as text;
        /// DevExpress's bar does when ShowTitle is set.
        /// </summary>
        protected ProgressBarBaseControl(RepositoryItemBaseProgressBar properties) : base(properties)
        {
            SetEditorControl(new ProgressBar());
        }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemBaseProgressBar Properties => (RepositoryItemBaseProgressBar)base.Properties;
        protected ProgressBar Bar => (ProgressBar)EditorControl;

        protected override void OnPropertiesChanged()
        {
            if (Bar != null) { Bar.Minimum = Properties.Minimum; Bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum); Bar.Step = Properties.Step; }
            base.OnPropertiesChanged();
        }
    }

    /// <summary>A progress bar; Position (EditValue) stays between Minimum and Maximum.</summary>
    public class ProgressBarControl : ProgressBarBaseControl
    {
        public ProgressBarControl() : base(new RepositoryItemProgressBar()) { EditValue = 0; }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemProgressBar Properties => (RepositoryItemProgressBar)base.Properties;

        public int Position
        {
            get => EditValue == null ? 0 : Convert.ToInt32(EditValue);
            set => EditValue = Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value));
        }

        public void Increment(int value) { Position += value; }
        public void PerformStep() { Position += Properties.Step; }

        protected override void ShowValue(object value)
        {
            var p = IsNull(value) ? 0 : Convert.ToInt32(value);
            Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, p));
        }
    }

    public class MarqueeProgressBarControl : ProgressBarBaseControl
    {
        public MarqueeProgressBarControl() : base(new RepositoryItemMarqueeProgressBar())
        {
            Bar.Style = ProgressBarStyle.Marquee;
        }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemMarqueeProgressBar Properties => (RepositoryItemMarqueeProgressBar)base.Properties;
    }

    /// <summary>A track bar; EditValue is its position.</summary>
    public class TrackBarControl : BaseEdit
    {
        public TrackBarControl() : this(new RepositoryItemTrackBar()) { }
        protected TrackBarControl(RepositoryItemTrackBar properties) : base(properties)
        {
            SetEditorControl(CreateTrack());
            if (EditorControl is TrackBar t) t.ValueChanged += (s, e) => { if (!IsUpdating) OnEditorValueChanged(t.Value); };
            OnPropertiesChanged();
        }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemTrackBar Properties => (RepositoryItemTrackBar)base.Properties;
        protected virtual Control CreateTrack() => new TrackBar();
        public int Value { get => EditValue == null ? 0 : Convert.ToInt32(EditValue); set => EditValue = value; }

        protected override void ShowValue(object value)
        {
            if (EditorControl is TrackBar t && value is int v) t.Value = Math.Max(t.Minimum, Math.Min(t.Maximum, v));
        }

        protected override void OnPropertiesChanged()
        {
            if (EditorControl is TrackBar t)
            {
                t.Minimum = Properties.Minimum; t.Maximum = Math.Max(Properties.Minimum, Properties.Maximum);
                t.TickFrequency = Math.Max(1, Properties.TickFrequency);
            }
            base.OnPropertiesChanged();
        }
    }

    /// <summary>A track bar with two thumbs; EditValue is the chosen TrackBarRange. It is drawn by
    /// the painter of its view info (a subclass finds its own view info by its editor name).</summary>
    public class RangeTrackBarControl : TrackBarControl
    {
        int dragging = -1;
        public RangeTrackBarControl() : base(null) { }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemRangeTrackBar Properties => (RepositoryItemRangeTrackBar)base.Properties;
        public override string EditorTypeName => "RangeTrackBarControl";
        public new TrackBarRange Value { get => EditValue is TrackBarRange r ? r : new TrackBarRange(Properties.Minimum, Properties.Minimum); set => EditValue = value; }
        protected override RepositoryItem CreateDefaultRepositoryItem() => new RepositoryItemRangeTrackBar();

        protected override Control CreateTrack()
        {
            var c = new DoubleBufferedControl();
            c.Paint += (s, e) => PaintTrack(e.Graphics);
            c.MouseDown += (s, e) => { dragging = NearestThumb(e.X); Drag(e.X); };
            c.MouseMove += (s, e) => { if (e.Button == MouseButtons.Left) Drag(e.X); };
            c.MouseUp += (s, e) => dragging = -1;
            return c;
        }

        /// <summary>The view info of the editor's kind: ViewInfo.(EditorTypeName)ViewInfo where the
        /// editor class is, else RangeTrackBarViewInfo.</summary>
        ViewInfo.RangeTrackBarViewInfo CreateViewInfo()
        {
            var t = GetType().Assembly.GetType("DevExpress.XtraEditors.ViewInfo." + EditorTypeName + "ViewInfo");
            var vi = t != null && typeof(ViewInfo.RangeTrackBarViewInfo).IsAssignableFrom(t)
                ? (ViewInfo.RangeTrackBarViewInfo)Activator.CreateInstance(t, base.Properties)
                : new ViewInfo.RangeTrackBarViewInfo(base.Properties);
            vi.Bounds = EditorControl.ClientRectangle;
            vi.Value = Value;
            return vi;
        }

        void PaintTrack(Graphics g)
        {
            var vi = CreateViewInfo();
            using (var cache = new Utils.Drawing.GraphicsCache(g))
                vi.GetTrackPainter().DrawObject(new Drawing.TrackBarObjectInfoArgs(cache, vi, Properties.Appearance) { Bounds = vi.Bounds });
        }

        int NearestThumb(int x)
        {
            var vi = CreateViewInfo();
            return Math.Abs(x - vi.MinThumbPos.X) <= Math.Abs(x - vi.MaxThumbPos.X) ? 0 : 1;
        }

        void Drag(int x)
        {
            if (dragging < 0) return;
            var v = CreateViewInfo().ValueAt(x);
            var r = Value;
            r = dragging == 0 ? new TrackBarRange(Math.Min(v, r.Maximum), r.Maximum) : new TrackBarRange(r.Minimum, Math.Max(v, r.Minimum));
            if (!r.Equals(Value)) OnEditorValueChanged(r);
            EditorControl.Invalidate();
        }

        protected override void ShowValue(object value) { EditorControl?.Invalidate(); }

        class DoubleBufferedControl : Control
        {
            public DoubleBufferedControl() { DoubleBuffered = true; SetStyle(ControlStyles.ResizeRedraw, true); }
        }
    }

    public class SimpleButton : Button, ISupportLookAndFeel
    {
        Font font;
        public SimpleButton()
        {
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
        }
        /// <summary>Its own or its appearance's font: a parent's font is not taken, as the editors draw with their appearance.</summary>
        public override Font Font { get => font ?? DefaultFont; set { font = value; base.Font = value; } }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public object StyleController { get; set; }
        public ImageLocation ImageLocation
        {
            get => imageLocation;
            set
            {
                imageLocation = value;
                // Only four locations are mapped; any other value leaves the image alignment and
                // text relation as they were, while DevExpress places the image at each location.
                switch (value)
                {
                    case ImageLocation.MiddleLeft: ImageAlign = ContentAlignment.MiddleLeft; TextImageRelation = TextImageRelation.ImageBeforeText; break;
                    case ImageLocation.MiddleRight: ImageAlign = ContentAlignment.MiddleRight; TextImageRelation = TextImageRelation.TextBeforeImage; break;
                    case ImageLocation.TopCenter: ImageAlign = ContentAlignment.TopCenter; TextImageRelation = TextImageRelation.ImageAboveText; break;
                    case ImageLocation.MiddleCenter: ImageAlign = ContentAlignment.MiddleCenter; break;
                }
            }
        }
        ImageLocation imageLocation;
        public string ToolTip { get; set; }
    }

    /// <summary>A button that opens its DropDownControl (a popup menu) under itself.</summary>
    public class DropDownButton : SimpleButton
    {
        public IDXDropDownControl DropDownControl { get; set; }
        public object MenuManager { get; set; }

        protected override void OnClick(EventArgs e)
        {
            base.OnClick(e);
            // Any click on the button opens the drop-down in this stub; DevExpress's
            // DropDownButton has a separate arrow part that opens it, and a click on the rest only
            // raises Click unless the button is set to act as a drop-down.
            DropDownControl?.Show(this, new Point(0, Height));
        }
    }

    public class LabelControl : Label
    {
        public LabelControl()
        {
            AutoSize = true;
            Appearance.Changed += (s, e) => ApplyAppearance();
        }
        public AppearanceObject Appearance { get; } = new AppearanceObject();

        void ApplyAppearance()
        {
            Appearance.ApplyTo(this);
            var h = Appearance.TextOptions.HAlignment;
            // Only the horizontal alignment is taken and the text is always centred vertically,
            // while DevExpress also places the text by TextOptions.VAlignment.
            TextAlign = h == HorzAlignment.Center ? ContentAlignment.MiddleCenter : h == HorzAlignment.Far ? ContentAlignment.MiddleRight : ContentAlignment.MiddleLeft;
        }
    }

    public class PanelControl : Panel, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
        public new BorderStyles BorderStyle
        {
            get => borderStyle;
            set { borderStyle = value; base.BorderStyle = value == BorderStyles.NoBorder ? System.Windows.Forms.BorderStyle.None : System.Windows.Forms.BorderStyle.FixedSingle; }
        }
        BorderStyles borderStyle;
    }
}

namespace DevExpress.XtraEditors
{
    public class SplitGroupPanel : Panel { }

    /// <summary>Two panels and a splitter (a SplitContainer); Collapsed hides CollapsePanel.</summary>
    public class SplitContainerControl : SplitContainer
    {
        bool collapsed;
        // Panel1 keeps its size (SplitterPosition) as the control is resized.
        public SplitContainerControl() { Orientation = Orientation.Vertical; FixedPanel = FixedPanel.Panel1; }
        public SplitCollapsePanel CollapsePanel { get; set; }
        public bool FireScrollEventOnMouseWheel { get; set; }
        public bool Horizontal { get => Orientation == Orientation.Vertical; set => Orientation = value ? Orientation.Vertical : Orientation.Horizontal; }
        public int SplitterPosition
        {
            get => SplitterDistance;
            set { try { SplitterDistance = value; } catch (ArgumentException) { } catch (InvalidOperationException) { } }
        }
        public bool Collapsed
        {
            get => collapsed;
            set
            {
                collapsed = value;
                Panel1Collapsed = value && CollapsePanel == SplitCollapsePanel.Panel1;
                Panel2Collapsed = value && CollapsePanel == SplitCollapsePanel.Panel2;
            }
        }
    }

    /// <summary>A list of check boxes (a CheckedListBox) kept in step with its Items.</summary>
    public class CheckedListBoxControl : BaseControl
    {
        readonly CheckedListBox list = new CheckedListBox { Dock = DockStyle.Fill, IntegralHeight = false };
        bool filling;
        public CheckedListBoxControl()
        {
            Controls.Add(list);
            Items.CollectionChanged += (s, e) => Fill();
            Items.ItemChecked += i => { if (!filling) { var n = Items.IndexOf(i); if (n >= 0) list.SetItemCheckState(n, i.CheckState); } };
            list.ItemCheck += (s, e) =>
            {
                if (filling) return;
                if (!Items[e.Index].Enabled) { e.NewValue = e.CurrentValue; return; }
                filling = true; Items[e.Index].CheckState = e.NewValue; filling = false;
            };
        }
        public CheckedListBoxItemCollection Items { get; } = new CheckedListBoxItemCollection();
        public bool CheckOnClick { get => list.CheckOnClick; set => list.CheckOnClick = value; }
        public HighlightStyle HighlightedItemStyle { get; set; }
        public override ContextMenuStrip ContextMenuStrip { get => list.ContextMenuStrip; set => list.ContextMenuStrip = value; }

        void Fill()
        {
            filling = true;
            list.BeginUpdate();
            list.Items.Clear();
            foreach (var i in Items) list.Items.Add(i.ToString(), i.CheckState);
            list.EndUpdate();
            filling = false;
        }
    }
}
