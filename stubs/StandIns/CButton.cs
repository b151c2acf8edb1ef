// Stand-in for the third-party button control (CButtonLib.CButton): a plain button that paints its
// Text in ForeColor and its Image, and raises ClickButtonArea on every click while enabled.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace CButtonLib
{
    public class CButton : Control
    {
        public delegate void ClickButtonAreaEventHandler(object Sender, EventArgs e);

        /// <summary>Raised with the button as Sender when it is clicked while enabled.</summary>
        public event ClickButtonAreaEventHandler ClickButtonArea;

        public CButton()
        {
            SetStyle(ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint |
                     ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
        }

        private Image image;
        public Image Image
        {
            get => image;
            set { image = value; Invalidate(); }
        }

        protected override void OnClick(EventArgs e)
        {
            base.OnClick(e);
            if (Enabled) ClickButtonArea?.Invoke(this, e);
        }

        /// <summary>The second of two quick clicks arrives as a DoubleClick: it is a click too.</summary>
        protected override void OnDoubleClick(EventArgs e)
        {
            base.OnDoubleClick(e);
            if (Enabled) ClickButtonArea?.Invoke(this, e);
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            Invalidate();
        }

        protected override void OnEnabledChanged(EventArgs e)
        {
            base.OnEnabledChanged(e);
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Raised);
            if (image != null)
                e.Graphics.DrawImage(image, (Width - image.Width) / 2, (Height - image.Height) / 2, image.Width, image.Height);
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor,
                TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.WordBreak);
            base.OnPaint(e);
        }
    }
}
