/*
 * Draggable eButton that acts as a splitter between Control0 above it and Control1 below it. A
 * press records the cursor position and measures the gaps d0 and d1 through GetInternals. Moving
 * more than 3 pixels on either axis starts sliding, which moves the slider vertically and resizes
 * both controls to follow. A release without sliding toggles a closed state that hides Control1,
 * or reopens it near the saved position. Dragging and toggling do nothing unless both controls are
 * set.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace eComponents
{
    public class eSlider : eButton
    {
        /// <summary>
        /// The Top recorded by GetInternals; ToggleClose reopens the slider there.
        /// </summary>
        int restoreposition;

        /// <summary>
        /// Bounds snapshots of the two controls; bounds1.Bottom is the fixed lower edge that
        /// Control1 stretches down to.
        /// </summary>
        Rectangle bounds0;
        Rectangle bounds1;
        /// <summary>
        /// d0 is the gap from Control0's bottom to the slider's top; d1 is the gap from the
        /// slider's top to Control1's top.
        /// </summary>
        int d0;
        int d1;

        Point initialmousepos;
        Point initialbuttonpos;

        bool sliding = false;
        bool closed = false;

        /// <summary>
        /// Until GetInternals has run, size changes of Control0 do not move the slider.
        /// </summary>
        bool initialized = false;

        public eSlider()
        {
        }

        public void GetInternals()
        {
            if (control0 != null)
            {
                d0 = Top - control0.Bottom;
                bounds0 = Control0.Bounds;
            }
            if (control1 != null)
            {
                d1 = control1.Top - Top;
                bounds1 = Control1.Bounds;
            }
            restoreposition = Top;

            initialized = true;
        }

        void Control0SizeChanged(object sender, EventArgs e)
        {
            if (!initialized) return;

            // Example: Control0 bounds (10,20,200,100), d0=5 and Width 50 give Top=125 and
            // Left=85.
            bounds0 = (sender as Control).Bounds;
            Top = bounds0.Bottom + d0;
            Left = bounds0.Left + (bounds0.Width - Width) / 2;
        }

        Control control0 = null;
        public Control Control0
        {
            get
            {
                return control0;
            }
            set
            {
                control0 = value;
                // The setter subscribes to the new control's SizeChanged, so it needs a non-null
                // value. Each assignment adds one more subscription.
                control0.SizeChanged += new EventHandler(Control0SizeChanged);

            }
        }
        Control control1 = null;
        public Control Control1
        {
            get
            {
                return control1;
            }
            set
            {
                control1 = value;
            }
        }

        /// <summary>
        /// Top is set even without both controls. Example: Control0.Top=0, d0=4 and pos=150 give
        /// Control0.Height=146. With d1=10 and bounds1.Bottom=400, Control1.Top becomes 160 and its
        /// height 240.
        /// </summary>
        protected void SetPosition(int pos)
        {
            Top = pos;
            if (Control0 == null || Control1 == null) return;
            Control0.Height = Top - Control0.Top - d0;
            Control1.Top = Top + d1;
            Control1.Height = bounds1.Bottom - Control1.Top;
        }

        protected void ToggleClose()
        {
            if (Control0 == null || Control1 == null) return;
            if (closed)
            {
                closed = false;

                int opentry;
                opentry = Control0.Bounds.Bottom;
                // A restore position below Control0's current bottom is pulled up to 100 pixels
                // above it. Example: 300 with a bottom of 250 becomes 150; a position equal to the
                // bottom is kept.
                if (restoreposition > opentry)
                {
                    restoreposition = opentry - 100;
                }

                SetPosition(restoreposition);
                Control1.Height = opentry - Control1.Top;
                Control1.Show();
            }
            else
            {
                closed = true;
                // GetInternals runs before hiding, so the gaps and restore position come from the
                // open layout.
                GetInternals();
                Control1.Hide();
                SetPosition(Control1.Bottom + d0);
            }
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);

            // Without both controls, or while closed, a press only changes the image. mousedown
            // stays false, so the release just toggles.
            if (Control0 == null || Control1 == null) return;

            if (closed) return;

            initialmousepos = Cursor.Position;
            mousedown = true;

            GetInternals();
        }

        protected override void OnLostFocus(EventArgs e)
        {
            sliding = false;
            mousedown = false;
            base.OnLostFocus(e);
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            // A release without dragging toggles the closed state before base.OnMouseUp updates
            // the image.
            if (!sliding) ToggleClose();
            sliding = false;
            mousedown = false;
            base.OnMouseUp(e);
        }

        protected int DistanceM(Point a, Point b)
        {
            // Returns the larger of the two axis differences. Example: (0,0) and (2,5) give 5.
            return Math.Max(Math.Abs(a.X - b.X), Math.Abs(a.Y - b.Y));
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);

            if (mousedown && !sliding)
            {
                // A move of 4 or more pixels starts sliding and takes fresh snapshots of the
                // slider location and both controls' bounds.
                if (DistanceM(Cursor.Position, initialmousepos) > 3)
                {
                    sliding = true;
                    initialbuttonpos = Location;
                    bounds0 = Control0.Bounds;
                    bounds1 = Control1.Bounds;
                }
            }

            if (mousedown && sliding)
            {
                // Only vertical movement is used, measured in screen coordinates from the press
                // point.
                int dy = Cursor.Position.Y - initialmousepos.Y;
                {
                    SetPosition(initialbuttonpos.Y + dy);
                }
                return;
            }
        }
    }
}
