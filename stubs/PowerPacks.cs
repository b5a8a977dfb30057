// Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had: the line shapes that the
// forms' designers draw in their frames, and the container that draws them.
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks
{
    public class LineShape
    {
        public int X1 { get; set; }
        public int Y1 { get; set; }
        public int X2 { get; set; }
        public int Y2 { get; set; }
        public Color BorderColor { get; set; }
        public DashStyle BorderStyle { get; set; }
        public int BorderWidth { get; set; }
        public bool Visible { get; set; }
        public string Name { get; set; }
    }

    /// <summary>
    /// Fills its parent behind the other controls, which are drawn over it and take their own
    /// clicks, and draws its visible lines where the designer put them.
    /// </summary>
    public class ShapeContainer : Control
    {
        private readonly List<LineShape> shapes = new List<LineShape>();

        public ShapeContainer()
        {
            Dock = DockStyle.Fill;
        }

        public List<LineShape> Shapes
        {
            get { return shapes; }
        }

        protected override void OnParentChanged(System.EventArgs e)
        {
            base.OnParentChanged(e);
            SendToBack();
        }

        protected override void OnHandleCreated(System.EventArgs e)
        {
            base.OnHandleCreated(e);
            // A designer that resumes its layout without performing it leaves the docking undone.
            Bounds = Parent.DisplayRectangle;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (LineShape line in shapes)
            {
                if (!line.Visible) continue;
                using (Pen pen = new Pen(line.BorderColor, line.BorderWidth))
                {
                    pen.DashStyle = line.BorderStyle;
                    e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2);
                }
            }
        }
    }
}
