/*
 * Draws a list box entirely in its own OnPaint. The clip area is filled with the back colour, then
 * every item whose rectangle meets the clip is sent to OnDrawItem with a Selected or Default
 * state. OnDrawItem paints the row background and the item's ToString text at the row's top-left
 * corner in the fore colour. With OwnerDrawFixed every row has the same height, so
 * GetItemRectangle(i) fixes where each item goes.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace eComponents
{
    /// <summary>
    /// An owner-drawn list box that paints every item itself, with double buffering.
    /// </summary>
    class eListBox : ListBox
    {
        public eListBox()
        {
            // UserPaint routes all drawing through OnPaint, and OptimizedDoubleBuffer renders it
            // offscreen first to avoid flicker.
            SetStyle(
               ControlStyles.UserPaint |
               ControlStyles.ResizeRedraw |
               ControlStyles.OptimizedDoubleBuffer
               , true);
            DrawMode = DrawMode.OwnerDrawFixed;
        }

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            // Skips index -1, which is passed when there is nothing to draw.
            if (Items.Count > 0 && e.Index >= 0)
            {
                e.DrawBackground();

                SolidBrush brush = new SolidBrush(this.ForeColor);
                e.Graphics.DrawString(this.Items[e.Index].ToString(),
                    e.Font,
                    brush,
                    new PointF(e.Bounds.X,e.Bounds.Y)
                );
                brush.Dispose();
            }
            // The base call raises the DrawItem event, so outside handlers can still draw over the
            // item after it is painted here.
            base.OnDrawItem(e);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            // Fills the clip area with BackColor first, because UserPaint leaves nothing erased.
            Region r = new Region(e.ClipRectangle);
            SolidBrush brush = new SolidBrush(this.BackColor);
            e.Graphics.FillRegion(brush, r);
            brush.Dispose();

            if (Items.Count > 0)
            {
                for (int i = 0; i < Items.Count; i++)
                {
                    Rectangle rect = GetItemRectangle(i);
                    // Rows outside the clip are skipped, so a partial repaint touches only the
                    // affected items.
                    if (e.ClipRectangle.IntersectsWith(rect))
                    {
                        // A selected item in any selection mode is drawn with the Selected state,
                        // so DrawBackground highlights it.
                        if ((SelectionMode == SelectionMode.One && this.SelectedIndex == i)
                        || (SelectionMode == SelectionMode.MultiSimple && SelectedIndices.Contains(i))
                        || (SelectionMode == SelectionMode.MultiExtended && SelectedIndices.Contains(i)))
                        {
                            // DrawItemEventArgs carries the control's own font and colours, not
                            // per-item values.
                            OnDrawItem(new DrawItemEventArgs(e.Graphics, this.Font,
                                rect, i,
                                DrawItemState.Selected, this.ForeColor,
                                this.BackColor));
                        }
                        else
                        {
                            OnDrawItem(new DrawItemEventArgs(e.Graphics, this.Font,
                                rect, i,
                                DrawItemState.Default, this.ForeColor,
                                this.BackColor));
                        }
                        r.Complement(rect);
                    }
                }
            }
            r.Dispose();
            // The base call raises the Paint event after all items have been drawn.
            base.OnPaint(e);
        }
    }
}
