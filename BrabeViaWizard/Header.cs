/*
 * Draws a step's header band docked at the top: a bold single-line title, a word-wrapped
 * description indented under it, an optional image at the right, and a dark line along the bottom
 * edge.
 */
using System.Drawing;
using System.Windows.Forms;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// The band at the top of a step: a bold title, a description under it and an image at the
    /// right.
    /// </summary>
    public class Header : Control
    {
        /// <summary>
        /// The Title and Description setters turn null into "", so OnPaint always has a string to
        /// draw.
        /// </summary>
        private string title = "";
        private string description = "";
        private Image image;

        public Header()
        {
            Dock = DockStyle.Top;
            Height = 64;
            BackColor = Color.White;
            // ResizeRedraw repaints the whole band on resize, because the image and text positions
            // depend on Width.
            SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer, true);
        }

        public string Title
        {
            get { return title; }
            set { title = value ?? ""; Invalidate(); }
        }

        public string Description
        {
            get { return description; }
            set { description = value ?? ""; Invalidate(); }
        }

        public Image Image
        {
            get { return image; }
            set { image = value; Invalidate(); }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            int textWidth = Width - 16;
            if (image != null)
            {
                e.Graphics.DrawImage(image, Width - image.Width - 8, (Height - image.Height) / 2,
                    image.Width, image.Height);
                // The text gives up the image's width plus its 8-pixel margin: with Width 400 and
                // a 48-wide image, the title gets 400-16-56 = 328 and the description 312.
                textWidth -= image.Width + 8;
            }
            // A bold copy of Font is made on each paint and disposed right after the title is
            // drawn.
            using (var bold = new Font(Font, FontStyle.Bold))
            {
                TextRenderer.DrawText(e.Graphics, title, bold, new Rectangle(8, 8, textWidth, 18),
                    ForeColor, TextFormatFlags.EndEllipsis);
            }
            TextRenderer.DrawText(e.Graphics, description, Font,
                new Rectangle(24, 28, textWidth - 16, Height - 32), ForeColor,
                TextFormatFlags.WordBreak | TextFormatFlags.EndEllipsis);
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height - 1, Width, Height - 1);
        }
    }
}
