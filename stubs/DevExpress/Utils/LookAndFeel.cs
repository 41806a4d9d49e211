// Stand-in for DevExpress (no registry serves it): look-and-feel and skins. The chosen skin's name is kept
// (from a fixed list) and changes nothing else; the painters draw plain WinForms shapes.
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel.Helpers;
using DevExpress.Utils.Drawing;

namespace DevExpress.LookAndFeel
{
    public class UserLookAndFeel
    {
        public static UserLookAndFeel Default { get; } = new UserLookAndFeel();

        public UserLookAndFeel() { Painter = new BaseLookAndFeelPainters(); }

        public string SkinName { get; private set; } = Skins.SkinManager.DefaultSkinName;

        public BaseLookAndFeelPainters Painter { get; private set; }

        /// <summary>
        /// This only records the name, and no control's look changes. In DevExpress this applies
        /// the named skin to the controls that use this look and feel.
        /// </summary>
        public void SetSkinStyle(string skinName) { SkinName = skinName; }
    }
}

namespace DevExpress.LookAndFeel.Helpers
{
    public class BaseLookAndFeelPainters
    {
        public ObjectPainter GroupPanel { get; } = new ObjectPainter((g, r) => g.FillRectangle(SystemBrushes.Control, r));
        public ObjectPainter Border { get; } = new ObjectPainter((g, r) => ControlPaint.DrawBorder3D(g, r, Border3DStyle.Etched));
        public ObjectPainter Button { get; } = new ObjectPainter((g, r) => ControlPaint.DrawButton(g, r, ButtonState.Normal));
    }
}

namespace DevExpress.Utils.Drawing
{
    public class ObjectPainter
    {
        readonly System.Action<Graphics, Rectangle> draw;

        internal ObjectPainter(System.Action<Graphics, Rectangle> draw) { this.draw = draw; }

        public void DrawObject(StyleObjectInfoArgs e) { draw(e.Cache.Graphics, e.Bounds); }
    }

    public class GraphicsCache
    {
        public GraphicsCache(Graphics graphics) { Graphics = graphics; }
        public Graphics Graphics { get; private set; }
    }

    public class StyleObjectInfoArgs
    {
        public StyleObjectInfoArgs(GraphicsCache cache) { Cache = cache; }
        public GraphicsCache Cache { get; private set; }
        public Rectangle Bounds { get; set; }
    }
}

namespace DevExpress.Skins
{
    public class SkinManager
    {
        internal const string DefaultSkinName = "Default";

        public static SkinManager Default { get; } = new SkinManager();

        /// <summary>
        /// This is a fixed list of four entries. In DevExpress it lists the skins registered in the
        /// application.
        /// </summary>
        public List<SkinContainer> Skins { get; } = new List<SkinContainer>
        {
            new SkinContainer(DefaultSkinName), new SkinContainer("Light"), new SkinContainer("Dark"), new SkinContainer("Blue")
        };
    }

    public class SkinContainer
    {
        public SkinContainer(string skinName) { SkinName = skinName; }
        public string SkinName { get; private set; }
    }
}

namespace DevExpress.UserSkins
{
    public static class BonusSkins
    {
        /// <summary>Makes the extra skins known; the stand-in's list is fixed, so nothing is added.</summary>
        public static void Register() { }
    }
}
