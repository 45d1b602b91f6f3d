/*
 * Holds one figure's kind, style and geometry, plus a GraphicsPath that hitTest uses to decide
 * whether a point touches it.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace PresentIt
{
    public class Shape
    {
        public string type = "rect";
        public Pen pen;
        public int stroke;
        public Brush brush = null;
        public Point from;
        public Point to;
        public List<List<PointF>> curves;       // holds the shapes drawn using pen tool
        public List<List<Point>> marker;
        public List<Point> pPoints = new List<Point>();     // points array to keep the points of polygon
        public Rectangle rect;
        public Point loc;
        public Bitmap bm;
        public bool selected = false;
        public GraphicsPath path = new GraphicsPath();

        /// <summary>
        /// Any exception from the path test is swallowed, so the result is false.
        /// </summary>
        public bool hitTest(Point p)
        {
            bool hit = false;
            try
            {
                if ((type == "rect") || (type == "circle") || (type == "line") || (type == "arrow1") || (type == "arrow2") || (type == "poly") || (type == "free"))
                {
                    // Outline-type shapes are hit anywhere within a band 20 pixels wide around the
                    // path, so clicks near thin strokes still count.
                    using (Pen wide = new Pen(Color.Black, 20f))
                        hit = path.IsOutlineVisible(p.X, p.Y, wide);
                }
                else
                {
                    // Every other type counts only when the point is inside the path's filled
                    // area.
                    hit = path.IsVisible(p.X, p.Y);
                }
            }
            catch (Exception)
            {
            }
            return hit;
        }
    }
}
