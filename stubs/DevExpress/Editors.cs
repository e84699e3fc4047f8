// Stand-in for DevExpress.XtraEditors editors (see README.md): each hosts a WinForms editor and keeps EditValue, Text and Properties in step.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors {
    /// <summary>A tool strip host of a control, as Mono's but for its finalizer: Mono's host disposes its control from the
    /// finalizer thread as well, so a popup's or a bar's editor was disposed there while in use or after its own buffers.</summary>
    internal class ControlHost : ToolStripControlHost {
        public ControlHost(Control c) : base(c) { }
        protected override void Dispose(bool disposing) { if (disposing) base.Dispose(true); }
    }

    /// <summary>A control hosting one WinForms editor (the inner control), with an edit value and settings.</summary>
    public partial class BaseEdit : Control, ISupportInitialize {
        readonly RepositoryItem properties;
        object editValue;
        bool updatingInner;
        static readonly ToolTip toolTips = new ToolTip();

        public BaseEdit() {
            properties = CreateRepositoryItem();
            properties.OwnerEdit = this;
            properties.PropertiesChanged += (s, e) => OnPropertiesChanged();
            SetStyle(ControlStyles.Selectable | ControlStyles.SupportsTransparentBackColor, true);
            Inner = CreateInner();
            if (Inner != null) {
                SetStyle(ControlStyles.Selectable, false);
                Inner.Dock = DockStyle.Fill;
                Controls.Add(Inner);
                HookInner(Inner);
            }
        }
        protected virtual RepositoryItem CreateRepositoryItem() => new RepositoryItem();
        protected virtual Control CreateInner() => null;
        /// <summary>The hosted WinForms editor.</summary>
        public Control Inner { get; }
        protected override Size DefaultSize => new Size(100, 20);

        public RepositoryItem Properties => properties;
        public virtual string EditorTypeName => GetType().Name;

        /// <summary>The inner editor's events raised as this control's own.</summary>
        protected void HookInner(Control c) {
            c.KeyDown += (s, e) => OnKeyDown(e);
            c.KeyUp += (s, e) => OnKeyUp(e);
            c.KeyPress += (s, e) => OnKeyPress(e);
            c.MouseDown += (s, e) => OnMouseDown(e);
            c.MouseUp += (s, e) => OnMouseUp(e);
            c.MouseMove += (s, e) => OnMouseMove(e);
            c.MouseClick += (s, e) => OnMouseClick(e);
            c.MouseDoubleClick += (s, e) => OnMouseDoubleClick(e);
            c.MouseEnter += (s, e) => OnMouseEnter(e);
            c.MouseLeave += (s, e) => OnMouseLeave(e);
            c.MouseWheel += (s, e) => OnMouseWheel(e);
            c.Click += (s, e) => OnClick(e);
            c.DoubleClick += (s, e) => OnDoubleClick(e);
            c.GotFocus += (s, e) => base.OnGotFocus(e);
            c.LostFocus += (s, e) => { base.OnLostFocus(e); OnInnerLostFocus(); };
        }
        protected virtual void OnInnerLostFocus() { }
        protected override void OnGotFocus(EventArgs e) {
            if (Inner != null && Inner.CanFocus) Inner.Focus(); else base.OnGotFocus(e);
        }
        /// <summary>Focus goes to the inner editor.</summary>
        public new bool Focus() => Inner != null ? Inner.Focus() : base.Focus();
        public new bool Focused => Inner != null ? Inner.ContainsFocus || Inner.Focused : base.Focused;
        protected override void Select(bool directed, bool forward) { if (Inner != null) Inner.Select(); else base.Select(directed, forward); }
        protected override void OnClick(EventArgs e) { base.OnClick(e); properties.RaiseClick(this, e); }
        protected override void OnDoubleClick(EventArgs e) { base.OnDoubleClick(e); properties.RaiseDoubleClick(this, e); }
        protected override void OnEnter(EventArgs e) { base.OnEnter(e); properties.RaiseEnter(this, e); }
        protected override void OnLeave(EventArgs e) { CommitText(); base.OnLeave(e); properties.RaiseLeave(this, e); }
        /// <summary>Takes the text typed into the inner editor as the user's value (on leaving the editor).</summary>
        protected virtual void CommitText() { }
        protected override void OnKeyDown(KeyEventArgs e) { base.OnKeyDown(e); properties.RaiseKeyDown(this, e); }
        protected override void OnKeyUp(KeyEventArgs e) { base.OnKeyUp(e); properties.RaiseKeyUp(this, e); }
        protected override void OnKeyPress(KeyPressEventArgs e) { base.OnKeyPress(e); properties.RaiseKeyPress(this, e); }
        protected override void OnMouseDown(MouseEventArgs e) { base.OnMouseDown(e); properties.RaiseMouseDown(this, e); }
        protected override void OnMouseUp(MouseEventArgs e) { base.OnMouseUp(e); properties.RaiseMouseUp(this, e); }
        protected override void OnValidating(CancelEventArgs e) { CommitText(); base.OnValidating(e); properties.RaiseValidating(this, e); }

        /// <summary>The value being edited; setting it shows it and raises EditValueChanging and EditValueChanged.</summary>
        [Bindable(true)]
        public virtual object EditValue { get => editValue; set => SetEditValueCore(value, false); }
        public object OldEditValue { get; private set; }
        public bool IsModified { get; set; }

        /// <summary>Takes a new value from the code (fromUser false: the inner editor is refreshed) or from the user.</summary>
        protected internal bool SetEditValueCore(object value, bool fromUser) {
            if (SameValue(value, editValue) && (value == null) == (editValue == null)) { if (!fromUser) RefreshInner(); return true; }
            if (properties.IsLoading) { OldEditValue = editValue; editValue = value; RefreshInner(); return true; }
            var e = new ChangingEventArgs(editValue, value);
            OnEditValueChanging(e);
            if (e.Cancel) { RefreshInner(); return false; }
            OldEditValue = editValue;
            editValue = e.NewValue;
            if (!fromUser || !ReferenceEquals(e.NewValue, value)) RefreshInner();
            if (fromUser) IsModified = true;
            OnEditValueChanged(EventArgs.Empty);
            return true;
        }
        static bool SameValue(object a, object b) {
            if (a is DBNull) a = null; if (b is DBNull) b = null;
            return Equals(a, b);
        }
        protected void RefreshInner() {
            if (updatingInner) return;
            updatingInner = true;
            try { UpdateInner(); } finally { updatingInner = false; }
        }
        protected bool UpdatingInner => updatingInner;
        /// <summary>Shows the edit value in the inner editor.</summary>
        protected virtual void UpdateInner() { }
        protected virtual void OnPropertiesChanged() { ApplyPropertiesQuietly(); RefreshInner(); }
        /// <summary>Applies the settings without taking the inner editor's reactions as user input.</summary>
        protected void ApplyPropertiesQuietly() {
            if (updatingInner) { ApplyProperties(); return; }
            updatingInner = true;
            try { ApplyProperties(); } finally { updatingInner = false; }
        }
        /// <summary>Hands the settings (read-only, lengths, items…) to the inner editor.</summary>
        protected virtual void ApplyProperties() { }

        public event EventHandler EditValueChanged { add => properties.EditValueChanged += value; remove => properties.EditValueChanged -= value; }
        public event ChangingEventHandler EditValueChanging { add => properties.EditValueChanging += value; remove => properties.EditValueChanging -= value; }
        public event CustomDisplayTextEventHandler CustomDisplayText { add => properties.CustomDisplayText += value; remove => properties.CustomDisplayText -= value; }
        public event EventHandler Modified;
        protected virtual void OnEditValueChanging(ChangingEventArgs e) => properties.RaiseEditValueChanging(this, e);
        protected virtual void OnEditValueChanged(EventArgs e) {
            properties.RaiseEditValueChanged(this, e);
            if (IsModified) Modified?.Invoke(this, e);
            base.OnTextChanged(e);
        }

        /// <summary>The text shown for the edit value; setting it sets the edit value.</summary>
        public override string Text {
            get => properties == null ? "" : properties.GetDisplayText(properties.RaiseFormatEditValue(EditValue));
            set => EditValue = value;
        }
        public virtual bool ReadOnly { get => properties.ReadOnly; set => properties.ReadOnly = value; }
        public object MenuManager { get; set; }
        public object StyleController { get; set; }
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel => properties.LookAndFeel;
        public bool EnterMoveNextControl { get; set; }
        public bool IsEditorActive => ContainsFocus;
        public bool InplaceType { get; set; }
        string toolTip = "";
        public string ToolTip { get => toolTip; set { toolTip = value ?? ""; toolTips.SetToolTip(Inner ?? this, toolTip); } }
        public string ToolTipTitle { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }
        public SuperToolTip SuperTip { get; set; }
        public bool ShowToolTips { get; set; } = true;
        public ToolTipController ToolTipController { get; set; }
        public bool AllowHtmlTextInToolTip { get; set; }
        public string ErrorText { get; set; } = "";
        public object ErrorIcon { get; set; }
        public object GetViewInfo() => CreateViewInfo();
        protected virtual ViewInfo.BaseEditViewInfo CreateViewInfo() => new ViewInfo.BaseEditViewInfo(this);
        public virtual void SelectAll() { if (Inner is TextBoxBase t) t.SelectAll(); }
        public virtual void Reset() { EditValue = null; }
        public bool DoValidate() { var e = new CancelEventArgs(); OnValidating(e); if (!e.Cancel) OnValidated(EventArgs.Empty); return !e.Cancel; }
        public void SendKey(object message, KeyEventArgs e) => OnKeyDown(e);
        public void BeginInit() => properties.BeginInit();
        public void EndInit() => properties.EndInit();
        public void BeginUpdate() => properties.BeginUpdate();
        public void EndUpdate() => properties.EndUpdate();
        public void CancelUpdate() => properties.EndUpdate();
        protected override void OnCreateControl() { base.OnCreateControl(); ApplyPropertiesQuietly(); ApplyAppearance(); RefreshInner(); }
        /// <summary>Colours and font of Properties.Appearance handed to the inner editor.</summary>
        protected virtual void ApplyAppearance() {
            var a = properties.Appearance; var c = (Control)Inner ?? this;
            if (a.Options.UseBackColor && !a.BackColor.IsEmpty) { try { c.BackColor = a.BackColor; } catch (ArgumentException) { } }
            if (a.Options.UseForeColor && !a.ForeColor.IsEmpty) c.ForeColor = a.ForeColor;
            if (a.Options.UseFont) c.Font = a.Font;
        }
    }

    /// <summary>A text box editor: typed text becomes the edit value through the mask; DisplayFormat shows when it is not focused.</summary>
    public partial class TextEdit : BaseEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTextEdit();
        public new RepositoryItemTextEdit Properties => (RepositoryItemTextEdit)base.Properties;
        protected override Control CreateInner() {
            var t = new TextBox { BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D };
            t.TextChanged += (s, e) => { if (!UpdatingInner) TextTyped(t.Text); };
            t.GotFocus += (s, e) => RefreshInner();
            return t;
        }
        /// <summary>The hosted text box (for TextEdit and editors that type text).</summary>
        protected TextBox Box => Inner as TextBox;
        protected virtual void TextTyped(string text) {
            SetEditValueCore(Properties.RaiseParseEditValue(Properties.ParseText(text)), true);
            base.OnTextChanged(EventArgs.Empty);
        }
        protected override void OnEditValueChanged(EventArgs e) {
            base.OnEditValueChanged(e);
        }
        protected override void OnInnerLostFocus() => RefreshInner();
        /// <summary>The text to show: edit text when focused, display text otherwise.</summary>
        protected virtual string GetInnerText() {
            var v = Properties.RaiseFormatEditValue(EditValue);
            if (Inner != null && Inner.Focused) return (v == null || v is DBNull) ? "" : Properties.EditFormat.IsEmpty ? EditText(v) : Properties.EditFormat.GetDisplayText(v);
            return Properties.GetDisplayText(v);
        }
        string EditText(object v) {
            if (v is IFormattable f && !string.IsNullOrEmpty(Properties.Mask.EditMask) && Properties.Mask.MaskType != MaskType.None && Properties.Mask.MaskType != MaskType.RegEx && Properties.Mask.MaskType != MaskType.Regular && Properties.Mask.MaskType != MaskType.Simple) {
                try { return f.ToString(Properties.Mask.EditMask, null); } catch (FormatException) { }
            }
            return Convert.ToString(v);
        }
        protected override void UpdateInner() { if (Box != null) { var s = GetInnerText(); if (Box.Text != s) Box.Text = s; } }
        protected override void ApplyProperties() {
            if (Box == null) return;
            Box.ReadOnly = Properties.ReadOnly;
            Box.MaxLength = Properties.MaxLength > 0 ? Properties.MaxLength : 32767;
            Box.PasswordChar = Properties.PasswordChar;
            Box.CharacterCasing = Properties.CharacterCasing;
            if (Properties.BorderStyle == BorderStyles.NoBorder) Box.BorderStyle = System.Windows.Forms.BorderStyle.None;
            Box.UseSystemPasswordChar = Properties.UseSystemPasswordChar;
        }
        public override string Text { get => Box != null && Inner.Focused ? Box.Text : base.Text; set => EditValue = value; }
        public int SelectionStart { get => Box?.SelectionStart ?? 0; set { if (Box != null) Box.SelectionStart = value; } }
        public int SelectionLength { get => Box?.SelectionLength ?? 0; set { if (Box != null) Box.SelectionLength = value; } }
        public string SelectedText { get => Box?.SelectedText ?? ""; set { if (Box != null) Box.SelectedText = value; } }
        public void Select(int start, int length) => Box?.Select(start, length);
        public void DeselectAll() => Box?.DeselectAll();
        public void ScrollToCaret() => Box?.ScrollToCaret();
        public void Copy() => Box?.Copy();
        public void Paste() => Box?.Paste();
        public void Cut() => Box?.Cut();
        public void Undo() => Box?.Undo();
        public bool CanUndo => Box?.CanUndo ?? false;
        public int MaskBoxLength => Box?.TextLength ?? 0;
        /// <summary>The size that shows the whole text.</summary>
        public Size CalcBestSize() { var s = TextRenderer.MeasureText(string.IsNullOrEmpty(Text) ? " " : Text, Font); return new Size(s.Width + 8 + (Width - (Inner?.Width ?? Width)), Math.Max(Height, s.Height + 6)); }
    }

    /// <summary>A text editor with buttons beside it; a click raises ButtonClick with the button.</summary>
    public partial class ButtonEdit : TextEdit {
        FlowLayoutPanel buttonPanel;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemButtonEdit();
        public new RepositoryItemButtonEdit Properties => (RepositoryItemButtonEdit)base.Properties;
        /// <summary>True when the inner editor has its own drop-down, so Combo buttons are not drawn again.</summary>
        protected virtual bool HasOwnDropDown => false;
        public event ButtonPressedEventHandler ButtonClick { add => Properties.ButtonClick += value; remove => Properties.ButtonClick -= value; }
        public event ButtonPressedEventHandler ButtonPressed { add => Properties.ButtonPressed += value; remove => Properties.ButtonPressed -= value; }
        protected override void ApplyProperties() {
            base.ApplyProperties();
            if (Box != null) Box.ReadOnly = Properties.ReadOnly || Properties.TextEditStyle != TextEditStyles.Standard;
            RebuildButtons();
        }
        void RebuildButtons() {
            if (buttonPanel == null) {
                buttonPanel = new FlowLayoutPanel { Dock = DockStyle.Right, AutoSize = true, AutoSizeMode = AutoSizeMode.GrowAndShrink, WrapContents = false, Margin = Padding.Empty, Padding = Padding.Empty };
                Controls.Add(buttonPanel);
            }
            buttonPanel.Controls.Clear();
            foreach (var eb in Properties.Buttons) {
                if (!eb.Visible || (HasOwnDropDown && (eb.Kind == ButtonPredefines.Combo || eb.Kind == ButtonPredefines.DropDown || (eb.Kind == ButtonPredefines.Ellipsis && eb.Caption.Length == 0)))) continue;
                var b = new Button { Text = eb.DisplayText, Image = eb.Image, Enabled = eb.Enabled && Enabled, Width = eb.Width > 0 ? eb.Width : (eb.Caption.Length > 0 ? TextRenderer.MeasureText(eb.Caption, Font).Width + 12 : 20),
                    Height = Math.Max(Height, 18), Margin = Padding.Empty, TabStop = false, Tag = eb, FlatStyle = FlatStyle.System };
                b.Click += (s, e) => PerformClick(eb);
                buttonPanel.Controls.Add(b);
            }
            buttonPanel.Visible = buttonPanel.Controls.Count > 0;
        }
        /// <summary>Acts as if the user had clicked the button.</summary>
        public virtual void PerformClick(EditorButton button) {
            var e = new ButtonPressedEventArgs(button);
            Properties.RaiseButtonPressed(this, e);
            Properties.RaiseButtonClick(this, e);
            OnButtonClicked(button);
        }
        protected virtual void OnButtonClicked(EditorButton button) { }
        /// <summary>The button an editor shows when the code gave it none.</summary>
        protected virtual EditorButton CreateDefaultButton() => new EditorButton();
        protected override void OnCreateControl() {
            if (Properties.Buttons.Count == 0) { var b = CreateDefaultButton(); if (b != null) Properties.Buttons.Add(b); }
            base.OnCreateControl();
        }
    }

    /// <summary>An editor that opens a drop-down window (the popup).</summary>
    public partial class PopupBaseEdit : ButtonEdit {
        ToolStripDropDown dropDown;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemPopupBase();
        public new RepositoryItemPopupBase Properties => (RepositoryItemPopupBase)base.Properties;
        protected override EditorButton CreateDefaultButton() => new EditorButton(ButtonPredefines.Combo);
        public event CancelEventHandler QueryPopUp { add => Properties.QueryPopUp += value; remove => Properties.QueryPopUp -= value; }
        public event CancelEventHandler QueryCloseUp { add => Properties.QueryCloseUp += value; remove => Properties.QueryCloseUp -= value; }
        public event EventHandler Popup { add => Properties.Popup += value; remove => Properties.Popup -= value; }
        public event CloseUpEventHandler CloseUp { add => Properties.CloseUp += value; remove => Properties.CloseUp -= value; }
        public event ClosedEventHandler Closed { add => Properties.Closed += value; remove => Properties.Closed -= value; }
        public bool IsPopupOpen { get; protected set; }
        /// <summary>The control the popup shows; null when the inner editor drops down by itself.</summary>
        protected virtual Control GetPopupControl() => null;
        protected virtual object GetPopupResult() => EditValue;
        protected override void OnButtonClicked(EditorButton button) {
            // the first button opens the popup, whatever its kind (the suite's action button index is 0)
            if (button.Kind == ButtonPredefines.Combo || button.Kind == ButtonPredefines.DropDown || Properties.Buttons.IndexOf(button) == 0) ShowPopup();
        }
        protected bool RaiseQueryPopUp() { var e = new CancelEventArgs(); Properties.RaiseQueryPopUp(this, e); return !e.Cancel; }
        protected void RaisePopupShown() { IsPopupOpen = true; Properties.RaisePopup(this, EventArgs.Empty); }
        protected void RaisePopupClosed(PopupCloseMode mode, object value) {
            IsPopupOpen = false;
            var cu = new CloseUpEventArgs(value, mode != PopupCloseMode.Cancel) { CloseMode = mode };
            Properties.RaiseCloseUp(this, cu);
            if (cu.AcceptValue && mode != PopupCloseMode.Cancel) { SetEditValueCore(cu.Value, true); RefreshInner(); }
            Properties.RaiseClosed(this, new ClosedEventArgs(mode));
        }
        /// <summary>Opens the popup below the editor after QueryPopUp lets it.</summary>
        public virtual void ShowPopup() {
            if (IsPopupOpen || Properties.ReadOnly) return;
            var pc = GetPopupControl();
            if (pc == null || !RaiseQueryPopUp()) return;
            var oldParent = pc.Parent; var oldVisible = pc.Visible; var oldLocation = pc.Location;
            var host = new ControlHost(pc) { AutoSize = false, Size = pc.Size, Margin = Padding.Empty, Padding = Padding.Empty };
            pc.Location = Point.Empty; // Mono's host keeps the control's own location (its place on the form)
            pc.Visible = true;
            dropDown = new ToolStripDropDown { Padding = Padding.Empty, AutoClose = true };
            dropDown.Items.Add(host);
            var mode = PopupCloseMode.Normal;
            dropDown.Closing += (s, e) => { if (e.CloseReason == ToolStripDropDownCloseReason.Keyboard) mode = PopupCloseMode.Cancel; };
            dropDown.Closed += (s, e) => {
                var result = mode == PopupCloseMode.Cancel ? EditValue : GetPopupResult();
                if (pc.ContainsFocus) Focus();
                dropDown.Items.Clear();
                if (oldParent != null) { pc.Visible = oldVisible; pc.Location = oldLocation; oldParent.Controls.Add(pc); }
                dropDown = null;
                RaisePopupClosed(mode, result);
            };
            dropDown.Show(this, new Point(0, Height));
            FocusTarget(pc)?.Focus(); // Mono's drop-down keeps the keys unless a control on it has the focus
            RaisePopupShown();
        }
        static Control FocusTarget(Control c) {
            if (c.CanSelect) return c;
            var kids = new List<Control>(); foreach (Control k in c.Controls) kids.Add(k);
            kids.Sort((a, b) => a.TabIndex.CompareTo(b.TabIndex));
            foreach (var k in kids) { var t = FocusTarget(k); if (t != null) return t; }
            return null;
        }
        public virtual void ClosePopup() { if (dropDown != null) dropDown.Close(ToolStripDropDownCloseReason.CloseCalled); }
        public virtual void CancelPopup() { if (dropDown != null) dropDown.Close(ToolStripDropDownCloseReason.Keyboard); }
        public void HidePopup() => ClosePopup();
        public object PopupForm => dropDown;
    }

    /// <summary>A combo box editor: items from Properties.Items; EditValue is the chosen item (or the typed text).</summary>
    public partial class ComboBoxEdit : PopupBaseEdit {
        int lastIndex = -1;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemComboBox();
        public new RepositoryItemComboBox Properties => (RepositoryItemComboBox)base.Properties;
        protected override bool HasOwnDropDown => true;
        protected ComboBox Combo => Inner as ComboBox;
        protected override Control CreateInner() {
            var c = new ComboBox { DropDownStyle = ComboBoxStyle.DropDown, IntegralHeight = false };
            c.SelectionChangeCommitted += (s, e) => { if (UpdatingInner) return; if (Properties.ReadOnly) { RefreshInner(); return; } SetEditValueCore(ItemValue(c.SelectedIndex), true); };
            c.TextUpdate += (s, e) => { if (!UpdatingInner && c.DropDownStyle == ComboBoxStyle.DropDown) { int i = FindText(c.Text); SetEditValueCore(i >= 0 ? ItemValue(i) : (object)c.Text, true); } };
            c.DropDown += (s, e) => { if (!UpdatingInner) { if (!RaiseQueryPopUp()) BeginInvoke((Action)(() => c.DroppedDown = false)); else RaisePopupShown(); } };
            c.DropDownClosed += (s, e) => { if (IsPopupOpen) RaisePopupClosed(PopupCloseMode.Normal, EditValue); };
            return c;
        }
        int FindText(string text) { var items = GetItems(); for (int i = 0; i < items.Count; i++) if (Convert.ToString(items[i]) == text) return i; return -1; }
        /// <summary>The items shown, as objects.</summary>
        protected virtual IList<object> GetItems() => Properties.Items;
        protected virtual object ItemValue(int index) { var items = GetItems(); return index >= 0 && index < items.Count ? items[index] : null; }
        protected virtual int IndexOfValue(object value) {
            var items = GetItems();
            for (int i = 0; i < items.Count; i++) if (Equals(items[i], value)) return i;
            if (value != null) for (int i = 0; i < items.Count; i++) if (Convert.ToString(items[i]) == value.ToString()) return i;
            return -1;
        }
        protected override void ApplyProperties() {
            base.ApplyProperties();
            var c = Combo; if (c == null) return;
            c.DropDownStyle = Properties.TextEditStyle == TextEditStyles.Standard && !Properties.ReadOnly ? ComboBoxStyle.DropDown : ComboBoxStyle.DropDownList;
            c.Enabled = !Properties.ReadOnly || true;
            c.MaxDropDownItems = Math.Max(1, Properties.DropDownRows);
            if (Properties.MaxLength > 0 && c.DropDownStyle == ComboBoxStyle.DropDown) c.MaxLength = Properties.MaxLength;
            c.BeginUpdate();
            c.Items.Clear();
            foreach (var i in GetItems()) c.Items.Add(i ?? "");
            c.EndUpdate();
        }
        protected override void UpdateInner() {
            var c = Combo; if (c == null) return;
            if (c.Items.Count != GetItems().Count) ApplyProperties();
            int i = IndexOfValue(EditValue);
            if (c.SelectedIndex != i) c.SelectedIndex = i;
            if (i < 0 && c.DropDownStyle == ComboBoxStyle.DropDown) c.Text = Properties.GetDisplayText(EditValue);
        }
        protected override void OnEditValueChanged(EventArgs e) {
            base.OnEditValueChanged(e);
            int i = IndexOfValue(EditValue);
            if (i != lastIndex || i >= 0) { lastIndex = i; OnSelectedIndexChanged(EventArgs.Empty); } // another item at the same place (the list was refilled) is a new selection too
        }
        protected virtual void OnSelectedIndexChanged(EventArgs e) => Properties.RaiseSelectedIndexChanged(this, e);
        public event EventHandler SelectedIndexChanged { add => Properties.SelectedIndexChanged += value; remove => Properties.SelectedIndexChanged -= value; }
        public event EventHandler SelectedValueChanged { add => Properties.SelectedValueChanged += value; remove => Properties.SelectedValueChanged -= value; }
        public int SelectedIndex { get => IndexOfValue(EditValue); set => EditValue = ItemValue(value); }
        public virtual object SelectedItem { get { int i = SelectedIndex; return i >= 0 ? ItemValue(i) : null; } set => EditValue = value; }
        public override void ShowPopup() { if (Combo != null && !Properties.ReadOnly) Combo.DroppedDown = true; }
        public override void ClosePopup() { if (Combo != null) Combo.DroppedDown = false; }
        public override string Text { get => base.Text; set { int i = FindText(value); EditValue = i >= 0 ? ItemValue(i) : value; } }
    }


    public partial class FontEdit : ComboBoxEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemFontEdit();
        public new RepositoryItemFontEdit Properties => (RepositoryItemFontEdit)base.Properties;
    }

    /// <summary>A combo box of ImageComboBoxItems: it shows Description, EditValue is Value.</summary>
    public partial class ImageComboBoxEdit : ComboBoxEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemImageComboBox();
        public new RepositoryItemImageComboBox Properties => (RepositoryItemImageComboBox)base.Properties;
        protected override IList<object> GetItems() { var l = new List<object>(); foreach (var i in Properties.Items) l.Add(i); return l; }
        protected override object ItemValue(int index) => index >= 0 && index < Properties.Items.Count ? Properties.Items[index].Value : null;
        protected override int IndexOfValue(object value) { var it = Properties.Items.GetItem(value); return it == null ? -1 : Properties.Items.IndexOf(it); }
        public override object SelectedItem { get { int i = SelectedIndex; return i >= 0 ? Properties.Items[i] : null; } set => EditValue = value is ImageComboBoxItem it ? it.Value : value; }
    }

    /// <summary>A drop-down list of the rows of Properties.DataSource: shows DisplayMember, EditValue is ValueMember.</summary>
    public partial class LookUpEditBase : ComboBoxEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemLookUpEdit();
        public new RepositoryItemLookUpEditBase Properties => (RepositoryItemLookUpEditBase)base.Properties;
        protected override IList<object> GetItems() { var l = new List<object>(); foreach (var r in Properties.GetRows()) l.Add(Convert.ToString(RepositoryItemLookUpEditBase.GetField(r, Properties.DisplayMember))); return l; }
        protected override object ItemValue(int index) { var rows = Properties.GetRows(); return index >= 0 && index < rows.Count ? RepositoryItemLookUpEditBase.GetField(rows[index], Properties.ValueMember) : null; }
        protected override int IndexOfValue(object value) {
            var rows = Properties.GetRows();
            for (int i = 0; i < rows.Count; i++) if (RepositoryItemLookUpEditBase.SameValue(RepositoryItemLookUpEditBase.GetField(rows[i], Properties.ValueMember), value)) return i;
            return -1;
        }
        protected override void ApplyProperties() { base.ApplyProperties(); if (Combo != null) Combo.DropDownStyle = ComboBoxStyle.DropDownList; }
        public object GetSelectedDataRow() { var rows = Properties.GetRows(); int i = SelectedIndex; return i >= 0 ? rows[i] : null; }
        public object GetColumnValue(string fieldName) => RepositoryItemLookUpEditBase.GetField(GetSelectedDataRow(), fieldName);
        public int ItemIndex { get => SelectedIndex; set => SelectedIndex = value; }
    }
    public partial class LookUpEdit : LookUpEditBase {
        public new RepositoryItemLookUpEdit Properties => (RepositoryItemLookUpEdit)base.Properties;
    }

    /// <summary>A date editor: a text box whose typed date is taken on leaving it, and a MonthCalendar popup; a null edit value shows blank.</summary>
    public partial class DateEdit : PopupBaseEdit {
        MonthCalendar calendar;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemDateEdit();
        public new RepositoryItemDateEdit Properties => (RepositoryItemDateEdit)base.Properties;
        protected override Control CreateInner() {
            var t = (TextBox)base.CreateInner();
            t.KeyDown += (s, e) => { if (e.KeyCode == Keys.Enter) CommitText(); else if (e.KeyCode == Keys.Down && e.Alt) ShowPopup(); };
            return t;
        }
        /// <summary>Typed text waits until the editor is left (or Enter is pressed).</summary>
        protected override void TextTyped(string text) { }
        protected override void CommitText() {
            if (Box == null || Properties.ReadOnly || UpdatingInner) return;
            var s = Box.Text.Trim();
            if (s == GetInnerText()) return;
            object v = null;
            if (s.Length > 0) { if (DateTime.TryParseExact(s, PickerFormat(), null, System.Globalization.DateTimeStyles.None, out var d) || DateTime.TryParse(s, out d)) v = d; else { RefreshInner(); return; } }
            if (v is DateTime dt && (dt < Properties.MinValue || (Properties.MaxValue > Properties.MinValue && dt > Properties.MaxValue))) { RefreshInner(); return; }
            SetEditValueCore(v, true);
            RefreshInner();
        }
        protected override Control GetPopupControl() {
            calendar = new MonthCalendar { MaxSelectionCount = 1, Font = CalendarFont(Font) };
            if (Properties.MinValue > DateTimePicker.MinimumDateTime) calendar.MinDate = Properties.MinValue;
            if (Properties.MaxValue > Properties.MinValue && Properties.MaxValue < DateTimePicker.MaximumDateTime) calendar.MaxDate = Properties.MaxValue;
            var v = DateTime; if (v > calendar.MinDate && v < calendar.MaxDate) calendar.SetDate(v);
            calendar.DateSelected += (s, e) => ClosePopup();
            var panel = new Panel { Size = calendar.Size, Font = Font }; // Mono's drop-down host shifts a MonthCalendar hosted directly
            panel.Controls.Add(calendar);
            return panel;
        }
        protected override object GetPopupResult() => calendar == null ? EditValue : (object)TimePart(calendar.SelectionStart);
        /// <summary>Mono's MonthCalendar makes a day's cell Font.Height tall and draws no day whose text is taller (DejaVu Sans is): Arial then.</summary>
        static Font CalendarFont(Font f) {
            using (var b = new Bitmap(1, 1)) using (var g = Graphics.FromImage(b)) {
                if (g.MeasureString("30", f).Height <= f.Height) return f;
                if (!calendarFonts.TryGetValue((f.Size, f.Style), out var a)) calendarFonts[(f.Size, f.Style)] = a = new Font("Arial", f.Size, f.Style);
                return g.MeasureString("30", a).Height <= a.Height ? a : f;
            }
        }
        static readonly Dictionary<(float, FontStyle), Font> calendarFonts = new Dictionary<(float, FontStyle), Font>(); // one a size, kept: none left to the finalizer
        protected virtual DateTime TimePart(DateTime d) => d.Date;
        /// <summary>The .NET format the picker shows: the mask or display format, "d" as the short date.</summary>
        protected virtual string PickerFormat() {
            var f = !string.IsNullOrEmpty(Properties.Mask.EditMask) ? Properties.Mask.EditMask : Properties.DisplayFormat.FormatString;
            if (string.IsNullOrEmpty(f) || f == "d") return System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern;
            if (f == "D") return System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongDatePattern;
            if (f == "g") return System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern + " " + System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern;
            if (f == "t") return System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern;
            if (f == "T") return System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern;
            return f;
        }
        protected override string GetInnerText() { var v = EditValue; return v is DateTime d ? d.ToString(PickerFormat()) : base.GetInnerText(); }
        protected override void OnEditValueChanged(EventArgs e) { RefreshInner(); base.OnEditValueChanged(e); }
        /// <summary>The date; DateTime.MinValue when the value is empty.</summary>
        public DateTime DateTime {
            get { var v = EditValue; if (v is DateTime d) return d; if (v != null && !(v is DBNull) && DateTime.TryParse(v.ToString(), out var p)) return p; return DateTime.MinValue; }
            set => EditValue = value;
        }
        public override object EditValue {
            get => base.EditValue;
            set { if (value is string s) value = string.IsNullOrWhiteSpace(s) ? null : (DateTime.TryParse(s, out var d) ? (object)d : null); base.EditValue = value; }
        }
        public override string Text { get => EditValue == null || EditValue is DBNull ? "" : (EditValue is DateTime d ? d.ToString(PickerFormat()) : base.Text); set => EditValue = value; }
        public event Calendar.SpecialCalendarDateEventHandler SpecialCalendarDate { add => Properties.SpecialCalendarDate += value; remove => Properties.SpecialCalendarDate -= value; }
        public int SelectionLength { get; set; }
        public int SelectionStart { get; set; }
    }

    /// <summary>A time editor: a text box whose typed time is taken on leaving it; EditValue and Time are DateTimes.</summary>
    public partial class TimeEdit : ButtonEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTimeEdit();
        public new RepositoryItemTimeEdit Properties => (RepositoryItemTimeEdit)base.Properties;
        protected override bool HasOwnDropDown => true;
        protected override Control CreateInner() {
            var t = (TextBox)base.CreateInner();
            t.KeyDown += (s, e) => { if (e.KeyCode == Keys.Enter) CommitText(); };
            return t;
        }
        /// <summary>Typed text waits until the editor is left (or Enter is pressed); the time keeps the old value's date.</summary>
        protected override void TextTyped(string text) { }
        protected override void CommitText() {
            if (Box == null || Properties.ReadOnly || UpdatingInner) return;
            var s = Box.Text.Trim();
            if (s == GetInnerText()) return;
            object v = null;
            if (s.Length > 0) {
                if (!DateTime.TryParseExact(s, PickerFormat(), null, System.Globalization.DateTimeStyles.None, out var d) && !DateTime.TryParse(s, out d)) { RefreshInner(); return; }
                v = (EditValue is DateTime old ? old.Date : DateTime.Today).Add(d.TimeOfDay);
            }
            SetEditValueCore(v, true);
            RefreshInner();
        }
        protected override string GetInnerText() { var v = EditValue; return v is DateTime d ? d.ToString(PickerFormat()) : base.GetInnerText(); }
        protected override void OnEditValueChanged(EventArgs e) { RefreshInner(); base.OnEditValueChanged(e); }
        string PickerFormat() {
            var f = !string.IsNullOrEmpty(Properties.Mask.EditMask) ? Properties.Mask.EditMask : Properties.DisplayFormat.FormatString;
            if (string.IsNullOrEmpty(f) || f == "t") return System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern;
            if (f == "T") return System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern;
            return f;
        }
        public override object EditValue {
            get => base.EditValue;
            set { if (value is string s) value = string.IsNullOrWhiteSpace(s) ? null : (DateTime.TryParse(s, out var d) ? (object)d : null); else if (value is TimeSpan ts) value = DateTime.Today.Add(ts); base.EditValue = value; }
        }
        /// <summary>The time as a DateTime; DateTime.MinValue when the value is empty.</summary>
        public DateTime Time {
            get { var v = EditValue; if (v is DateTime d) return d; if (v != null && !(v is DBNull) && DateTime.TryParse(v.ToString(), out var p)) return p; return DateTime.MinValue; }
            set => EditValue = value;
        }
        public override string Text { get => EditValue is DateTime d ? d.ToString(PickerFormat()) : ""; set => EditValue = value; }
    }

    /// <summary>A number editor hosting a NumericUpDown; EditValue and Value are decimals.</summary>
    public partial class SpinEdit : ButtonEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemSpinEdit();
        public new RepositoryItemSpinEdit Properties => (RepositoryItemSpinEdit)base.Properties;
        protected override bool HasOwnDropDown => true;
        protected NumericUpDown Numeric => Inner as NumericUpDown;
        public SpinEdit() { base.EditValue = 0m; }
        protected override Control CreateInner() {
            var n = new NumericUpDown { Minimum = decimal.MinValue, Maximum = decimal.MaxValue }; // Mono draws no right-aligned text in a narrow box
            n.ValueChanged += (s, e) => { if (!UpdatingInner) SetEditValueCore(n.Value, true); };
            n.KeyDown += (s, e) => { if (e.KeyCode == Keys.Enter) CommitText(); };
            n.Enter += (s, e) => n.Select(0, n.Text.Length);
            return n;
        }
        protected override void CommitText() {
            var n = Numeric; if (n == null || Properties.ReadOnly) return;
            if (decimal.TryParse(n.Text, out var d) && d != n.Value) n.Value = Math.Max(n.Minimum, Math.Min(n.Maximum, d));
        }
        protected override void ApplyProperties() {
            var n = Numeric; if (n == null) return;
            bool limited = Properties.MinValue != 0 || Properties.MaxValue != 0;
            n.Minimum = limited ? Properties.MinValue : -1000000000m;
            n.Maximum = limited && Properties.MaxValue >= Properties.MinValue ? Properties.MaxValue : 1000000000m;
            n.Increment = Properties.Increment;
            n.ReadOnly = Properties.ReadOnly; n.Increment = Properties.ReadOnly ? 0 : Properties.Increment;
            n.DecimalPlaces = Properties.IsFloatValue ? DecimalsOf(Properties.Mask.EditMask, Properties.DisplayFormat.FormatString) : 0;
        }
        static int DecimalsOf(params string[] formats) {
            foreach (var f in formats) {
                if (string.IsNullOrEmpty(f)) continue;
                var t = f.Trim();
                if (t.Length >= 2 && "nNfFcCpP".IndexOf(t[0]) >= 0 && int.TryParse(t.Substring(1), out var k)) return Math.Min(k, 10);
                int dot = t.IndexOf('.'); if (dot >= 0) { int n = 0; for (int i = dot + 1; i < t.Length && (t[i] == '0' || t[i] == '#'); i++) n++; return n; }
            }
            return 2;
        }
        protected override void UpdateInner() {
            var n = Numeric; if (n == null) return;
            var v = Value;
            if (v < n.Minimum) v = n.Minimum; if (v > n.Maximum) v = n.Maximum;
            if (n.Value != v) n.Value = v;
        }
        public override object EditValue {
            get => base.EditValue;
            set { if (value != null && !(value is DBNull) && !(value is decimal)) { try { value = Convert.ToDecimal(value); } catch (FormatException) { value = 0m; } } base.EditValue = value; }
        }
        public event EventHandler ValueChanged;
        protected override void OnEditValueChanged(EventArgs e) { base.OnEditValueChanged(e); ValueChanged?.Invoke(this, e); }
        public decimal Value {
            get { var v = EditValue; if (v == null || v is DBNull) return 0m; try { return Convert.ToDecimal(v); } catch (Exception) { return 0m; } }
            set => EditValue = value;
        }
        public override string Text { get => Numeric != null ? Numeric.Text : base.Text; set { if (decimal.TryParse(value, out var d)) Value = d; } }
    }

    /// <summary>A check box editor: Checked and CheckState follow EditValue through ValueChecked / ValueUnchecked.</summary>
    public partial class CheckEdit : BaseEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemCheckEdit();
        public new RepositoryItemCheckEdit Properties => (RepositoryItemCheckEdit)base.Properties;
        protected CheckBox Check => Inner as CheckBox;
        public CheckEdit() { base.EditValue = false; }
        protected override Control CreateInner() {
            var c = new CheckBox { AutoCheck = false };
            c.Click += (s, e) => { if (!Properties.ReadOnly) Toggle(); };
            return c;
        }
        void Toggle() {
            var s = CheckState;
            var next = s == CheckState.Checked ? (Properties.AllowGrayed ? CheckState.Indeterminate : CheckState.Unchecked) : s == CheckState.Indeterminate ? CheckState.Unchecked : CheckState.Checked;
            SetEditValueCore(Properties.GetValueByState(next), true); RefreshInner();
        }
        protected override void ApplyProperties() { if (Check != null) { Check.Text = Properties.Caption; Check.ThreeState = Properties.AllowGrayed; } }
        protected override void UpdateInner() { if (Check != null) Check.CheckState = CheckState; }
        protected override void OnEditValueChanged(EventArgs e) {
            base.OnEditValueChanged(e);
            Properties.RaiseCheckedChanged(this, e);
            OnCheckedChanged(e);
        }
        protected virtual void OnCheckedChanged(EventArgs e) { CheckedChanged?.Invoke(this, e); CheckStateChanged?.Invoke(this, e); }
        public bool Checked { get => CheckState == CheckState.Checked; set => EditValue = Properties.GetValueByState(value ? CheckState.Checked : CheckState.Unchecked); }
        public CheckState CheckState { get => Properties.GetStateByValue(EditValue); set => EditValue = Properties.GetValueByState(value); }
        public event EventHandler CheckedChanged;
        public event EventHandler CheckStateChanged;
        public override string Text { get => Properties.Caption; set => Properties.Caption = value; }
    }

    /// <summary>A multi-line text editor.</summary>
    public partial class MemoEdit : TextEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemMemoEdit();
        public new RepositoryItemMemoEdit Properties => (RepositoryItemMemoEdit)base.Properties;
        protected override Size DefaultSize => new Size(100, 96);
        protected override Control CreateInner() { var t = (TextBox)base.CreateInner(); t.Multiline = true; t.AcceptsReturn = true; t.ScrollBars = ScrollBars.Vertical; return t; }
        protected override void ApplyProperties() {
            base.ApplyProperties();
            if (Box == null) return;
            Box.ScrollBars = Properties.ScrollBars; Box.WordWrap = Properties.WordWrap; Box.AcceptsReturn = Properties.AcceptsReturn; Box.AcceptsTab = Properties.AcceptsTab;
        }
        protected override ViewInfo.BaseEditViewInfo CreateViewInfo() => new ViewInfo.MemoEditViewInfo(this);
        public string[] Lines { get => Box?.Lines ?? new string[0]; set { EditValue = string.Join(Environment.NewLine, value); } }
    }

    /// <summary>A one-line text whose popup is a larger multi-line box.</summary>
    public partial class MemoExEdit : PopupBaseEdit {
        TextBox popupBox;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemMemoExEdit();
        public new RepositoryItemMemoExEdit Properties => (RepositoryItemMemoExEdit)base.Properties;
        protected override Control GetPopupControl() {
            popupBox = new TextBox { Multiline = true, ScrollBars = Properties.ScrollBars, WordWrap = Properties.WordWrap, AcceptsReturn = true, ReadOnly = Properties.ReadOnly,
                Size = new Size(Math.Max(Width, 250), 150), Text = Convert.ToString(EditValue) };
            if (Properties.MaxLength > 0) popupBox.MaxLength = Properties.MaxLength;
            return popupBox;
        }
        protected override object GetPopupResult() => popupBox?.Text;
        protected override string GetInnerText() => (Convert.ToString(EditValue) ?? "").Replace("\r\n", " ").Replace("\n", " ");
    }

    /// <summary>A picture editor hosting a PictureBox; EditValue is an Image or the bytes of one.</summary>
    public partial class PictureEdit : BaseEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemPictureEdit();
        public new RepositoryItemPictureEdit Properties => (RepositoryItemPictureEdit)base.Properties;
        protected PictureBox Picture => Inner as PictureBox;
        protected override Control CreateInner() => new PictureBox();
        protected override void ApplyProperties() {
            if (Picture == null) return;
            switch (Properties.SizeMode) {
                case PictureSizeMode.Stretch: case PictureSizeMode.StretchHorizontal: case PictureSizeMode.StretchVertical: Picture.SizeMode = PictureBoxSizeMode.StretchImage; break;
                case PictureSizeMode.Zoom: Picture.SizeMode = PictureBoxSizeMode.Zoom; break;
                case PictureSizeMode.Squeeze: var i = Picture.Image; Picture.SizeMode = i != null && (i.Width > Width || i.Height > Height) ? PictureBoxSizeMode.Zoom : PictureBoxSizeMode.CenterImage; break;
                default: Picture.SizeMode = PictureBoxSizeMode.Normal; break;
            }
        }
        protected override void UpdateInner() { if (Picture != null) { Picture.Image = Image; ApplyProperties(); } }
        /// <summary>The picture: the edit value, read from bytes when it is a byte array.</summary>
        public System.Drawing.Image Image {
            get {
                var v = EditValue;
                if (v is System.Drawing.Image img) return img;
                if (v is byte[] b && b.Length > 0) { try { return System.Drawing.Image.FromStream(new System.IO.MemoryStream(b)); } catch (Exception) { return null; } }
                return null;
            }
            set => EditValue = value;
        }
        public void LoadImage() {
            using (var d = new OpenFileDialog { Filter = "Images|*.bmp;*.jpg;*.jpeg;*.png;*.gif|All files|*.*" })
                if (d.ShowDialog() == DialogResult.OK) EditValue = System.Drawing.Image.FromFile(d.FileName);
        }
        public void SaveImage() {
            var i = Image; if (i == null) return;
            using (var d = new SaveFileDialog { Filter = "PNG|*.png|JPEG|*.jpg|Bitmap|*.bmp" })
                if (d.ShowDialog() == DialogResult.OK) i.Save(d.FileName);
        }
        public override string Text { get => ""; set { } }
    }

    /// <summary>A colour editor: shows the colour and its name; its button opens a ColorDialog.</summary>
    public partial class ColorEdit : PopupBaseEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemColorEdit();
        public new RepositoryItemColorEdit Properties => (RepositoryItemColorEdit)base.Properties;
        public ColorEdit() { base.EditValue = Color.Empty; }
        public override void ShowPopup() {
            if (Properties.ReadOnly || !RaiseQueryPopUp()) return;
            RaisePopupShown();
            using (var d = new ColorDialog { Color = Color, FullOpen = true }) {
                var ok = d.ShowDialog(FindForm()) == DialogResult.OK;
                RaisePopupClosed(ok ? PopupCloseMode.Normal : PopupCloseMode.Cancel, Properties.StoreColorAsInteger ? (object)d.Color.ToArgb() : d.Color);
            }
        }
        protected override void UpdateInner() {
            base.UpdateInner();
            if (Box != null) { var c = Color; Box.BackColor = c.IsEmpty || c.A == 0 ? SystemColors.Window : c; Box.ForeColor = c.GetBrightness() < 0.5 && !c.IsEmpty ? Color.White : SystemColors.WindowText; }
        }
        public Color Color {
            get { var v = EditValue; if (v is Color c) return c; if (v is int i) return Color.FromArgb(i); if (v is string s && s.Length > 0) { try { return (Color)new ColorConverter().ConvertFromString(s); } catch (Exception) { } } return Color.Empty; }
            set => EditValue = Properties.StoreColorAsInteger ? (object)value.ToArgb() : value;
        }
    }

    /// <summary>A text editor holding a link; a click (or double click) raises OpenLink, which opens it unless handled.</summary>
    public partial class HyperLinkEdit : ButtonEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemHyperLinkEdit();
        public new RepositoryItemHyperLinkEdit Properties => (RepositoryItemHyperLinkEdit)base.Properties;
        protected override Control CreateInner() {
            var t = (TextBox)base.CreateInner();
            t.ForeColor = Color.Blue; t.Font = new Font(t.Font, FontStyle.Underline); t.Cursor = Cursors.Hand;
            t.Click += (s, e) => { if (Properties.SingleClick || (ModifierKeys & Keys.Control) != 0) ShowBrowser(); };
            t.DoubleClick += (s, e) => { if (!Properties.SingleClick) ShowBrowser(); };
            return t;
        }
        protected override EditorButton CreateDefaultButton() => null;
        public event OpenLinkEventHandler OpenLink { add => Properties.OpenLink += value; remove => Properties.OpenLink -= value; }
        /// <summary>Raises OpenLink and, unless a handler handled it, opens the link with the system.</summary>
        public void ShowBrowser() {
            var e = new OpenLinkEventArgs(Properties.StartKey + Convert.ToString(EditValue));
            Properties.RaiseOpenLink(this, e);
            if (e.Handled || string.IsNullOrWhiteSpace(Convert.ToString(e.EditValue))) return;
            try { System.Diagnostics.Process.Start(Convert.ToString(e.EditValue)); } catch (Exception) { }
        }
    }

    /// <summary>A text editor whose popup is a PopupContainerControl; QueryResultValue gives the value on close.</summary>
    public partial class PopupContainerEdit : PopupBaseEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemPopupContainerEdit();
        public new RepositoryItemPopupContainerEdit Properties => (RepositoryItemPopupContainerEdit)base.Properties;
        protected override Control GetPopupControl() {
            var pc = Properties.PopupControl;
            if (pc != null) { pc.OwnerEdit = this; if (Properties.UsePopupControlMinSize && !pc.MinimumSize.IsEmpty) pc.Size = new Size(Math.Max(pc.Width, pc.MinimumSize.Width), Math.Max(pc.Height, pc.MinimumSize.Height)); }
            return pc;
        }
        protected override object GetPopupResult() { var e = new QueryResultValueEventArgs(EditValue); Properties.RaiseQueryResultValue(this, e); return e.Value; }
        public event QueryResultValueEventHandler QueryResultValue { add => Properties.QueryResultValue += value; remove => Properties.QueryResultValue -= value; }
    }

    /// <summary>The panel a PopupContainerEdit shows as its popup; hidden on its form until then.</summary>
    public partial class PopupContainerControl : PanelControl {
        public PopupContainerControl() { BorderStyle = BorderStyles.Simple; }
        public PopupContainerEdit OwnerEdit { get; set; }
        public bool ShowSizeGrip { get; set; }
        protected override void OnParentChanged(EventArgs e) { base.OnParentChanged(e); if (Parent != null && !(Parent is ToolStripDropDown) && OwnerEdit == null) Visible = false; }
    }

    /// <summary>Option buttons, one per Properties.Items item; EditValue is the chosen item's Value.</summary>
    public partial class RadioGroup : BaseEdit {
        int lastIndex = -1;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemRadioGroup();
        public new RepositoryItemRadioGroup Properties => (RepositoryItemRadioGroup)base.Properties;
        protected override Size DefaultSize => new Size(100, 96);
        protected TableLayoutPanel Table => Inner as TableLayoutPanel;
        protected override Control CreateInner() => new TableLayoutPanel { Margin = Padding.Empty, Padding = Padding.Empty };
        protected override void ApplyProperties() {
            var t = Table; if (t == null) return;
            t.SuspendLayout();
            t.Controls.Clear(); t.ColumnStyles.Clear(); t.RowStyles.Clear();
            int n = Properties.Items.Count, cols = Properties.Columns > 0 ? Properties.Columns : AutoColumns(), rows = Math.Max(1, (n + cols - 1) / cols);
            t.ColumnCount = cols; t.RowCount = rows;
            for (int c = 0; c < cols; c++) t.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 100f / cols));
            for (int r = 0; r < rows; r++) t.RowStyles.Add(new RowStyle(SizeType.Percent, 100f / rows));
            for (int i = 0; i < n; i++) {
                var item = Properties.Items[i]; int index = i;
                var rb = new RadioButton { Text = item.Description, Enabled = item.Enabled && !Properties.ReadOnly, AutoSize = true, Tag = item, AutoCheck = false, Anchor = AnchorStyles.Left, Margin = Padding.Empty };
                rb.Click += (s, e) => { if (!Properties.ReadOnly) { SetEditValueCore(Properties.Items[index].Value, true); RefreshInner(); } };
                HookInner(rb);
                t.Controls.Add(rb, i % cols, i / cols);
            }
            t.ResumeLayout();
        }
        /// <summary>Columns 0: as many columns as the widest option fits across the editor.</summary>
        int AutoColumns() { int n = Properties.Items.Count, w = 1; foreach (RadioGroupItem i in Properties.Items) w = Math.Max(w, TextRenderer.MeasureText(i.Description ?? "", Font).Width + 24); return Math.Max(1, Math.Min(n, Width / w)); }
        protected override void OnSizeChanged(EventArgs e) { base.OnSizeChanged(e); if (Properties.Columns <= 0 && Table != null && Table.ColumnCount != AutoColumns()) { ApplyPropertiesQuietly(); RefreshInner(); } }
        protected override void UpdateInner() {
            var t = Table; if (t == null) return;
            if (t.Controls.Count != Properties.Items.Count) ApplyProperties();
            int sel = SelectedIndex;
            for (int i = 0; i < t.Controls.Count; i++) ((RadioButton)t.Controls[i]).Checked = i == sel;
        }
        protected override void OnEditValueChanged(EventArgs e) {
            base.OnEditValueChanged(e);
            int i = SelectedIndex;
            if (i != lastIndex) { lastIndex = i; Properties.RaiseSelectedIndexChanged(this, EventArgs.Empty); }
        }
        public int SelectedIndex { get => Properties.Items.GetItemIndexByValue(EditValue); set => EditValue = value >= 0 && value < Properties.Items.Count ? Properties.Items[value].Value : null; }
        public event EventHandler SelectedIndexChanged { add => Properties.SelectedIndexChanged += value; remove => Properties.SelectedIndexChanged -= value; }
    }

    /// <summary>A progress bar; Position is the edit value.</summary>
    public partial class ProgressBarControl : BaseEdit {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemProgressBar();
        public new RepositoryItemProgressBar Properties => (RepositoryItemProgressBar)base.Properties;
        protected ProgressBar Bar => Inner as ProgressBar;
        public ProgressBarControl() { base.EditValue = 0; }
        protected override Control CreateInner() => new ProgressBar();
        protected override void ApplyProperties() { if (Bar != null) { Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum); Bar.Maximum = Properties.Maximum; Bar.Step = Properties.Step; } }
        protected override void UpdateInner() { if (Bar != null) { ApplyProperties(); Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, Position)); } }
        public int Position {
            get { var v = EditValue; if (v == null || v is DBNull) return Properties.Minimum; try { return Convert.ToInt32(v); } catch (Exception) { return Properties.Minimum; } }
            set => EditValue = Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value));
        }
        public void PerformStep() => Position = Position + Properties.Step;
        public void Increment(int value) => Position = Position + value;
    }
}

