// Stand-in for the line and shape controls of the Visual Basic Power Packs, which are not on this
// machine: a ShapeContainer is a transparent control that paints its shapes, and a shape repaints
// its container when it changes.
namespace Microsoft.VisualBasic.PowerPacks
{
    using System;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Drawing;
    using System.Drawing.Drawing2D;
    using System.Windows.Forms;

    /// <summary>
    /// The library's FillStyle also has hatch patterns; only Solid and Transparent exist here.
    /// </summary>
    public enum FillStyle { Solid = 0, Transparent = 1 }

    public enum BackStyle { Transparent = 0, Opaque = 1 }

    public abstract class Shape : Component
    {
        private Color borderColor = SystemColors.WindowText;
        private int borderWidth = 1;
        private bool visible = true;

        public string Name { get; set; }
        public ShapeContainer Parent { get; internal set; }
        public DashStyle BorderStyle { get; set; }

        public Color BorderColor { get { return borderColor; } set { borderColor = value; Changed(); } }
        public int BorderWidth { get { return borderWidth; } set { borderWidth = value; Changed(); } }
        public bool Visible { get { return visible; } set { visible = value; Changed(); } }

        protected void Changed()
        {
            if (Parent != null)
                Parent.Invalidate();
        }

        internal abstract void Paint(Graphics g);
    }

    public class LineShape : Shape
    {
        private int x1, y1, x2, y2;

        public int X1 { get { return x1; } set { x1 = value; Changed(); } }
        public int Y1 { get { return y1; } set { y1 = value; Changed(); } }
        public int X2 { get { return x2; } set { x2 = value; Changed(); } }
        public int Y2 { get { return y2; } set { y2 = value; Changed(); } }

        internal override void Paint(Graphics g)
        {
            using (var pen = new Pen(BorderColor, BorderWidth) { DashStyle = BorderStyle })
                g.DrawLine(pen, x1, y1, x2, y2);
        }
    }

    public class RectangleShape : Shape
    {
        private Rectangle bounds;
        private Color backColor = SystemColors.Control;
        private Color fillColor = Color.Black;
        private BackStyle backStyle;
        private FillStyle fillStyle = FillStyle.Transparent;

        public Point Location { get { return bounds.Location; } set { bounds.Location = value; Changed(); } }
        public Size Size { get { return bounds.Size; } set { bounds.Size = value; Changed(); } }
        public Color BackColor { get { return backColor; } set { backColor = value; Changed(); } }
        public Color FillColor { get { return fillColor; } set { fillColor = value; Changed(); } }
        public BackStyle BackStyle { get { return backStyle; } set { backStyle = value; Changed(); } }
        public FillStyle FillStyle { get { return fillStyle; } set { fillStyle = value; Changed(); } }

        /// <summary>
        /// Unlike the library, which also has gradient fills, rounded corners and background
        /// images, this stub draws only a flat back colour, a flat fill colour and the border.
        /// </summary>
        internal override void Paint(Graphics g)
        {
            if (backStyle == BackStyle.Opaque)
                using (var b = new SolidBrush(backColor)) g.FillRectangle(b, bounds);
            if (fillStyle == FillStyle.Solid)
                using (var b = new SolidBrush(fillColor)) g.FillRectangle(b, bounds);
            using (var pen = new Pen(BorderColor, BorderWidth) { DashStyle = BorderStyle })
                g.DrawRectangle(pen, bounds);
        }
    }

    public class ShapeContainer : UserControl
    {
        public ShapeContainer()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            BackColor = Color.Transparent;
            Shapes = new ShapeCollection(this);
        }

        public ShapeCollection Shapes { get; }

        // Shapes lie under the form's controls, as lines drawn on the form itself do.
        protected override void OnParentChanged(EventArgs e)
        {
            base.OnParentChanged(e);
            SendToBack();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (Shape s in Shapes)
                if (s.Visible)
                    s.Paint(e.Graphics);
        }
    }

    public class ShapeCollection : List<Shape>
    {
        private readonly ShapeContainer owner;

        internal ShapeCollection(ShapeContainer owner) { this.owner = owner; }

        /// <summary>
        /// Only AddRange sets Parent here; a shape added with the inherited Add is painted but gets
        /// no Parent, so later changes to it do not repaint the container.
        /// </summary>
        public new void AddRange(IEnumerable<Shape> shapes)
        {
            foreach (Shape s in shapes)
            {
                s.Parent = owner;
                Add(s);
            }
            owner.Invalidate();
        }
    }
}
