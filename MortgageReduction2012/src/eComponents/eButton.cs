/*
 * Image button that draws one of four images (default, hovering, pressed, disabled), chosen from
 * the mouse and enabled state. Each mouse or enabled override sets ActiveImage and invalidates the
 * control. OnPaint then copies the part of the parent's background image behind the control into
 * an offscreen bitmap and draws the active image centred on top. This makes the button look
 * see-through over an image background. System background painting is suppressed, so OnPaint alone
 * draws the control.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace eComponents
{
    public class eButton : Control
    {
        /// <summary>
        /// Shared with subclasses; eSlider sets it on press and clears it on release.
        /// </summary>
        protected bool mousedown=false;
        /// <summary>
        /// Updated even while the control is disabled, so OnMouseUp can choose between the hovering
        /// and default images.
        /// </summary>
        protected bool inside=false;
        /// <summary>
        /// Null means no image has been chosen yet; OnPaint then falls back to DefaultImage.
        /// </summary>
        protected Image ActiveImage=null;

        public eButton()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            // Opaque, together with the empty OnPaintBackground, leaves all drawing to OnPaint.
            SetStyle(ControlStyles.Opaque, true);
            SetStyle(ControlStyles.ResizeRedraw, true);
            SetStyle(ControlStyles.AllPaintingInWmPaint, true);

            BackColor=Color.Transparent;
        }

        Image defaultImage;
        public Image DefaultImage { get { return defaultImage; } set { defaultImage = value; } }
        Image pressedImage;
        public Image PressedImage { get { return pressedImage; } set { pressedImage = value; } }
        Image hoveringImage;
        public Image HoveringImage { get { return hoveringImage; } set { hoveringImage = value; } }
        Image disabledImage;
        public Image DisabledImage { get { return disabledImage; } set { disabledImage = value; } }

        protected override void OnPaintBackground(PaintEventArgs pevent)
        {
        }

        /// <summary>
        /// Adds an extra extended window style bit to the base parameters; it takes effect when the
        /// window handle is created.
        /// </summary>
        protected override CreateParams CreateParams
        {
            get
            {
                CreateParams cp = base.CreateParams;
                cp.ExStyle |= 0x20;
                return cp;
            }
        }

        /// <summary>
        /// Maps this control's bounds from parent coordinates into background-image pixels.
        /// Example: a parent 400 wide with an image 800 wide and X=100 gives left=200.
        /// </summary>
        RectangleF ParentImageScale()
        {
            Rectangle parentBounds;

            parentBounds=Parent.Bounds;
            Size imageSize= Parent.BackgroundImage.Size;

            float top;
            float bottom;
            float left;
            float right;

            left = (float)Bounds.X*imageSize.Width/parentBounds.Width;
            right = (float)(Bounds.X+Bounds.Width)*imageSize.Width/parentBounds.Width;
            top = (float)Bounds.Y*imageSize.Height/parentBounds.Height;
            bottom = (float)(Bounds.Y+Bounds.Height)*imageSize.Height/parentBounds.Height;
            return new RectangleF(left,top,right-left,bottom-top);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            if (ActiveImage == null) ActiveImage = DefaultImage;

            if (ActiveImage!=null)
            {
                int w;
                int h;
                w = ActiveImage.Width;
                h = ActiveImage.Height;
                // An image larger than the control is squeezed to the control's size, and a
                // smaller one is centred. Example: a 30x30 image in a 41x41 control is drawn at
                // (5,5).
                if (w > Width) w = Width;
                if (h > Height) h = Height;

                Rectangle rb;
                rb = new Rectangle((Width-w)/2, (Height-h)/2, w, h);

                Bitmap bmp=new Bitmap(Width,Height);
                Graphics g=Graphics.FromImage(bmp);

                // The source rectangle uses Left, Top and the control's size directly as image
                // pixels. It matches what lies behind the control when the parent draws its
                // background unscaled from its top-left corner.
                if (Parent.BackgroundImage!=null) g.DrawImage(Parent.BackgroundImage, new Rectangle(0,0,Width,Height), new Rectangle(Left,Top,Width,Height),GraphicsUnit.Pixel);
                g.DrawImage(ActiveImage, rb);

                // Composing offscreen first means the control is drawn to the screen in a single
                // DrawImage call.
                e.Graphics.DrawImage(bmp, 0, 0);
                g.Dispose();
                bmp.Dispose();
            }
            else
            {
                // With no image at all, the control shows plain white.
                e.Graphics.Clear(Color.White);
            }
        }

        protected override void OnEnabledChanged(EventArgs e)
        {
            if (Enabled)
            {
                // Enabling always resets to DefaultImage. When disabled with DisabledImage null,
                // ActiveImage becomes null and OnPaint falls back to DefaultImage.
                ActiveImage=DefaultImage;
            }
            else
            {
                ActiveImage=DisabledImage;
            }
            Invalidate();
            base.OnEnabledChanged(e);
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            // base.OnMouseDown is not called, so MouseDown handlers on this control are not
            // raised.
            if (!Enabled) return;
            ActiveImage=PressedImage;
            Invalidate();
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            if (!Enabled) return;
            // On release, the hovering image is shown if the pointer is still over the control;
            // otherwise the default image is shown.
            ActiveImage=(inside?HoveringImage:DefaultImage);
            Invalidate();
        }

        protected override void OnMouseEnter(EventArgs e)
        {
            // inside is recorded before the enabled check, so it stays accurate while the control
            // is disabled.
            inside=true;
            if (!Enabled) return;
            ActiveImage=HoveringImage;
            Invalidate();
        }

        protected override void OnMouseLeave(EventArgs e)
        {
            inside=false;
            if (!Enabled) return;
            ActiveImage=DefaultImage;
            Invalidate();
        }

        /// <summary>
        /// The empty override does not call the base method, so eSlider's base.OnLostFocus call
        /// ends here.
        /// </summary>
        protected override void OnLostFocus(EventArgs e)
        {
        }
    }
}
