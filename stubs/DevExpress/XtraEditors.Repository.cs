// Stand-in for DevExpress.XtraEditors.Repository: the settings ("Properties") of each editor. An item
// may stand alone (grid columns, bar edit items) and hosts an editor through CreateEditor().
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors.Repository
{
    public enum ScrollThumbStyle { Rectangle, ArrowDownRight }

    public struct TrackBarRange
    {
        public TrackBarRange(int minimum, int maximum) { Minimum = minimum; Maximum = maximum; }
        public int Minimum { get; set; }
        public int Maximum { get; set; }
    }

    /// <summary>Settings shared by all editors; the editor that owns them reads them back.</summary>
    public class RepositoryItem : Component, ISupportInitialize
    {
        bool readOnly;
        public event EventHandler PropertiesChanged;
        public event EventHandler EditValueChanged;
        public event ChangingEventHandler EditValueChanging;
        public event EventHandler Enter, Leave, Click;
        public event CancelEventHandler Validating;

        public string Name { get; set; }
        public object Tag { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public bool AutoHeight { get; set; } = true;
        public BorderStyles BorderStyle { get; set; }
        public bool ReadOnly { get => readOnly; set { readOnly = value; OnPropertiesChanged(); } }
        public bool AllowFocused { get; set; } = true;
        public bool UseParentBackground { get; set; }
        public string AccessibleName { get; set; }
        public string AccessibleDescription { get; set; }
        /// <summary>
        /// NullValuePrompt is only stored and copied: no editor here shows it, while a DevExpress
        /// editor shows it as a dimmed hint when it is empty.
        /// </summary>
        public string NullValuePrompt { get; set; }
        public bool NullValuePromptShowForEmptyValue { get; set; }
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public FormatInfo EditFormat { get; } = new FormatInfo();
        /// <summary>
        /// EditValueChangedFiringMode is ignored in this stub: EditValueChanged is raised at once
        /// on every change, while DevExpress, in Buffered mode, holds it back until typing pauses.
        /// </summary>
        public EditValueChangedFiringMode EditValueChangedFiringMode { get; set; }
        public virtual string EditorTypeName => "BaseEdit";

        /// <summary>The editor these settings belong to (null for a stand-alone item).</summary>
        public BaseEdit OwnerEdit { get; internal set; }

        /// <summary>
        /// BeginInit does nothing in this stub, so setters called before EndInit still raise
        /// PropertiesChanged one by one; DevExpress holds change notifications back until EndInit.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { OnPropertiesChanged(); }

        /// <summary>A new editor using a copy of these settings, as grids and bars host them; it
        /// takes them again when they change, and raises this item's events.</summary>
        public BaseEdit CreateEditor()
        {
            var ed = CreateEditorCore();
            ed.Properties.Assign(this);
            EventHandler follow = null;
            follow = (s, e) => { if (ed.IsDisposed) PropertiesChanged -= follow; else ed.Properties.AssignSettings(this); };
            PropertiesChanged += follow;
            return ed;
        }

        protected virtual BaseEdit CreateEditorCore() => new TextEdit();

        /// <summary>Copies settings and event handlers from another item.</summary>
        public virtual void Assign(RepositoryItem item)
        {
            if (item == null || item == this) return;
            AssignSettings(item);
            ForwardEvents(item);
        }

        protected internal virtual void AssignSettings(RepositoryItem item)
        {
            // Only the settings named here are copied: Appearance, AccessibleName,
            // AccessibleDescription, UseParentBackground, NullValuePromptShowForEmptyValue and
            // EditValueChangedFiringMode keep their own values, while DevExpress's Assign takes
            // the other item's settings whole.
            Name = item.Name; Tag = item.Tag; readOnly = item.readOnly; AutoHeight = item.AutoHeight; BorderStyle = item.BorderStyle;
            AllowFocused = item.AllowFocused; NullValuePrompt = item.NullValuePrompt;
            CopyFormat(item.DisplayFormat, DisplayFormat); CopyFormat(item.EditFormat, EditFormat);
            LookAndFeel.Assign(item.LookAndFeel);
        }

        /// <summary>Events raised here are raised on the other item too.</summary>
        protected virtual void ForwardEvents(RepositoryItem item)
        {
            EditValueChanged += (s, e) => item.EditValueChanged?.Invoke(s, e);
            EditValueChanging += (s, e) => item.EditValueChanging?.Invoke(s, e);
            Validating += (s, e) => item.Validating?.Invoke(s, e);
            Enter += (s, e) => item.Enter?.Invoke(s, e);
            Leave += (s, e) => item.Leave?.Invoke(s, e);
            Click += (s, e) => item.Click?.Invoke(s, e);
        }

        static void CopyFormat(FormatInfo from, FormatInfo to) { to.FormatType = from.FormatType; to.FormatString = from.FormatString; to.Format = from.Format; }

        /// <summary>How a value reads in a cell or a label.</summary>
        public virtual string GetDisplayText(object editValue) => DisplayFormat.GetDisplayText(editValue);

        protected internal virtual void OnPropertiesChanged() { PropertiesChanged?.Invoke(this, EventArgs.Empty); }
        protected internal void RaiseEditValueChanged(object sender) { EditValueChanged?.Invoke(sender, EventArgs.Empty); }
        protected internal void RaiseEditValueChanging(object sender, ChangingEventArgs e) { EditValueChanging?.Invoke(sender, e); }
        protected internal void RaiseValidating(object sender, CancelEventArgs e) { Validating?.Invoke(sender, e); }
        protected internal void RaiseEnter(object sender) { Enter?.Invoke(sender, EventArgs.Empty); }
        protected internal void RaiseLeave(object sender) { Leave?.Invoke(sender, EventArgs.Empty); }
        protected internal void RaiseClick(object sender) { Click?.Invoke(sender, EventArgs.Empty); }
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        char passwordChar;
        int maxLength;
        public MaskProperties Mask { get; } = new MaskProperties();
        public char PasswordChar { get => passwordChar; set { passwordChar = value; OnPropertiesChanged(); } }
        public int MaxLength { get => maxLength; set { maxLength = value; OnPropertiesChanged(); } }
        public bool ValidateOnEnterKey { get; set; }
        public override string EditorTypeName => "TextEdit";
        protected override BaseEdit CreateEditorCore() => new TextEdit();

        protected internal override void AssignSettings(RepositoryItem item)
        {
            base.AssignSettings(item);
            if (item is RepositoryItemTextEdit t)
            {
                passwordChar = t.passwordChar; maxLength = t.maxLength; ValidateOnEnterKey = t.ValidateOnEnterKey;
                Mask.EditMask = t.Mask.EditMask; Mask.MaskType = t.Mask.MaskType; Mask.UseMaskAsDisplayFormat = t.Mask.UseMaskAsDisplayFormat;
            }
        }
    }

    public class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        public override string EditorTypeName => "MemoEdit";
        protected override BaseEdit CreateEditorCore() => new MemoEdit();
    }

    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        TextEditStyles textEditStyle;
        public RepositoryItemButtonEdit() { Buttons.CollectionChanged += (s, e) => OnPropertiesChanged(); }
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        public TextEditStyles TextEditStyle { get => textEditStyle; set { textEditStyle = value; OnPropertiesChanged(); } }
        public event ButtonPressedEventHandler ButtonClick;
        public override string EditorTypeName => "ButtonEdit";
        protected override BaseEdit CreateEditorCore() => new ButtonEdit();

        protected internal void RaiseButtonClick(object sender, ButtonPressedEventArgs e)
        {
            ButtonClick?.Invoke(sender, e);
        }

        protected internal override void AssignSettings(RepositoryItem item)
        {
            base.AssignSettings(item);
            if (item is RepositoryItemButtonEdit b)
            {
                textEditStyle = b.textEditStyle;
                Buttons.Clear();
                // The buttons themselves are shared, so a Tag lookup finds the same objects.
                foreach (var btn in b.Buttons) { Buttons.Add(btn); btn.Collection = b.Buttons; }
            }
        }

        protected override void ForwardEvents(RepositoryItem item)
        {
            base.ForwardEvents(item);
            if (item is RepositoryItemButtonEdit b) ButtonClick += (s, e) => b.ButtonClick?.Invoke(s, e);
        }
    }

    public class RepositoryItemPopupBase : RepositoryItemButtonEdit
    {
        public event CloseUpEventHandler CloseUp;
        public event EventHandler Popup;
        public event EventHandler QueryPopUp;
        protected internal void RaiseCloseUp(object sender, CloseUpEventArgs e) { CloseUp?.Invoke(sender, e); }
        protected internal void RaisePopup(object sender) { QueryPopUp?.Invoke(sender, EventArgs.Empty); Popup?.Invoke(sender, EventArgs.Empty); }
    }

    public class RepositoryItemBlobBaseEdit : RepositoryItemPopupBase { }

    public class RepositoryItemComboBox : RepositoryItemPopupBase
    {
        public RepositoryItemComboBox() : this(new ComboBoxItemCollection()) { }
        protected RepositoryItemComboBox(ComboBoxItemCollection items)
        {
            ItemsCore = items;
            items.CollectionChanged += (s, e) => OnPropertiesChanged();
        }
        internal ComboBoxItemCollection ItemsCore { get; }
        public ComboBoxItemCollection Items => ItemsCore;
        public int DropDownRows { get; set; } = 7;
        public override string EditorTypeName => "ComboBoxEdit";
        protected override BaseEdit CreateEditorCore() => new ComboBoxEdit();

        protected internal override void AssignSettings(RepositoryItem item)
        {
            base.AssignSettings(item);
            if (item is RepositoryItemComboBox c && c.ItemsCore.GetType() == ItemsCore.GetType())
            { ItemsCore.Clear(); foreach (var i in c.ItemsCore) ItemsCore.Add(i); DropDownRows = c.DropDownRows; }
        }
    }

    public class RepositoryItemImageComboBox : RepositoryItemComboBox
    {
        public RepositoryItemImageComboBox() : base(new ImageComboBoxItemCollection()) { }
        public new ImageComboBoxItemCollection Items => (ImageComboBoxItemCollection)ItemsCore;
        public object SmallImages { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        public override string EditorTypeName => "ImageComboBoxEdit";
        protected override BaseEdit CreateEditorCore() => new ImageComboBoxEdit();

        public override string GetDisplayText(object editValue)
        {
            var i = Items.GetItem(editValue);
            return i != null ? i.Description : base.GetDisplayText(editValue);
        }
    }

    /// <summary>A list of rows (DataSource) shown by DisplayMember, whose value is ValueMember.</summary>
    public class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
    {
        object dataSource;
        string displayMember = "", valueMember = "";
        public object DataSource { get => dataSource; set { dataSource = value; OnPropertiesChanged(); } }
        public string DisplayMember { get => displayMember; set { displayMember = value ?? ""; OnPropertiesChanged(); } }
        public string ValueMember { get => valueMember; set { valueMember = value ?? ""; OnPropertiesChanged(); } }
        /// <summary>
        /// NullText defaults to an empty string in this stub, so a null value shows as blank;
        /// DevExpress's default is the bracketed text "[EditValue is null]".
        /// </summary>
        public string NullText { get; set; } = "";
        public bool ShowFooter { get; set; } = true;
        public bool ShowHeader { get; set; } = true;
        public int DropDownRows { get; set; } = 7;

        protected internal override void AssignSettings(RepositoryItem item)
        {
            base.AssignSettings(item);
            if (item is RepositoryItemLookUpEditBase l)
            { dataSource = l.dataSource; displayMember = l.displayMember; valueMember = l.valueMember; NullText = l.NullText; DropDownRows = l.DropDownRows; OnPropertiesChanged(); }
        }

        /// <summary>The list behind the data source (a table's default view, a binding source...).</summary>
        public System.Collections.IList GetDataList()
        {
            if (dataSource == null) return null;
            try { return ((CurrencyManager)new BindingContext()[dataSource]).List; } catch (ArgumentException) { return null; }
        }

        /// <summary>The rows of the data source with their value and shown text.</summary>
        public System.Collections.Generic.List<KeyValuePair> GetRows()
        {
            var rows = new System.Collections.Generic.List<KeyValuePair>();
            var list = GetDataList();
            if (list == null) return rows;
            var props = list is ITypedList t ? t.GetItemProperties(null) : list.Count > 0 ? TypeDescriptor.GetProperties(list[0]) : new PropertyDescriptorCollection(null);
            var vp = string.IsNullOrEmpty(valueMember) ? null : props.Find(valueMember, true);
            var dp = string.IsNullOrEmpty(displayMember) ? null : props.Find(displayMember, true);
            foreach (var row in list)
            {
                var v = vp != null ? vp.GetValue(row) : row;
                var d = dp != null ? dp.GetValue(row) : v;
                rows.Add(new KeyValuePair(v, Convert.ToString(d), row));
            }
            return rows;
        }

        /// <summary>The data source row whose ValueMember equals the value (null if none).</summary>
        public object GetDataSourceRowByKeyValue(object keyValue)
        {
            foreach (var r in GetRows()) if (KeyEquals(r.Value, keyValue)) return r.Row;
            return null;
        }

        public object GetDisplayValueByKeyValue(object keyValue)
        {
            foreach (var r in GetRows()) if (KeyEquals(r.Value, keyValue)) return r.Text;
            return null;
        }

        internal static bool KeyEquals(object a, object b)
        {
            if (a is DBNull) a = null;
            if (b is DBNull) b = null;
            if (Equals(a, b)) return true;
            return a != null && b != null && Convert.ToString(a, System.Globalization.CultureInfo.InvariantCulture) == Convert.ToString(b, System.Globalization.CultureInfo.InvariantCulture);
        }

        public override string GetDisplayText(object editValue)
        {
            if (editValue == null || editValue is DBNull) return NullText;
            // A value that no row holds shows nothing.
            return Convert.ToString(GetDisplayValueByKeyValue(editValue)) ?? "";
        }

        public class KeyValuePair
        {
            public KeyValuePair(object value, string text, object row) { Value = value; Text = text; Row = row; }
            public object Value { get; }
            public string Text { get; }
            public object Row { get; }
            public override string ToString() => Text;
        }
    }

    public class RepositoryItemLookUpEdit : RepositoryItemLookUpEditBase
    {
        public LookUpColumnInfoCollection Columns { get; } = new LookUpColumnInfoCollection();
        public HighlightStyle HighlightedItemStyle { get; set; }
        public override string EditorTypeName => "LookUpEdit";
        protected override BaseEdit CreateEditorCore() => new LookUpEdit();
    }

    public class RepositoryItemGridLookUpEdit : RepositoryItemLookUpEditBase
    {
        /// <summary>The grid view of the drop-down (set by designers; the list shows DisplayMember).</summary>
        public object View { get; set; }
        public override string EditorTypeName => "GridLookUpEdit";
        protected override BaseEdit CreateEditorCore() => new GridLookUpEdit();
    }

    public class RepositoryItemDateEdit : RepositoryItemPopupBase
    {
        public RepositoryItemDateEdit()
        {
            DisplayFormat.FormatType = FormatType.DateTime; DisplayFormat.FormatString = "d";
            EditFormat.FormatType = FormatType.DateTime; EditFormat.FormatString = "d";
        }
        public RepositoryItemTimeEdit VistaTimeProperties { get; } = new RepositoryItemTimeEdit();
        public DefaultBoolean VistaDisplayMode { get; set; }
        public bool VistaEditTime { get; set; }
        public bool ShowClear { get; set; } = true;
        public override string EditorTypeName => "DateEdit";
        protected override BaseEdit CreateEditorCore() => new DateEdit();

        protected internal override void AssignSettings(RepositoryItem item)
        {
            base.AssignSettings(item);
            if (item is RepositoryItemDateEdit d) { ShowClear = d.ShowClear; VistaEditTime = d.VistaEditTime; }
        }
    }

    public class RepositoryItemBaseSpinEdit : RepositoryItemButtonEdit { }

    public class RepositoryItemSpinEdit : RepositoryItemBaseSpinEdit
    {
        decimal minValue, maxValue;
        public decimal MinValue { get => minValue; set { minValue = value; OnPropertiesChanged(); } }
        public decimal MaxValue { get => maxValue; set { maxValue = value; OnPropertiesChanged(); } }
        public decimal Increment { get; set; } = 1;
        public bool IsFloatValue { get; set; } = true;
        public override string EditorTypeName => "SpinEdit";
        protected override BaseEdit CreateEditorCore() => new SpinEdit();

        protected internal override void AssignSettings(RepositoryItem item)
        {
            base.AssignSettings(item);
            if (item is RepositoryItemSpinEdit s) { minValue = s.minValue; maxValue = s.maxValue; Increment = s.Increment; IsFloatValue = s.IsFloatValue; }
        }
    }

    public class RepositoryItemTimeEdit : RepositoryItemBaseSpinEdit
    {
        public RepositoryItemTimeEdit()
        {
            DisplayFormat.FormatType = FormatType.DateTime; DisplayFormat.FormatString = "t";
            EditFormat.FormatType = FormatType.DateTime; EditFormat.FormatString = "t";
        }
        public override string EditorTypeName => "TimeEdit";
        protected override BaseEdit CreateEditorCore() => new TimeEdit();
    }

    public class RepositoryItemCheckEdit : RepositoryItem
    {
        object valueChecked = true, valueUnchecked = false, valueGrayed;
        string caption = "";
        public string Caption { get => caption; set { caption = value; OnPropertiesChanged(); } }
        public object ValueChecked { get => valueChecked; set { valueChecked = value; OnPropertiesChanged(); } }
        public object ValueUnchecked { get => valueUnchecked; set { valueUnchecked = value; OnPropertiesChanged(); } }
        public object ValueGrayed { get => valueGrayed; set { valueGrayed = value; OnPropertiesChanged(); } }
        public StyleIndeterminate NullStyle { get; set; }
        public bool AllowGrayed { get; set; }
        public CheckStyles CheckStyle { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        public string DisplayValueChecked { get; set; }
        public string DisplayValueUnchecked { get; set; }
        public string DisplayValueGrayed { get; set; }
        public event EventHandler CheckedChanged;
        public override string EditorTypeName => "CheckEdit";
        protected override BaseEdit CreateEditorCore() => new CheckEdit();
        protected internal void RaiseCheckedChanged(object sender) { CheckedChanged?.Invoke(sender, EventArgs.Empty); }

        /// <summary>The check state a value stands for.</summary>
        public CheckState GetCheckState(object value)
        {
            if (RepositoryItemLookUpEditBase.KeyEquals(value, valueChecked)) return CheckState.Checked;
            if (RepositoryItemLookUpEditBase.KeyEquals(value, valueUnchecked)) return CheckState.Unchecked;
            if (value is bool b) return b ? CheckState.Checked : CheckState.Unchecked;
            return NullStyle == StyleIndeterminate.Unchecked ? CheckState.Unchecked : CheckState.Indeterminate;
        }

        public object GetValue(CheckState state)
            => state == CheckState.Checked ? valueChecked : state == CheckState.Unchecked ? valueUnchecked : valueGrayed;

        public override string GetDisplayText(object editValue)
        {
            var s = GetCheckState(editValue);
            return (s == CheckState.Checked ? DisplayValueChecked : s == CheckState.Unchecked ? DisplayValueUnchecked : DisplayValueGrayed) ?? "";
        }

        protected internal override void AssignSettings(RepositoryItem item)
        {
            base.AssignSettings(item);
            if (item is RepositoryItemCheckEdit c)
            {
                caption = c.caption; valueChecked = c.valueChecked; valueUnchecked = c.valueUnchecked; valueGrayed = c.valueGrayed;
                NullStyle = c.NullStyle; AllowGrayed = c.AllowGrayed; CheckStyle = c.CheckStyle;
            }
        }

        protected override void ForwardEvents(RepositoryItem item)
        {
            base.ForwardEvents(item);
            if (item is RepositoryItemCheckEdit c) CheckedChanged += (s, e) => c.CheckedChanged?.Invoke(s, e);
        }
    }

    public class RepositoryItemPictureEdit : RepositoryItem
    {
        public PictureStoreMode PictureStoreMode { get; set; }
        public PictureSizeMode SizeMode { get; set; }
        public bool ShowMenu { get; set; } = true;
        public override string EditorTypeName => "PictureEdit";
        protected override BaseEdit CreateEditorCore() => new PictureEdit();
    }

    public class RepositoryItemRadioGroup : RepositoryItem
    {
        public RepositoryItemRadioGroup() { Items.CollectionChanged += (s, e) => OnPropertiesChanged(); }
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
        public override string EditorTypeName => "RadioGroup";
        protected override BaseEdit CreateEditorCore() => new RadioGroup();
    }

    public class RepositoryItemBaseProgressBar : RepositoryItem
    {
        int minimum, maximum = 100;
        public int Minimum { get => minimum; set { minimum = value; OnPropertiesChanged(); } }
        public int Maximum { get => maximum; set { maximum = value; OnPropertiesChanged(); } }
        public int Step { get; set; } = 10;
        public bool ShowTitle { get; set; }
        public bool PercentView { get; set; } = true;
    }

    public class RepositoryItemProgressBar : RepositoryItemBaseProgressBar
    {
        public override string EditorTypeName => "ProgressBarControl";
        protected override BaseEdit CreateEditorCore() => new ProgressBarControl();
    }

    public class RepositoryItemMarqueeProgressBar : RepositoryItemBaseProgressBar
    {
        public override string EditorTypeName => "MarqueeProgressBarControl";
        protected override BaseEdit CreateEditorCore() => new MarqueeProgressBarControl();
    }

    public class RepositoryItemColorEdit : RepositoryItemPopupBase
    {
        public ColorText ColorText { get; set; }
        public bool StoreColorAsInteger { get; set; }
        public override string EditorTypeName => "ColorEdit";
        protected override BaseEdit CreateEditorCore() => new ColorEdit();
    }

    public class RepositoryItemTrackBar : RepositoryItem
    {
        int minimum, maximum = 10;
        public int Minimum { get => minimum; set { minimum = value; OnPropertiesChanged(); } }
        public int Maximum { get => maximum; set { maximum = value; OnPropertiesChanged(); } }
        public int TickFrequency { get; set; } = 1;
        public override string EditorTypeName => "TrackBarControl";
        protected override BaseEdit CreateEditorCore() => new TrackBarControl();
    }

    public class RepositoryItemZoomTrackBar : RepositoryItemTrackBar
    {
        public int Middle { get; set; }
        public ScrollThumbStyle ScrollThumbStyle { get; set; }
        /// <summary>
        /// CreateEditorCore is not overridden here, so CreateEditor gives a plain TrackBarControl
        /// and Middle and ScrollThumbStyle go unused; DevExpress gives a ZoomTrackBarControl for
        /// this item.
        /// </summary>
        public override string EditorTypeName => "ZoomTrackBarControl";
    }

    public class RepositoryItemRangeTrackBar : RepositoryItemTrackBar
    {
        public override string EditorTypeName => "RangeTrackBarControl";
        protected override BaseEdit CreateEditorCore() => new RangeTrackBarControl();
    }

    public class RepositoryItemCollection : Collection<RepositoryItem>
    {
        public void AddRange(RepositoryItem[] items) { foreach (var i in items) Add(i); }
    }

    /// <summary>A component holding repository items shared by several controls.</summary>
    public class PersistentRepository : Component
    {
        public PersistentRepository() { }
        public PersistentRepository(IContainer container) { container?.Add(this); }
        public RepositoryItemCollection Items { get; } = new RepositoryItemCollection();
    }
}
