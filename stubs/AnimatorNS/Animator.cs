// Stand-in for the outside control library AnimatorNS, which no registry here serves. It is not
// that library: it keeps the Animator, Animation and AnimationType members that 001_CSI uses.
// Show and Hide make a control visible or hidden at once, without animation.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace AnimatorNS
{
    public enum AnimationType
    {
        Particles,
        Transparent
    }

    // The settings of an animation; the stand-in keeps them and animates nothing.
    public class Animation
    {
        public PointF BlindCoeff { get; set; }
        public float LeafCoeff { get; set; }
        public PointF MosaicCoeff { get; set; }
        public PointF MosaicShift { get; set; }
        public int MosaicSize { get; set; }
        public Padding Padding { get; set; }
        public float RotateCoeff { get; set; }
        public float RotateLimit { get; set; }
        public PointF ScaleCoeff { get; set; }
        public PointF SlideCoeff { get; set; }
        public float TimeCoeff { get; set; }
        public float TransparencyCoeff { get; set; }
    }

    public class Animator : Component
    {
        public Animator(IContainer container)
        {
            container.Add(this);
        }

        public AnimationType AnimationType { get; set; }
        public Cursor Cursor { get; set; }
        public Animation DefaultAnimation { get; set; }

        public void Show(Control control, bool parallel)
        {
            control.Visible = true;
        }

        public void Hide(Control control, bool parallel)
        {
            control.Visible = false;
        }
    }
}
