// Stand-in for the DevComponents DotNetBar control library, for this program: plain Windows Forms
// controls carrying the properties that the program's designers set. No vendor code.
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace DevComponents.DotNetBar
{
    public enum eButtonColor { OrangeWithBackground, Office2007WithBackground }

    public enum eColorSchemePart { None, PanelText }

    public enum eBorderType { None, DoubleLine }

    /// <summary>A colour given directly or by a part of the colour scheme.</summary>
    public class ColorEx
    {
        public Color Color { get; set; } = Color.Empty;
        public eColorSchemePart ColorSchemePart { get; set; }
    }

    /// <summary>The look of a panel: background gradient, border and text alignment.</summary>
    public class ElementStyle
    {
        public ColorEx BackColor1 { get; } = new ColorEx();
        public ColorEx BackColor2 { get; } = new ColorEx();
        public ColorEx BorderColor { get; } = new ColorEx();
        public ColorEx ForeColor { get; } = new ColorEx();
        public eColorSchemePart BackColorSchemePart { get; set; }
        public eColorSchemePart BackColor2SchemePart { get; set; }
        public int GradientAngle { get; set; }
        public StringAlignment Alignment { get; set; }
        public eBorderType Border { get; set; }
        public string Class { get; set; } = "";
    }

    public class ButtonX : Button
    {
        public eButtonColor ColorTable { get; set; }
    }

    /// <summary>A panel that paints its style's background gradient and border.</summary>
    public class PanelEx : Panel
    {
        public Color CanvasColor { get; set; } = SystemColors.Control;

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public ElementStyle Style { get; } = new ElementStyle();

        protected override void OnPaintBackground(PaintEventArgs e)
        {
            Color c1 = Style.BackColor1.Color, c2 = Style.BackColor2.Color;
            if (c1.IsEmpty || ClientRectangle.Width == 0 || ClientRectangle.Height == 0)
            {
                base.OnPaintBackground(e);
            }
            else
            {
                using (var b = new LinearGradientBrush(ClientRectangle, c1, c2.IsEmpty ? c1 : c2, Style.GradientAngle))
                    e.Graphics.FillRectangle(b, ClientRectangle);
            }
            if (Style.Border != eBorderType.None && !Style.BorderColor.Color.IsEmpty)
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Style.BorderColor.Color, ButtonBorderStyle.Solid);
        }
    }

    /// <summary>A tooltip provider; the program creates one and sets no tips on it.</summary>
    public class SuperTooltip : Component
    {
    }
}

namespace DevComponents.DotNetBar.Controls
{
    /// <summary>The border look of a <see cref="TextBoxX"/>.</summary>
    public class TextBoxBorder
    {
        public Color BackColor { get; set; }
        public Color BackColor2 { get; set; }
        public string Class { get; set; } = "";
    }

    /// <summary>A text box that can take another back colour while it has the focus.</summary>
    public class TextBoxX : TextBox
    {
        private Color unfocusedBackColor;

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public TextBoxBorder Border { get; } = new TextBoxBorder();
        public bool FocusHighlightEnabled { get; set; }
        public Color FocusHighlightColor { get; set; } = Color.Empty;
        public string WatermarkText { get; set; } = "";
        public Color WatermarkColor { get; set; } = SystemColors.GrayText;
        public Font WatermarkFont { get; set; }

        protected override void OnEnter(System.EventArgs e)
        {
            if (FocusHighlightEnabled && !FocusHighlightColor.IsEmpty)
            {
                unfocusedBackColor = BackColor;
                BackColor = FocusHighlightColor;
            }
            base.OnEnter(e);
        }

        protected override void OnLeave(System.EventArgs e)
        {
            if (FocusHighlightEnabled && !FocusHighlightColor.IsEmpty && !unfocusedBackColor.IsEmpty)
                BackColor = unfocusedBackColor;
            base.OnLeave(e);
        }
    }

    public class DataGridViewX : DataGridView
    {
    }

    /// <summary>A label whose text may carry simple markup (font size and colour); the tags are not shown.</summary>
    public class ReflectionLabel : Label
    {
        public override string Text
        {
            get => base.Text;
            set
            {
                value = value ?? "";
                Match color = Regex.Match(value, "color=\"?(#[0-9A-Fa-f]{6})");
                if (color.Success) ForeColor = ColorTranslator.FromHtml(color.Groups[1].Value);
                Match size = Regex.Match(value, "size=\"?([0-9]+)");
                if (size.Success) Font = new Font(Font.FontFamily, float.Parse(size.Groups[1].Value));
                base.Text = Regex.Replace(value, "<[^>]*>", "");
            }
        }
    }
}

namespace DevComponents.DotNetBar.Ribbon
{
    public class RibbonClientPanel : DevComponents.DotNetBar.PanelEx
    {
    }
}
