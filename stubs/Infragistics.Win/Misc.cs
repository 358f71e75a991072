// Stand-in for the Infragistics WinForms Misc controls (namespace Infragistics.Win.Misc): UltraLabel,
// UltraButton, UltraGroupBox over the plain WinForms controls, and UltraValidator (required-value checks
// by validation group). Written from the program's callers; looks-only members are plain properties.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.Misc
{
    public class UltraLabel : Label
    {
        Appearance appearance;
        public DefaultableBoolean UseOsThemes { get; set; }
        public Color BackColorInternal { get { return BackColor; } set { BackColor = value; } }

        /// <summary>Colours, bold, image and text alignment of the appearance are shown on the label.</summary>
        public Appearance Appearance
        {
            get { return appearance ?? (Appearance = new Appearance()); }
            set
            {
                if (appearance != null) appearance.Changed -= ShowAppearance;
                appearance = value;
                if (appearance != null) { appearance.Changed += ShowAppearance; ShowAppearance(null, EventArgs.Empty); }
            }
        }

        void ShowAppearance(object sender, EventArgs e)
        {
            appearance.ApplyTo(this);
            TextAlign = appearance.GetContentAlignment(TextAlign);
            if (appearance.Image != null) { Image = appearance.Image; ImageAlign = ContentAlignment.MiddleLeft; }
        }
    }

    public class UltraButton : Button { }

    public class UltraGroupBox : GroupBox, ISupportInitialize
    {
        public Color BackColorInternal { get { return BackColor; } set { BackColor = value; } }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class ValidationGroup
    {
        public ValidationGroup(string key) { Key = key; }
        public string Key { get; }
    }

    /// <summary>The validation groups of a validator, found by key.</summary>
    public class ValidationGroupsCollection : Collection<ValidationGroup>
    {
        public ValidationGroup this[string key] { get { return this.First(g => g.Key == key); } }
        public ValidationGroup Add(string key) { var g = new ValidationGroup(key); Add(g); return g; }
    }

    /// <summary>How one control is validated: whether it needs a value, and in which group.</summary>
    public class ValidationSettings
    {
        public bool IsRequired { get; set; }
        public ValidationGroup ValidationGroup { get; set; }
    }

    public class ValidatingEventArgs : EventArgs
    {
        public ValidatingEventArgs(Control control, bool isValid) { Control = control; IsValid = isValid; }
        public Control Control { get; }
        public bool IsValid { get; set; }
    }

    /// <summary>The result of UltraValidator.Validate.</summary>
    public class Validation
    {
        public Validation(IList<Control> errors) { Errors = errors; }
        public IList<Control> Errors { get; }
        public bool IsValid { get { return Errors.Count == 0; } }
    }

    /// <summary>
    /// Checks that each required control of a group holds a value (its Value, else its trimmed Text);
    /// Validating may change each verdict.
    /// </summary>
    public class UltraValidator : Component
    {
        readonly Dictionary<Control, ValidationSettings> settings = new Dictionary<Control, ValidationSettings>();
        readonly ErrorProvider errorProvider = new ErrorProvider();

        public UltraValidator() { }
        public UltraValidator(IContainer container) { container?.Add(this); }

        public event EventHandler<ValidatingEventArgs> Validating;
        public ValidationGroupsCollection ValidationGroups { get; } = new ValidationGroupsCollection();

        public ValidationSettings GetValidationSettings(Control control)
        {
            ValidationSettings s;
            if (!settings.TryGetValue(control, out s)) settings[control] = s = new ValidationSettings();
            return s;
        }

        public Validation Validate(ValidationGroup group, bool showMessageBox, bool showErrorImage)
        {
            var errors = new List<Control>();
            foreach (var pair in settings.Where(p => group == null || p.Value.ValidationGroup == group))
            {
                var e = new ValidatingEventArgs(pair.Key, !pair.Value.IsRequired || HasValue(pair.Key));
                Validating?.Invoke(this, e);
                if (!e.IsValid) errors.Add(pair.Key);
                if (showErrorImage) errorProvider.SetError(pair.Key, e.IsValid ? "" : "A value is required.");
            }
            if (showMessageBox && errors.Count > 0)
                MessageBox.Show("A value is required.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
            return new Validation(errors);
        }

        static bool HasValue(Control control)
        {
            var valueProperty = control.GetType().GetProperty("Value", typeof(object));
            object value = valueProperty != null ? valueProperty.GetValue(control, null) : control.Text;
            return value != null && value != DBNull.Value && Convert.ToString(value).Trim().Length > 0;
        }
    }
}
