using System;
using System.Drawing;
using PresentIt;

namespace HitTest
{
    // Usage: HitTest TYPE X Y. Makes a Shape of that type around the rectangle (10,10, 100x50)
    // and prints whether the point (X, Y) hits it.
    class Program
    {
        static void Main(string[] args)
        {
            Shape shape = new Shape();
            shape.path.AddRectangle(new Rectangle(10, 10, 100, 50));
            shape.type = args[0];
            Console.WriteLine(shape.hitTest(new Point(int.Parse(args[1]), int.Parse(args[2]))));
        }
    }
}
