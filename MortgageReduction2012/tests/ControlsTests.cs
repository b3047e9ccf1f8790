/*
 * Exercises the journey system's own controls (eButton, eSlider, eListBox) inside Ui.Run, each on
 * a shown form made by Host. Input and painting do not go through the message loop. Raise calls
 * the controls' protected On* handlers by reflection, and Painted invokes OnPaint onto a bitmap
 * the size of the control, so each assertion reads the pixels or bounds produced straight after
 * the call.
 */
using System;
using System.Drawing;
using System.Reflection;
using System.Windows.Forms;
using eComponents;
using Xunit;

namespace MortgageReduction2012.Tests
{
    /// <summary>
    /// The journey system's own controls, each on a form of its own.
    /// </summary>
    public class ControlsTests
    {
        static void Raise(Control c, string handler, EventArgs e)
        {
            // NonPublic | Instance also finds the protected handlers that Control declares, since
            // a derived type can see them; a misspelt name gives null and the Invoke throws.
            c.GetType().GetMethod(handler, BindingFlags.NonPublic | BindingFlags.Instance).Invoke(c, new object[] { e });
        }

        static Bitmap Painted(Control c)
        {
            Bitmap canvas = new Bitmap(c.Width, c.Height);
            using (Graphics g = Graphics.FromImage(canvas))
                Raise(c, "OnPaint", new PaintEventArgs(g, c.ClientRectangle));
            return canvas;
        }

        static Bitmap Plain(Color color)
        {
            Bitmap b = new Bitmap(20, 20);
            using (Graphics g = Graphics.FromImage(b))
                g.Clear(color);
            return b;
        }

        /// <summary>
        /// Showing the form creates the handles the controls need; 300 by 300 leaves room for the
        /// slider test's panels, which reach down to y = 230.
        /// </summary>
        static Form Host(params Control[] controls)
        {
            Form f = new Form();
            f.ClientSize = new Size(300, 300);
            f.Controls.AddRange(controls);
            f.Show();
            return f;
        }

        [Fact]
        public void AButtonShowsTheImageOfItsState()
        {
            Ui.Run(() =>
            {
                eButton b = new eButton { Size = new Size(20, 20), DefaultImage = Plain(Color.Red), HoveringImage = Plain(Color.Green), PressedImage = Plain(Color.Blue), DisabledImage = Plain(Color.Gray) };
                Host(b);
                MouseEventArgs left = new MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0);
                // Pixel (10,10) is the centre of the 20 by 20 button, inside whichever solid image
                // was painted.
                Func<int> shown = () => Painted(b).GetPixel(10, 10).ToArgb();

                Assert.Equal(Color.Red.ToArgb(), shown());
                Raise(b, "OnMouseEnter", EventArgs.Empty);
                Assert.Equal(Color.Green.ToArgb(), shown());
                Raise(b, "OnMouseDown", left);
                Assert.Equal(Color.Blue.ToArgb(), shown());
                Raise(b, "OnMouseUp", left);
                Assert.Equal(Color.Green.ToArgb(), shown());
                Raise(b, "OnMouseLeave", EventArgs.Empty);
                Assert.Equal(Color.Red.ToArgb(), shown());
                // Disabled wins over the mouse states: a later mouse down still leaves the gray
                // image.
                b.Enabled = false;
                Assert.Equal(Color.Gray.ToArgb(), shown());
                Raise(b, "OnMouseDown", left);
                Assert.Equal(Color.Gray.ToArgb(), shown());
            });
        }

        [Fact]
        public void ASliderResizesBothControlsWhenDraggedAndCollapsesOnAClick()
        {
            Ui.Run(() =>
            {
                Panel upper = new Panel { Bounds = new Rectangle(0, 0, 200, 100) };
                Panel lower = new Panel { Bounds = new Rectangle(0, 130, 200, 100) };
                eSlider slider = new eSlider { Bounds = new Rectangle(90, 110, 20, 10), Control0 = upper, Control1 = lower };
                Host(upper, lower, slider);
                MouseEventArgs left = new MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0);

                // The drag is made by moving the screen cursor while every event stays at (5,5).
                // Moving from y 100 to 130 is a 30 pixel drag: slider top 110 to 140, upper height
                // 100 to 130, lower top 130 to 160 and lower height 100 to 70.
                Cursor.Position = new Point(100, 100);
                Raise(slider, "OnMouseDown", left);
                Cursor.Position = new Point(100, 130);
                // Setting Cursor.Position may not take effect at once, so the test waits up to a
                // second for the move.
                Assert.True(Ui.Until(() => Cursor.Position.Y == 130, 1000));
                Raise(slider, "OnMouseMove", left);
                Raise(slider, "OnMouseUp", left);
                Assert.Equal(140, slider.Top);
                Assert.Equal(130, upper.Height);
                Assert.Equal(160, lower.Top);
                Assert.Equal(70, lower.Height);
                Assert.True(lower.Visible);

                // A press and release without moving collapses: lower hides and upper takes its
                // room; a second click restores the dragged sizes.
                Raise(slider, "OnMouseDown", left);
                Raise(slider, "OnMouseUp", left);
                Assert.False(lower.Visible);
                Assert.True(upper.Height > 130);

                Raise(slider, "OnMouseDown", left);
                Raise(slider, "OnMouseUp", left);
                Assert.True(lower.Visible);
                Assert.Equal(140, slider.Top);
                Assert.Equal(130, upper.Height);
                Assert.Equal(70, lower.Height);
            });
        }

        [Fact]
        public void AListBoxDrawsItsItemsWithTheSelectedOneHighlighted()
        {
            Ui.Run(() =>
            {
                eListBox list = new eListBox { Bounds = new Rectangle(0, 0, 150, 100), BackColor = Color.White };
                list.Items.AddRange(new object[] { "first", "second", "third" });
                Host(list);
                list.SelectedIndex = 1;

                Bitmap drawn = Painted(list);
                Rectangle second = list.GetItemRectangle(1);
                Rectangle first = list.GetItemRectangle(0);
                // Pixels near each row's right edge and top are sampled away from the text, so
                // they show only the background: highlight for the selected second row, white for
                // the first.
                Assert.Equal(SystemColors.Highlight.ToArgb(), drawn.GetPixel(second.Right - 3, second.Top + 2).ToArgb());
                Assert.Equal(Color.White.ToArgb(), drawn.GetPixel(first.Right - 3, first.Top + 2).ToArgb());
                Assert.NotEqual(Color.White.ToArgb(), Darkest(drawn, first).ToArgb());
            });
        }

        /// <summary>
        /// The darkest pixel in a row: the item's text where one was drawn.
        /// </summary>
        static Color Darkest(Bitmap b, Rectangle row)
        {
            // Starts at white, so a row with no text returns white; y stops at the bitmap's height
            // in case the row rectangle runs past the control.
            Color darkest = Color.White;
            for (int x = row.Left; x < row.Right; x++)
                for (int y = row.Top; y < row.Bottom && y < b.Height; y++)
                    if (b.GetPixel(x, y).GetBrightness() < darkest.GetBrightness())
                        darkest = b.GetPixel(x, y);
            return darkest;
        }
    }
}
