// Stand-in for the DevExpress report parameters (see README.md): values, the editors that ask for them, the request events.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraReports.Parameters {
    public partial class Parameter : Component {
        object value; bool valueSet;
        public string Name { get; set; } = "";
        public string Description { get; set; } = "";
        public Type Type { get; set; } = typeof(string);
        public bool Visible { get; set; } = true;
        public bool MultiValue { get; set; }
        public bool AllowNull { get; set; }
        public object Tag { get; set; }
        /// <summary>The stored default value as text (as the designer writes it).</summary>
        public string ValueInfo { get => valueSet ? Convert.ToString(value, CultureInfo.InvariantCulture) : ""; set { this.value = value; valueSet = value != null; } }
        public object Value {
            get {
                if (!valueSet || value == null) return Default(Type);
                if (value is string s && Type != typeof(string)) return Parse(s, Type);
                return value;
            }
            set { this.value = value is DBNull ? null : value; valueSet = true; }
        }
        static object Default(Type t) {
            if (t == typeof(string) || t == null) return "";
            if (t == typeof(DateTime)) return DateTime.MinValue;
            return t.IsValueType ? Activator.CreateInstance(t) : null;
        }
        internal static object Parse(string s, Type t) {
            try {
                if (t == typeof(DateTime)) return DateTime.Parse(s, CultureInfo.InvariantCulture);
                if (t == typeof(bool)) return bool.Parse(s);
                return Convert.ChangeType(s, t, CultureInfo.InvariantCulture);
            } catch (Exception) { try { return Convert.ChangeType(s, t, CultureInfo.CurrentCulture); } catch (Exception) { return Default(t); } }
        }
    }

    public partial class ParameterCollection : CollectionBase {
        public Parameter this[int i] => (Parameter)List[i];
        public Parameter this[string name] => List.Cast<Parameter>().FirstOrDefault(p => string.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase));
        public int Add(Parameter p) => List.Add(p);
        public void AddRange(Parameter[] ps) { foreach (var p in ps) Add(p); }
        public void Remove(Parameter p) { List.Remove(p); }
        public bool Contains(Parameter p) => List.Contains(p);
    }

    /// <summary>A parameter with the editor that asks for its value.</summary>
    public partial class ParameterInfo {
        public ParameterInfo(Parameter parameter, Control editor) { Parameter = parameter; Editor = editor; }
        public Parameter Parameter { get; }
        public Control Editor { get; set; }
        public object Value { get => Parameter.Value; set => Parameter.Value = value; }
        internal static Control DefaultEditor(Parameter p) {
            if (p.Type == typeof(DateTime)) return new DevExpress.XtraEditors.DateEdit(); // a text box and a month calendar, as on the program's screens
            if (p.Type == typeof(bool)) return new CheckBox { Text = p.Description };
            return new TextBox();
        }
        /// <summary>Shows the parameter's value in its editor.</summary>
        internal void ShowValue() {
            var v = Parameter.Value;
            if (Parameter.Type == typeof(DateTime) && !(v is DateTime d0 && d0 >= DateTimePicker.MinimumDateTime)) v = DateTime.Today;
            var ev = Editor?.GetType().GetProperties().FirstOrDefault(q => q.Name == "EditValue" && q.CanWrite);
            try {
                if (ev != null) ev.SetValue(Editor, v);
                else if (Editor is CheckBox cb) cb.Checked = v is bool b && b;
                else if (Editor != null) Editor.Text = Convert.ToString(v);
            } catch (Exception) { }
        }
        /// <summary>Takes the editor's value into the parameter.</summary>
        internal void TakeValue() {
            object v;
            var ev = Editor?.GetType().GetProperties().FirstOrDefault(q => q.Name == "EditValue" && q.CanWrite);
            if (ev != null) v = ev.GetValue(Editor);
            else if (Editor is CheckBox cb) v = cb.Checked;
            else v = Editor?.Text;
            if (v is string s && Parameter.Type != typeof(string)) v = Parameter.Parse(s, Parameter.Type);
            else if (v != null && !(v is DBNull) && Parameter.Type != null && !Parameter.Type.IsInstanceOfType(v)) { try { v = Convert.ChangeType(v, Parameter.Type); } catch (Exception) { } }
            Parameter.Value = v;
        }
    }

    public delegate void ParametersRequestEventHandler(object sender, ParametersRequestEventArgs e);
    public partial class ParametersRequestEventArgs : EventArgs {
        public ParametersRequestEventArgs(ParameterInfo[] parametersInformation) { ParametersInformation = parametersInformation; }
        public ParameterInfo[] ParametersInformation { get; }
    }
}

namespace DevExpress.XtraReports.UI {
    using DevExpress.XtraReports.Parameters;
    /// <summary>The parameter editors of a report, one under the other, with a Submit button.</summary>
    [DesignerCategory("Code")]
    internal partial class ParametersPanel : Panel {
        public event EventHandler Submitted;
        public int PreferredHeight;
        public ParametersPanel(ParameterInfo[] infos) {
            AutoScroll = true; Width = 240;
            int y = 8;
            foreach (var i in infos) {
                Controls.Add(new Label { Text = string.IsNullOrEmpty(i.Parameter.Description) ? i.Parameter.Name : i.Parameter.Description, Left = 8, Top = y, Width = 220, Height = 18 });
                y += 20;
                if (i.Editor != null) { i.Editor.Left = 8; i.Editor.Top = y; i.Editor.Width = 220; Controls.Add(i.Editor); y += Math.Max(24, i.Editor.Height) + 6; }
            }
            var b = new Button { Text = "Submit", Left = 8, Top = y + 4, Width = 90 };
            b.Click += (s, e) => Submitted?.Invoke(this, EventArgs.Empty);
            Controls.Add(b);
            PreferredHeight = y + 40;
        }
    }
}
