/*
 * Extension methods find an editor button by its Tag, on either a ButtonEdit or its repository
 * item.
 */
using DevExpress.XtraEditors;
using System.Linq;
using DevExpress.XtraBars.Docking;
using k = DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

public static class XButtonEdit
    {
        public static k.EditorButton xButtonFromTag( this ButtonEdit ed, object ob)
        {
            // Tags are compared by reference, so an equal boxed value does not match; gives null
            // when none matches and throws when several share the tag.
            return ed.Properties.Buttons.OfType<k.EditorButton>().SingleOrDefault(b => b.Tag != null && b.Tag == ob);
        }

        public static k.EditorButton xButtonFromTag(this RepositoryItemButtonEdit ed, object ob)
        {
            return ed.Buttons.OfType<k.EditorButton>().SingleOrDefault(b => b.Tag != null && b.Tag == ob);
        }

    }
