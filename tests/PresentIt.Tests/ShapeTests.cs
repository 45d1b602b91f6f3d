/*
 * Checks Shape.hitTest on the rectangle built by Around: outlined types should be hit near their
 * edge only, other types inside their area, and a shape without a path should report a miss, not
 * throw.
 */
using System.Drawing;
using PresentIt;
using Xunit;

namespace PresentIt.Tests
{
    public class ShapeTests
    {
        // A shape of the given type around the rectangle (10,10, 100x50); its centre is (60,35).
        static Shape Around(string type)
        {
            Shape shape = new Shape { type = type };
            shape.path.AddRectangle(new Rectangle(10, 10, 100, 50));
            return shape;
        }

        [Fact]
        public void OutlinedKindsAreHitAlongTheOutlineOnly()
        {
            foreach (string type in new[] { "rect", "line" })
            {
                Shape shape = Around(type);
                Assert.True(shape.hitTest(new Point(15, 10)));
                // (60,4) lies 6 units above the top edge at y=10, so this expects outlines to be
                // hit within a margin of at least 6.
                Assert.True(shape.hitTest(new Point(60, 4)));
                Assert.False(shape.hitTest(new Point(60, 35)));
                Assert.False(shape.hitTest(new Point(300, 300)));
            }
        }

        [Fact]
        public void OtherKindsAreHitInsideTheirArea()
        {
            Shape shape = Around("text");
            Assert.True(shape.hitTest(new Point(60, 35)));
            // Area types get no such margin around the edge.
            Assert.False(shape.hitTest(new Point(60, 4)));
        }

        [Fact]
        public void AFailingHitTestCountsAsAMiss()
        {
            Shape shape = Around("rect");
            shape.path = null;
            Assert.False(shape.hitTest(new Point(15, 10)));
        }
    }
}
