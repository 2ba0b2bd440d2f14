/*
 * Gives a DevExpress date editor a left-side glyph button that opens a popup menu of date
 * shortcuts; the editor is either a standalone DateEdit or a RepositoryItemDateEdit behind a
 * BarEditItem. Each constructor adds the button, subscribes to the editor's ButtonClick, creates
 * the PopupMenu and calls InitMenu. InitMenu builds tagged items and wires each one to
 * BarButtonItem_ItemClick. That handler reads the current date, falling back to today when it is
 * empty, computes a week, month or custom-period boundary chosen by the item's Tag, and writes it
 * back. Period items are offered only when PeriodStart is not -1.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Drawing;
using Xtenssions.Properties;
using DevExpress.XtraEditors.ViewInfo;
using DevExpress.XtraBars;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraScheduler;

namespace Xtenssions
{
    public class XDateEditMenuHelper
    {
        /// <summary>
        /// Day of month on which a custom monthly period begins; -1 means no period, and InitMenu
        /// then adds no period items. It must exist in the month being edited, because the click
        /// handler builds new DateTime(year, month, _PeriodStart) and that constructor throws
        /// otherwise, e.g. 31 in April.
        /// </summary>
        private int _PeriodStart = -1;
        /// <summary>
        /// Set only by the bar constructor; selects whether clicks read and write
        /// BarDateEdit.EditValue or DateEdit.DateTime.
        /// </summary>
        private bool _IsOnBar = false;

        private DateEdit _DateEdit;
        public DateEdit DateEdit
        {
            get { return _DateEdit; }
            set { _DateEdit = value; }
        }

        private BarEditItem _BarDateEdit;
        public BarEditItem BarDateEdit
        {
            get { return _BarDateEdit; }
            set { _BarDateEdit = value; }
        }

        private EditorButton _Button;
        public EditorButton MenuButton
        {
            get { return _Button; }
            set { _Button = value; }
        }

        private PopupMenu _PopupMenu;
        public PopupMenu PopupMenu
        {
            get { return _PopupMenu; }
            set { _PopupMenu = value; }
        }

        private BarManager _BarManager;
        public BarManager BarManager
        {
            get { return _BarManager; }
            set { _BarManager = value; }
        }



        /// <summary>
        /// Changing this after construction does not rebuild the menu: period items appear or
        /// vanish only on the next InitMenu call, while the click handler uses the new value at
        /// once.
        /// </summary>
        public int PeriodStart {
            get { return _PeriodStart; }
            set { _PeriodStart = value;}
        }

        public bool IsOnBar
        {
            get { return _IsOnBar; }
        }

        public XDateEditMenuHelper(DateEdit ed, int PeriodStart = -1, BarManager bm = null) {
            DateEdit = ed;
            MenuButton = new EditorButton(ButtonPredefines.Glyph);
            // The Tag is how DateEdit_ButtonClick tells this button apart from the editor's other
            // buttons.
            MenuButton.Tag = "date_menu";
            MenuButton.Image = Resources.cald_16;
            MenuButton.IsLeft = true;
            ed.Properties.Buttons.Add(MenuButton);

            // Without a supplied manager a new one is bound to the editor's form, so the editor
            // should already sit on a form; FindForm returns null otherwise.
            BarManager = bm??new BarManager() {
                Form = ed.FindForm()
            };

            ed.ButtonClick += new ButtonPressedEventHandler(DateEdit_ButtonClick);
            PopupMenu = new PopupMenu(BarManager) { Name = Guid.NewGuid().ToString() };
            _PeriodStart = PeriodStart;
            InitMenu();
        }

        /// <summary>
        /// Works only when the bar item's editor is a RepositoryItemDateEdit; for any other editor
        /// nothing is set, and the button, menu and manager stay null.
        /// </summary>
        public XDateEditMenuHelper(BarEditItem bed, int PeriodStart = -1, BarManager bm = null)
        {
            if (bed.Edit is RepositoryItemDateEdit)
            {
                _IsOnBar = true;
                BarDateEdit = bed;

                RepositoryItemDateEdit ed = (RepositoryItemDateEdit) bed.Edit;
                
                MenuButton = new EditorButton(ButtonPredefines.Glyph);
                MenuButton.Tag = "date_menu";
                MenuButton.Image = Resources.cald_16;
                MenuButton.IsLeft = true;
                ed.Buttons.Add(MenuButton);

                // Reuses the bar's own manager, so the popup belongs to the same bar system as the
                // item.
                BarManager = bed.Manager;

                // Subscribing on the repository item makes the handler fire for the editor the bar
                // creates from it.
                ed.ButtonClick += new ButtonPressedEventHandler(DateEdit_ButtonClick);
                PopupMenu = new PopupMenu(BarManager) { Name = Guid.NewGuid().ToString() };
                _PeriodStart = PeriodStart;
                InitMenu();

            }
        }

        /// <summary>
        /// Clears existing links first, so calling this again rebuilds the menu rather than
        /// duplicating it. Each item's Tag must match a case label in BarButtonItem_ItemClick; a
        /// tag with no matching case does nothing when clicked.
        /// </summary>
        public virtual void InitMenu() {
            PopupMenu.ItemLinks.Clear();
            BarManager.ForceLinkCreate();

            BarButtonItem bStart = new BarButtonItem(BarManager, Resources.week_start);
            bStart.Tag = "start_week";
            PopupMenu.AddItem(bStart);

            BarButtonItem bEnd = new BarButtonItem(BarManager, Resources.week_end);
            bEnd.Tag = "end_week";
            PopupMenu.AddItem(bEnd);

            BarButtonItem bStartM = new BarButtonItem(BarManager, Resources.month_start);
            bStartM.Tag = "start_month";
            // BeginGroup draws a separator before the month items.
            PopupMenu.AddItem(bStartM).BeginGroup = true;

            BarButtonItem bEndM = new BarButtonItem(BarManager, Resources.month_end);
            bEndM.Tag = "end_month";
            PopupMenu.AddItem(bEndM);

            BarButtonItem bMonthStartWeek = new BarButtonItem(BarManager, Resources.month_first_week);
            bMonthStartWeek.Tag = "first_monday_month";
            PopupMenu.AddItem(bMonthStartWeek);

            if (_PeriodStart != -1)
            {
                BarButtonItem bStartP = new BarButtonItem(BarManager, Resources.prd_start);
                bStartP.Tag = "start_prd";
                PopupMenu.AddItem(bStartP).BeginGroup = true;

                BarButtonItem bEndP = new BarButtonItem(BarManager, Resources.prd_end);
                bEndP.Tag = "end_prd";
                PopupMenu.AddItem(bEndP);

                BarButtonItem bPeriodStartWeek = new BarButtonItem(BarManager, Resources.prd_first_week);
                bPeriodStartWeek.Tag = "first_monday_prd";
                PopupMenu.AddItem(bPeriodStartWeek);
            }

            // Handlers are attached after all items are added, so one loop covers both the fixed
            // items and the optional period items.
            foreach(BarItemLink l in PopupMenu.ItemLinks) {
                l.Item.ItemClick += new ItemClickEventHandler(BarButtonItem_ItemClick);
            }
            
        }

        /// <summary>
        /// Both branches run the same date arithmetic and differ only in where the value is read
        /// and written; an empty editor is treated as today.
        /// </summary>
        public virtual void BarButtonItem_ItemClick(object sender, ItemClickEventArgs e) {
            DateTime baseTime,
                start,
                end;
            if (_IsOnBar)
            {
                baseTime = BarDateEdit.EditValue == null ? DateTime.Today : Convert.ToDateTime(BarDateEdit.EditValue);
                switch (e.Item.Tag.ToString())
                {
                    case "start_week":
                        BarDateEdit.EditValue = baseTime.xGetFirstDayOfWeek();
                        break;
                    case "end_week":
                        BarDateEdit.EditValue = baseTime.xGetLastDayOfWeek();
                        break;
                    case "start_month":
                        BarDateEdit.EditValue = baseTime.xGetFirstDayOfMonth();
                        break;
                    case "end_month":
                        BarDateEdit.EditValue = baseTime.xGetLastDayOfMonth();
                        break;
                    case "first_monday_month":
                        // Takes the week start of the month's first day; if that lands in the
                        // previous month, it moves one week forward. For a month that begins
                        // midweek, this gives the first week start inside the month.
                        start = baseTime.xGetFirstDayOfMonth().xGetFirstDayOfWeek();
                        
                        BarDateEdit.EditValue = start.AddDays(start.Month != baseTime.Month ? 7 : 0);
                        break;
                    case "start_prd":
                        // With _PeriodStart 15 and a base of 10 March, start is 15 March; the base
                        // is earlier, so the result steps back to 15 February. With a base of 20
                        // March it stays 15 March.
                        start = new DateTime(baseTime.Year, baseTime.Month, _PeriodStart);
                        BarDateEdit.EditValue = start.AddMonths(baseTime < start ? -1 : 0);
                        break;
                    case "end_prd":
                        // Period end is the day before the next period start: a base of 10 March
                        // gives 15 March minus one day, 14 March, and a base of 20 March gives 15
                        // April minus one day, 14 April.
                        start = new DateTime(baseTime.Year, baseTime.Month, _PeriodStart);
                        end = start.AddMonths(baseTime < start ? 0 : 1);
                        BarDateEdit.EditValue = end.AddDays(-1);
                        break;
                    case "first_monday_prd":
                        // Finds the current period as in start_prd and its last day as in end_prd.
                        // It then uses the week start of the period's first day if the interval
                        // contains it, otherwise the following week's start.
                        start = new DateTime(baseTime.Year, baseTime.Month, _PeriodStart);
                        start = start.AddMonths(baseTime < start ? -1 : 0);
                        end = start.AddMonths(1);
                        end = end.AddDays(-1);

                        TimeInterval ti = new TimeInterval(start, end);
                        DateTime fws = start.xGetFirstDayOfWeek();
                        

                        BarDateEdit.EditValue = ti.Contains(fws) ? fws : fws.AddDays(7);
                        break;
                }
            }
            else
            {
                baseTime = (DateEdit.EditValue == null) ? DateTime.Today : DateEdit.DateTime;

                // Closes any open calendar dropdown before the value is replaced.
                DateEdit.CancelPopup();
                switch (e.Item.Tag.ToString())
                {
                    case "start_week":
                        DateEdit.DateTime= baseTime.xGetFirstDayOfWeek();
                        break;
                    case "end_week":
                        DateEdit.DateTime= baseTime.xGetLastDayOfWeek();
                        break;
                    case "start_month":
                        DateEdit.DateTime= baseTime.xGetFirstDayOfMonth();
                        break;
                    case "end_month":
                        DateEdit.DateTime= baseTime.xGetLastDayOfMonth();
                        break;
                    case "first_monday_month":
                        start = baseTime.xGetFirstDayOfMonth().xGetFirstDayOfWeek();

                        DateEdit.DateTime= start.AddDays(start.Month != baseTime.Month ? 7 : 0);
                        break;
                    case "start_prd":
                        start = new DateTime(baseTime.Year, baseTime.Month, _PeriodStart);
                        DateEdit.DateTime= start.AddMonths(baseTime < start ? -1 : 0);
                        break;
                    case "end_prd":
                        start = new DateTime(baseTime.Year, baseTime.Month, _PeriodStart);
                        end = start.AddMonths(baseTime < start ? 0 : 1);
                        DateEdit.DateTime= end.AddDays(-1);
                        break;
                    case "first_monday_prd":
                        start = new DateTime(baseTime.Year, baseTime.Month, _PeriodStart);
                        start = start.AddMonths(baseTime < start ? -1 : 0);
                        end = start.AddMonths(1);
                        end = end.AddDays(-1);

                        DateTime fws = start.xGetFirstDayOfWeek();

                        TimeInterval ti = new TimeInterval(start, end);

                        DateEdit.DateTime= ti.Contains(fws) ? fws : fws.AddDays(7);
                        break;
                    
                }
            }

            
        }

        /// <summary>
        /// Opens the shortcut menu only for the button carrying the menu Tag, compared as object
        /// references; the editor's other buttons pass through untouched.
        /// </summary>
        private void DateEdit_ButtonClick(object sender, ButtonPressedEventArgs e)
        {
            if (e.Button.Tag == MenuButton.Tag)
            {
                DateEdit de = sender as DateEdit;
                //Show menu
                ButtonEditViewInfo viewinfo = de.GetViewInfo() as ButtonEditViewInfo;
                EditorButtonObjectInfoArgs buttonargs = viewinfo.ButtonInfoByButton(e.Button);
                // Anchors the menu at the button's bottom-left corner, converted from editor to
                // screen coordinates for ShowPopup.
                System.Drawing.Point p1 = new System.Drawing.Point(buttonargs.Bounds.Left, buttonargs.Bounds.Bottom);
                p1 = de.PointToScreen(p1);
                PopupMenu.ShowPopup(p1);
            }
            
        }
    }
}
