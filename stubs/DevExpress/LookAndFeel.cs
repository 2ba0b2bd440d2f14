// Stand-in for DevExpress.LookAndFeel, DevExpress.Skins and DevExpress.UserSkins: skins are named,
// listed and remembered, nothing is painted in them (controls keep the system look).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using DevExpress.Utils.Drawing;

namespace DevExpress.LookAndFeel
{
    public interface ISupportLookAndFeel
    {
        UserLookAndFeel LookAndFeel { get; }
    }

    /// <summary>The look of a control: a skin name, inherited from a parent
    /// (the default look and feel) unless set on the control itself.</summary>
    public class UserLookAndFeel : DevExpress.Skins.ISkinProvider
    {
        public static UserLookAndFeel Default { get; } = new UserLookAndFeel();
        string skinName;

        public UserLookAndFeel ParentLookAndFeel { get; set; }
        public bool UseDefaultLookAndFeel { get; set; } = true;

        public string SkinName
        {
            get => skinName ?? DevExpress.Skins.SkinManager.DefaultSkinName;
            set { skinName = value; if (this != Default) UseDefaultLookAndFeel = false; }
        }

        public void SetSkinStyle(string skinName) { SkinName = skinName; }

        public void Assign(UserLookAndFeel source)
        {
            if (source == null) return;
            skinName = source.skinName;
            UseDefaultLookAndFeel = source.UseDefaultLookAndFeel;
        }

        /// <summary>The look and feel that is in effect: this one, its parent's or the default one.</summary>
        public UserLookAndFeel ActiveLookAndFeel
            => !UseDefaultLookAndFeel || this == Default ? this : (ParentLookAndFeel ?? Default).ActiveLookAndFeel;

        public string ActiveSkinName => ActiveLookAndFeel.SkinName;
        public BaseLookAndFeelPainters Painter { get; } = new BaseLookAndFeelPainters();
    }

    /// <summary>The component a form sets its default skin on: it is UserLookAndFeel.Default.</summary>
    public class DefaultLookAndFeel : Component
    {
        public DefaultLookAndFeel() { }
        public DefaultLookAndFeel(IContainer container) { container?.Add(this); }
        public UserLookAndFeel LookAndFeel => UserLookAndFeel.Default;
    }

    /// <summary>Painters of the common elements, drawn in the system look.</summary>
    public class BaseLookAndFeelPainters
    {
        public ObjectPainter Border { get; } = new ObjectPainter(ObjectPainter.Kind.Border);
        public ObjectPainter Button { get; } = new ObjectPainter(ObjectPainter.Kind.Button);
        public ObjectPainter GroupPanel { get; } = new ObjectPainter(ObjectPainter.Kind.Panel);
    }

    public static class LookAndFeelHelper
    {
        public static Color GetSystemColor(UserLookAndFeel lookAndFeel, Color color) => color;
    }
}

namespace DevExpress.Skins
{
    public interface ISkinProvider
    {
        string SkinName { get; }
    }

    public class SkinContainer
    {
        public SkinContainer(string skinName) { SkinName = skinName; }
        public string SkinName { get; }
    }

    public class SkinContainerCollection : List<SkinContainer>
    {
        public SkinContainer this[string name] => Find(s => s.SkinName == name);
    }

    /// <summary>The list of known skin names.</summary>
    public class SkinManager
    {
        public const string DefaultSkinName = "DevExpress Style";
        public static SkinManager Default { get; } = new SkinManager();
        public static bool AllowFormSkins { get; private set; }
        public SkinContainerCollection Skins { get; } = new SkinContainerCollection();

        SkinManager()
        {
            foreach (var n in new[] { DefaultSkinName, "Caramel", "Money Twins", "Lilian", "The Asphalt World", "iMaginary",
                                      "Black", "Blue", "Office 2007 Blue", "Office 2007 Black", "Office 2007 Silver", "Office 2010 Blue" })
                RegisterSkin(n);
        }

        public void RegisterSkin(string name) { if (Skins[name] == null) Skins.Add(new SkinContainer(name)); }
        public static void EnableFormSkins() { AllowFormSkins = true; }
    }
}

namespace DevExpress.UserSkins
{
    /// <summary>The bonus skins: their names join the skin list.</summary>
    public static class BonusSkins
    {
        public static void Register()
        {
            foreach (var n in new[] { "Coffee", "Liquid Sky", "London Liquid Sky", "Glass Oceans", "Stardust", "Xmas 2008 Blue",
                                      "Valentine", "McSkin", "Summer 2008", "Pumpkin", "Dark Side", "Springtime", "Darkroom", "Foggy", "High Contrast", "Seven", "Sharp" })
                DevExpress.Skins.SkinManager.Default.RegisterSkin(n);
        }
    }
}
