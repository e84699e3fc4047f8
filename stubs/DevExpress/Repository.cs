// Stand-in for DevExpress.XtraEditors.Repository (see README.md): the settings an editor (or a grid column's editor) uses.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors.Repository {
    public enum CalendarView { Default, Classic, Vista, TouchUI, Fluent }

    /// <summary>Settings of one editor kind; an editor or a grid column reads them, and hears when they change.</summary>
    public partial class RepositoryItem : Component, ISupportInitialize {
        public RepositoryItem() { }
        /// <summary>Raised when a setting that the owning editor shows has changed.</summary>
        public event EventHandler PropertiesChanged;
        protected internal void OnPropertiesChanged() { if (initCount == 0) PropertiesChanged?.Invoke(this, EventArgs.Empty); }
        int initCount;
        public void BeginInit() => initCount++;
        public void EndInit() { if (--initCount <= 0) { initCount = 0; OnPropertiesChanged(); } }
        public void BeginUpdate() => BeginInit();
        public void EndUpdate() => EndInit();

        public string Name { get; set; } = "";
        public virtual string EditorTypeName => GetType().Name.Replace("RepositoryItem", "") + "Edit";
        public BaseEdit OwnerEdit { get; internal set; }
        bool readOnly;
        public bool ReadOnly { get => readOnly; set { readOnly = value; OnPropertiesChanged(); } }
        public bool AutoHeight { get; set; } = true;
        public bool AllowFocused { get; set; } = true;
        public bool Enabled { get; set; } = true;
        public BorderStyles BorderStyle { get; set; }
        public object Tag { get; set; }
        public string NullText { get; set; } = "";
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public FormatInfo EditFormat { get; } = new FormatInfo();
        public EditValueChangedFiringMode EditValueChangedFiringMode { get; set; }
        public int EditValueChangedDelay { get; set; }
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
        public bool ExportMode { get; set; }
        public DefaultBoolean AllowHtmlDraw { get; set; }

        public event EventHandler EditValueChanged;
        public event ChangingEventHandler EditValueChanging;
        public event CustomDisplayTextEventHandler CustomDisplayText;
        public event ConvertEditValueEventHandler FormatEditValue;
        public event ConvertEditValueEventHandler ParseEditValue;
        public event EventHandler Click;
        public event EventHandler DoubleClick;
        public event EventHandler Enter;
        public event EventHandler Leave;
        public event KeyEventHandler KeyDown;
        public event KeyEventHandler KeyUp;
        public event KeyPressEventHandler KeyPress;
        public event MouseEventHandler MouseDown;
        public event MouseEventHandler MouseUp;
        public event CancelEventHandler Validating;

        protected internal virtual void RaiseEditValueChanged(object sender, EventArgs e) => EditValueChanged?.Invoke(sender, e);
        protected internal virtual void RaiseEditValueChanging(object sender, ChangingEventArgs e) => EditValueChanging?.Invoke(sender, e);
        protected internal virtual void RaiseClick(object sender, EventArgs e) => Click?.Invoke(sender, e);
        protected internal virtual void RaiseDoubleClick(object sender, EventArgs e) => DoubleClick?.Invoke(sender, e);
        protected internal virtual void RaiseEnter(object sender, EventArgs e) => Enter?.Invoke(sender, e);
        protected internal virtual void RaiseLeave(object sender, EventArgs e) => Leave?.Invoke(sender, e);
        protected internal virtual void RaiseKeyDown(object sender, KeyEventArgs e) => KeyDown?.Invoke(sender, e);
        protected internal virtual void RaiseKeyUp(object sender, KeyEventArgs e) => KeyUp?.Invoke(sender, e);
        protected internal virtual void RaiseKeyPress(object sender, KeyPressEventArgs e) => KeyPress?.Invoke(sender, e);
        protected internal virtual void RaiseMouseDown(object sender, MouseEventArgs e) => MouseDown?.Invoke(sender, e);
        protected internal virtual void RaiseMouseUp(object sender, MouseEventArgs e) => MouseUp?.Invoke(sender, e);
        protected internal virtual void RaiseValidating(object sender, CancelEventArgs e) => Validating?.Invoke(sender, e);

        /// <summary>The edit value converted by FormatEditValue handlers.</summary>
        protected internal object RaiseFormatEditValue(object value) {
            if (FormatEditValue == null) return value;
            var e = new ConvertEditValueEventArgs(value); FormatEditValue(this, e); return e.Value;
        }
        protected internal object RaiseParseEditValue(object value) {
            if (ParseEditValue == null) return value;
            var e = new ConvertEditValueEventArgs(value); ParseEditValue(this, e); return e.Value;
        }

        /// <summary>The text the editor shows for a value when it is not being edited.</summary>
        public virtual string GetDisplayText(object editValue) => GetDisplayText(DisplayFormat, editValue);
        public virtual string GetDisplayText(FormatInfo format, object editValue) {
            string text = (editValue == null || editValue is DBNull) ? NullText : FormatValue(format, editValue);
            if (CustomDisplayText != null) { var e = new CustomDisplayTextEventArgs(editValue, text); CustomDisplayText(OwnerEdit ?? (object)this, e); text = e.DisplayText; }
            return text;
        }
        protected virtual string FormatValue(FormatInfo format, object editValue) => format.IsEmpty ? Convert.ToString(editValue) : format.GetDisplayText(editValue);

        /// <summary>Copies the settings of another item of the same kind (public settings, events left out).</summary>
        public virtual void Assign(RepositoryItem item) {
            if (item == null) return;
            foreach (var p in GetType().GetProperties()) {
                if (!p.CanRead || p.GetIndexParameters().Length > 0 || p.DeclaringType == typeof(Component) || p.Name == "OwnerEdit" || p.Name == "Site") continue;
                var src = item.GetType().GetProperty(p.Name, p.PropertyType); if (src == null) continue;
                try {
                    var v = src.GetValue(item);
                    if (p.CanWrite && p.GetSetMethod() != null) p.SetValue(this, v);
                    else if (v is AppearanceObject a) ((AppearanceObject)p.GetValue(this)).Assign(a);
                    else if (v is FormatInfo f) ((FormatInfo)p.GetValue(this)).Assign(f);
                    else if (v is MaskProperties m) ((MaskProperties)p.GetValue(this)).Assign(m);
                    else if (v is System.Collections.IList l && p.GetValue(this) is System.Collections.IList d && d.Count == 0) foreach (var o in l) d.Add(o);
                } catch (Exception) { }
            }
        }
        public virtual RepositoryItem Clone() {
            var r = (RepositoryItem)Activator.CreateInstance(GetType());
            r.Assign(this);
            return r;
        }
        /// <summary>A new editor of this kind using these settings.</summary>
        public virtual BaseEdit CreateEditor() {
            var typeName = GetType().Namespace.Replace(".Repository", "") + "." + EditorTypeName;
            var t = GetType().Assembly.GetType(typeName) ?? typeof(TextEdit);
            var ed = (BaseEdit)Activator.CreateInstance(t);
            ed.Properties.Assign(this);
            return ed;
        }
        public bool IsLockUpdate => initCount > 0;
        /// <summary>True between BeginInit and EndInit: the editor takes values without raising its events.</summary>
        public bool IsLoading => initCount > 0;
    }

    public partial class RepositoryItemTextEdit : RepositoryItem {
        public override string EditorTypeName => "TextEdit";
        public MaskProperties Mask { get; } = new MaskProperties();
        int maxLength; char passwordChar; CharacterCasing casing;
        public int MaxLength { get => maxLength; set { maxLength = value; OnPropertiesChanged(); } }
        public char PasswordChar { get => passwordChar; set { passwordChar = value; OnPropertiesChanged(); } }
        public CharacterCasing CharacterCasing { get => casing; set { casing = value; OnPropertiesChanged(); } }
        public bool UseSystemPasswordChar { get; set; }
        public string NullValuePrompt { get; set; } = "";
        public bool NullValuePromptShowForEmptyValue { get; set; }
        public bool ShowNullValuePromptWhenFocused { get; set; }
        public bool AllowNullInput { get; set; } = true;
        public bool HideSelection { get; set; } = true;
        public bool ValidateOnEnterKey { get; set; }
        protected override string FormatValue(FormatInfo format, object editValue) {
            if (format.IsEmpty && Mask.UseMaskAsDisplayFormat && !string.IsNullOrEmpty(Mask.EditMask) && editValue is IFormattable f
                && (Mask.MaskType == MaskType.Numeric || Mask.MaskType == MaskType.DateTime || Mask.MaskType == MaskType.DateTimeAdvancingCaret)) {
                try { return f.ToString(Mask.EditMask, null); } catch (FormatException) { }
            }
            return base.FormatValue(format, editValue);
        }
        /// <summary>The typed text made into the value the mask asks for (number or date), or the text itself.</summary>
        public virtual object ParseText(string text) {
            switch (Mask.MaskType) {
                case MaskType.Numeric:
                    if (string.IsNullOrWhiteSpace(text)) return AllowNullInput ? null : (object)0m;
                    return decimal.TryParse(text, System.Globalization.NumberStyles.Any, null, out var n) ? (object)n : text;
                case MaskType.DateTime: case MaskType.DateTimeAdvancingCaret: case MaskType.DateOnly:
                    if (string.IsNullOrWhiteSpace(text)) return null;
                    if (!string.IsNullOrEmpty(Mask.EditMask) && DateTime.TryParseExact(text, Mask.EditMask, null, System.Globalization.DateTimeStyles.None, out var d1)) return d1;
                    return DateTime.TryParse(text, out var d) ? (object)d : text;
                default: return text;
            }
        }
    }

    public partial class RepositoryItemButtonEdit : RepositoryItemTextEdit {
        public RepositoryItemButtonEdit() { Buttons.CollectionChanged += (s, e) => OnPropertiesChanged(); }
        public override string EditorTypeName => "ButtonEdit";
        /// <summary>The buttons; an editor left without any gets its one default button when it is shown.</summary>
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        TextEditStyles style;
        public TextEditStyles TextEditStyle { get => style; set { style = value; OnPropertiesChanged(); } }
        public BorderStyles ButtonsStyle { get; set; }
        public event ButtonPressedEventHandler ButtonClick;
        public event ButtonPressedEventHandler ButtonPressed;
        protected internal void RaiseButtonClick(object sender, ButtonPressedEventArgs e) => ButtonClick?.Invoke(sender, e);
        protected internal void RaiseButtonPressed(object sender, ButtonPressedEventArgs e) => ButtonPressed?.Invoke(sender, e);
    }

    public partial class RepositoryItemPopupBase : RepositoryItemButtonEdit {
        public bool PopupSizeable { get; set; } = true;
        public bool ShowPopupCloseButton { get; set; } = true;
        public Size PopupFormMinSize { get; set; }
        public Size PopupFormSize { get; set; }
        public bool CloseOnOuterMouseClick { get; set; } = true;
        public event CancelEventHandler QueryPopUp;
        public event CancelEventHandler QueryCloseUp;
        public event EventHandler Popup;
        public event CloseUpEventHandler CloseUp;
        public event ClosedEventHandler Closed;
        protected internal void RaiseQueryPopUp(object sender, CancelEventArgs e) => QueryPopUp?.Invoke(sender, e);
        protected internal void RaiseQueryCloseUp(object sender, CancelEventArgs e) => QueryCloseUp?.Invoke(sender, e);
        protected internal void RaisePopup(object sender, EventArgs e) => Popup?.Invoke(sender, e);
        protected internal void RaiseCloseUp(object sender, CloseUpEventArgs e) => CloseUp?.Invoke(sender, e);
        protected internal void RaiseClosed(object sender, ClosedEventArgs e) => Closed?.Invoke(sender, e);
    }

    public partial class RepositoryItemComboBox : RepositoryItemPopupBase {
        public RepositoryItemComboBox() { Items.CollectionChanged += (s, e) => { if (!Items.IsUpdating) OnPropertiesChanged(); }; }
        public override string EditorTypeName => "ComboBoxEdit";
        public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
        public int DropDownRows { get; set; } = 7;
        public int DropDownItemHeight { get; set; }
        public bool AutoComplete { get; set; } = true;
        public bool CaseSensitiveSearch { get; set; }
        public bool ImmediatePopup { get; set; }
        public bool Sorted { get; set; }
        public bool UseCtrlScroll { get; set; }
        public event EventHandler SelectedIndexChanged;
        public event EventHandler SelectedValueChanged;
        protected internal void RaiseSelectedIndexChanged(object sender, EventArgs e) { SelectedIndexChanged?.Invoke(sender, e); SelectedValueChanged?.Invoke(sender, e); }
    }


    public partial class RepositoryItemImageComboBox : RepositoryItemComboBox {
        public RepositoryItemImageComboBox() { Items.CollectionChanged += (s, e) => OnPropertiesChanged(); }
        public override string EditorTypeName => "ImageComboBoxEdit";
        public new ImageComboBoxItemCollection Items { get; } = new ImageComboBoxItemCollection();
        public object SmallImages { get; set; }
        public object LargeImages { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        protected override string FormatValue(FormatInfo format, object editValue) {
            var i = Items.GetItem(editValue);
            return i != null ? i.Description : base.FormatValue(format, editValue);
        }
    }

    public partial class RepositoryItemFontEdit : RepositoryItemComboBox {
        public RepositoryItemFontEdit() { foreach (var f in FontFamily.Families) Items.Add(f.Name); }
        public override string EditorTypeName => "FontEdit";
        public bool ShowOnlyRegularStyles { get; set; }
    }

    public partial class RepositoryItemDateEdit : RepositoryItemPopupBase {
        public RepositoryItemDateEdit() { DisplayFormat.FormatType = FormatType.DateTime; DisplayFormat.FormatString = "d"; EditFormat.FormatType = FormatType.DateTime; EditFormat.FormatString = "d"; }
        public override string EditorTypeName => "DateEdit";
        DateTime minValue = DateTime.MinValue, maxValue = DateTime.MinValue;
        public DateTime MinValue { get => minValue; set { minValue = value; OnPropertiesChanged(); } }
        public DateTime MaxValue { get => maxValue; set { maxValue = value; OnPropertiesChanged(); } }
        public object NullDate { get; set; }
        public RepositoryItemTimeEdit CalendarTimeProperties { get; } = new RepositoryItemTimeEdit();
        public RepositoryItemTimeEdit VistaTimeProperties { get; } = new RepositoryItemTimeEdit();
        public DefaultBoolean ShowToday { get; set; }
        public bool ShowClear { get; set; } = true;
        public bool ShowWeekNumbers { get; set; }
        public DayOfWeek FirstDayOfWeek { get; set; }
        public CalendarView CalendarView { get; set; }
        public DefaultBoolean VistaDisplayMode { get; set; }
        public DefaultBoolean VistaEditTime { get; set; }
        public DefaultBoolean CalendarTimeEditing { get; set; }
        public event Calendar.SpecialCalendarDateEventHandler SpecialCalendarDate;
        protected internal void RaiseSpecialCalendarDate(object sender, Calendar.SpecialCalendarDateEventArgs e) => SpecialCalendarDate?.Invoke(sender, e);
    }

    public partial class RepositoryItemBaseSpinEdit : RepositoryItemButtonEdit {
        public SpinStyles SpinStyle { get; set; }
        public bool AllowMouseWheel { get; set; } = true;
    }

    public partial class RepositoryItemTimeEdit : RepositoryItemBaseSpinEdit {
        public RepositoryItemTimeEdit() { DisplayFormat.FormatType = FormatType.DateTime; DisplayFormat.FormatString = "t"; }
        public override string EditorTypeName => "TimeEdit";
        public string EditMask { get => Mask.EditMask; set => Mask.EditMask = value; }
    }

    public partial class RepositoryItemSpinEdit : RepositoryItemBaseSpinEdit {
        public override string EditorTypeName => "SpinEdit";
        decimal minValue, maxValue; bool isFloat = true;
        public decimal MinValue { get => minValue; set { minValue = value; OnPropertiesChanged(); } }
        public decimal MaxValue { get => maxValue; set { maxValue = value; OnPropertiesChanged(); } }
        public decimal Increment { get; set; } = 1;
        public bool IsFloatValue { get => isFloat; set { isFloat = value; OnPropertiesChanged(); } }
    }

    public partial class RepositoryItemCheckEdit : RepositoryItem {
        public override string EditorTypeName => "CheckEdit";
        string caption = "Check";
        public string Caption { get => caption; set { caption = value; OnPropertiesChanged(); } }
        public object ValueChecked { get; set; } = true;
        public object ValueUnchecked { get; set; } = false;
        public object ValueGrayed { get; set; }
        public bool AllowGrayed { get; set; }
        public bool AutoWidth { get; set; }
        public CheckStyles CheckStyle { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        public string DisplayValueChecked { get; set; }
        public string DisplayValueUnchecked { get; set; }
        public string DisplayValueGrayed { get; set; }
        public int RadioGroupIndex { get; set; } = -1;
        public bool FullFocusRect { get; set; }
        public DevExpress.XtraEditors.Repository.CheckEditImageOptions ImageOptions { get; } = new CheckEditImageOptions();
        public event EventHandler CheckedChanged;
        public event EventHandler CheckStateChanged;
        protected internal void RaiseCheckedChanged(object sender, EventArgs e) { CheckedChanged?.Invoke(sender, e); CheckStateChanged?.Invoke(sender, e); }
        /// <summary>The check state a value stands for: ValueChecked, ValueUnchecked, ValueGrayed, or a boolean.</summary>
        public CheckState GetStateByValue(object value) {
            if (Same(value, ValueChecked)) return CheckState.Checked;
            if (Same(value, ValueUnchecked)) return CheckState.Unchecked;
            if (value == null || value is DBNull) return AllowGrayed ? CheckState.Indeterminate : CheckState.Unchecked;
            try { return Convert.ToBoolean(value) ? CheckState.Checked : CheckState.Unchecked; } catch (Exception) { return CheckState.Unchecked; }
        }
        public object GetValueByState(CheckState state) => state == CheckState.Checked ? ValueChecked : state == CheckState.Unchecked ? ValueUnchecked : ValueGrayed;
        static bool Same(object a, object b) {
            if (Equals(a, b)) return true;
            if (a == null || b == null || a is DBNull || b is DBNull) return false;
            try { return Convert.ToDecimal(a) == Convert.ToDecimal(b); } catch (Exception) { return a.ToString() == b.ToString(); }
        }
        protected override string FormatValue(FormatInfo format, object editValue) {
            var s = GetStateByValue(editValue);
            return s == CheckState.Checked ? (DisplayValueChecked ?? "Checked") : s == CheckState.Unchecked ? (DisplayValueUnchecked ?? "Unchecked") : (DisplayValueGrayed ?? "");
        }
    }
    public partial class CheckEditImageOptions {
        public Image ImageChecked { get; set; }
        public Image ImageUnchecked { get; set; }
        public Image ImageGrayed { get; set; }
    }

    public partial class RepositoryItemMemoEdit : RepositoryItemTextEdit {
        public override string EditorTypeName => "MemoEdit";
        ScrollBars scrollBars = ScrollBars.Vertical; bool wordWrap = true;
        public ScrollBars ScrollBars { get => scrollBars; set { scrollBars = value; OnPropertiesChanged(); } }
        public bool WordWrap { get => wordWrap; set { wordWrap = value; OnPropertiesChanged(); } }
        public bool AcceptsReturn { get; set; } = true;
        public bool AcceptsTab { get; set; }
        public int LinesCount { get; set; }
    }

    public partial class RepositoryItemBlobBaseEdit : RepositoryItemPopupBase {
        public bool ShowIcon { get; set; } = true;
    }
    public partial class RepositoryItemMemoExEdit : RepositoryItemBlobBaseEdit {
        public override string EditorTypeName => "MemoExEdit";
        public ScrollBars ScrollBars { get; set; } = ScrollBars.Both;
        public bool WordWrap { get; set; } = true;
        public bool AcceptsReturn { get; set; } = true;
        public bool AcceptsTab { get; set; }
    }

    public partial class RepositoryItemPictureEdit : RepositoryItem {
        public override string EditorTypeName => "PictureEdit";
        PictureSizeMode sizeMode;
        public PictureSizeMode SizeMode { get => sizeMode; set { sizeMode = value; OnPropertiesChanged(); } }
        public ContentAlignment PictureAlignment { get; set; } = ContentAlignment.MiddleCenter;
        public bool ShowMenu { get; set; } = true;
        public DefaultBoolean ShowCameraMenuItem { get; set; }
        public bool ShowZoomSubMenu { get; set; }
        public int ZoomPercent { get; set; } = 100;
        public int PictureInterpolationMode { get; set; }
    }

    public partial class RepositoryItemColorEdit : RepositoryItemPopupBase {
        public override string EditorTypeName => "ColorEdit";
        public bool StoreColorAsInteger { get; set; }
        public bool ShowWebColors { get; set; } = true;
        public bool ShowSystemColors { get; set; } = true;
        public bool ShowCustomColors { get; set; } = true;
        public HorzAlignment ColorAlignment { get; set; }
        protected override string FormatValue(FormatInfo format, object editValue) {
            if (editValue is Color c) return c.IsNamedColor ? c.Name : c.R + ", " + c.G + ", " + c.B;
            if (editValue is int i) return FormatValue(format, Color.FromArgb(i));
            return base.FormatValue(format, editValue);
        }
    }

    public partial class RepositoryItemHyperLinkEdit : RepositoryItemButtonEdit {
        public override string EditorTypeName => "HyperLinkEdit";
        public string Caption { get; set; } = "";
        public bool SingleClick { get; set; }
        public Color LinkColor { get; set; } = Color.Blue;
        public string StartKey { get; set; } = "";
        public event OpenLinkEventHandler OpenLink;
        protected internal void RaiseOpenLink(object sender, OpenLinkEventArgs e) => OpenLink?.Invoke(sender, e);
    }

    public partial class RepositoryItemPopupContainerEdit : RepositoryItemPopupBase {
        public override string EditorTypeName => "PopupContainerEdit";
        public PopupContainerControl PopupControl { get; set; }
        public bool UsePopupControlMinSize { get; set; }
        public bool CloseOnLostFocus { get; set; } = true;
        public event QueryResultValueEventHandler QueryResultValue;
        public event EventHandler QueryPopUpValue;
        protected internal void RaiseQueryResultValue(object sender, QueryResultValueEventArgs e) => QueryResultValue?.Invoke(sender, e);
        protected override string FormatValue(FormatInfo format, object editValue) {
            return base.FormatValue(format, editValue);
        }
    }

    public partial class RepositoryItemLookUpEditBase : RepositoryItemComboBox {
        object dataSource; string displayMember = "", valueMember = "";
        public object DataSource { get => dataSource; set { dataSource = value; OnPropertiesChanged(); } }
        public string DisplayMember { get => displayMember; set { displayMember = value ?? ""; OnPropertiesChanged(); } }
        public string ValueMember { get => valueMember; set { valueMember = value ?? ""; OnPropertiesChanged(); } }
        /// <summary>The rows of the data source as a list (DataTable, DataView, IList).</summary>
        protected internal System.Collections.IList GetRows() {
            var ds = DataSource;
            if (ds is System.Data.DataTable t) return t.DefaultView;
            if (ds is System.Data.DataSet s && s.Tables.Count > 0) return s.Tables[0].DefaultView;
            if (ds is System.Collections.IList l) return l;
            if (ds is IListSource ls) return ls.GetList();
            return new object[0];
        }
        protected internal static object GetField(object row, string member) {
            if (string.IsNullOrEmpty(member) || row == null) return row;
            var p = TypeDescriptor.GetProperties(row).Find(member, true);
            return p == null ? null : p.GetValue(row);
        }
        public object GetDisplayValueByKeyValue(object keyValue) {
            foreach (var r in GetRows()) if (SameValue(GetField(r, ValueMember), keyValue)) return GetField(r, DisplayMember);
            return null;
        }
        public object GetKeyValueByDisplayValue(object displayValue) {
            foreach (var r in GetRows()) if (SameValue(GetField(r, DisplayMember), displayValue)) return GetField(r, ValueMember);
            return null;
        }
        internal static bool SameValue(object a, object b) {
            if (Equals(a, b)) return true;
            if (a == null || b == null || a is DBNull || b is DBNull) return false;
            return a.ToString() == b.ToString();
        }
        protected override string FormatValue(FormatInfo format, object editValue) {
            var d = GetDisplayValueByKeyValue(editValue);
            return d != null ? Convert.ToString(d) : base.FormatValue(format, editValue);
        }
    }

    public partial class RepositoryItemLookUpEdit : RepositoryItemLookUpEditBase {
        public override string EditorTypeName => "LookUpEdit";
        public LookUpColumnInfoCollection Columns { get; } = new LookUpColumnInfoCollection();
        public bool ShowHeader { get; set; } = true;
        public bool ShowFooter { get; set; } = true;
        public bool ShowLines { get; set; } = true;
        public int AutoSearchColumnIndex { get; set; }
        public int PopupWidth { get; set; }
        public object GetDataSourceValue(string fieldName, int rowIndex) {
            var rows = GetRows(); return rowIndex >= 0 && rowIndex < rows.Count ? GetField(rows[rowIndex], fieldName) : null;
        }
        public object GetDataSourceRowByKeyValue(object keyValue) {
            foreach (var r in GetRows()) if (SameValue(GetField(r, ValueMember), keyValue)) return r;
            return null;
        }
        public void PopulateColumns() {
            Columns.Clear();
            var rows = GetRows();
            if (rows is ITypedList tl) foreach (PropertyDescriptor p in tl.GetItemProperties(null)) Columns.Add(new LookUpColumnInfo(p.Name));
            else if (rows.Count > 0) foreach (PropertyDescriptor p in TypeDescriptor.GetProperties(rows[0])) Columns.Add(new LookUpColumnInfo(p.Name));
        }
    }

    public partial class RepositoryItemRadioGroup : RepositoryItem {
        public RepositoryItemRadioGroup() { Items.CollectionChanged += (s, e) => OnPropertiesChanged(); }
        public override string EditorTypeName => "RadioGroup";
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
        public int Columns { get; set; }
        public bool EnableFocusRect { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        public event EventHandler SelectedIndexChanged;
        protected internal void RaiseSelectedIndexChanged(object sender, EventArgs e) => SelectedIndexChanged?.Invoke(sender, e);
        protected override string FormatValue(FormatInfo format, object editValue) {
            int i = Items.GetItemIndexByValue(editValue); return i >= 0 ? Items[i].Description : "";
        }
    }

    public partial class RepositoryItemProgressBar : RepositoryItem {
        public override string EditorTypeName => "ProgressBarControl";
        int minimum, maximum = 100, step = 10;
        public int Minimum { get => minimum; set { minimum = value; OnPropertiesChanged(); } }
        public int Maximum { get => maximum; set { maximum = value; OnPropertiesChanged(); } }
        public int Step { get => step; set { step = value; OnPropertiesChanged(); } }
        public bool PercentView { get; set; } = true;
        public bool ShowTitle { get; set; }
        public ProgressViewStyle ProgressViewStyle { get; set; }
        public Color StartColor { get; set; }
        public Color EndColor { get; set; }
        public DevExpress.Utils.Drawing.ObjectState ProgressKind { get; set; }
        protected override string FormatValue(FormatInfo format, object editValue) {
            if (!PercentView || editValue == null || editValue is DBNull) return base.FormatValue(format, editValue);
            try { var v = Convert.ToDouble(editValue); return maximum == minimum ? "0%" : Math.Round((v - minimum) * 100 / (maximum - minimum)) + "%"; }
            catch (Exception) { return base.FormatValue(format, editValue); }
        }
    }


    public partial class RepositoryItemCollection : DXCollection<RepositoryItem> {
        public RepositoryItem this[string name] { get { foreach (var r in this) if (r.Name == name) return r; return null; } }
        public RepositoryItem Add(string editorTypeName) {
            var t = typeof(RepositoryItem).Assembly.GetType("DevExpress.XtraEditors.Repository.RepositoryItem" + editorTypeName.Replace("Edit", "")) ?? typeof(RepositoryItemTextEdit);
            var r = (RepositoryItem)Activator.CreateInstance(t); Add(r); return r;
        }
    }

}
