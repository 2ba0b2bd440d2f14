/*
 * Binds DevExpress editors into two helpers and a set of extensions. XDateIntervalEditor joins a
 * pair of date editors, either bar items or standalone DateEdit controls, into one TimeInterval.
 * Reading DateInterval pulls the range from the editors and writing pushes it back, while a popup
 * of preset ranges feeds SetInterval through a shared click handler that reads the enum from each
 * item's Tag. xEditorSwitcherClass keeps two cloned template editors and swaps fresh clones into a
 * layout item, moving the validation rule and the EditValueChanged subscription to each new
 * control. The xFile extensions tag a ButtonEdit button and lock its text before handing it to a
 * browse helper.
 */
using System;
using System.Linq;
using System.Collections.Generic;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraEditors.DXErrorProvider;
using DevExpress.XtraBars;
using DevExpress.XtraScheduler;
using DevExpress.Utils;
using Xtenssions;
using Xtenssions.Properties;
using DevExpress.XtraLayout;

 namespace Xtenssions
{
    /// <summary>
    /// Works in one of two modes fixed by the constructor used. Bar mode reads and writes
    /// BarEditItem.EditValue, and control mode uses DateEdit controls plus a validation provider.
    /// Only the matching set of fields is filled, so the other set stays null.
    /// </summary>
    public class XDateIntervalEditor
    {
        /// <summary>
        /// Each value is stored in a menu item's Tag and cast back by BarButtonItem_ItemClick.
        /// SetInterval matches on these members, so their numeric values only need to stay
        /// distinct.
        /// </summary>
        public enum CaldEum { 
            Today = 1, 
            Yesterday = 10, 
            ThisWeek = 7, 
            LastWeek = 70, 
            ThisMonth = 12, 
            LastMonth = 120,
            ThisCustomMonth=-1,
            LastCustomMonth=-10
        }
        /// <summary>
        /// Day-of-week number (as DayOfWeek casts to int, Sunday is 0) that starts a week in the
        /// ThisWeek and LastWeek cases. Only the BarButtonItem overload of IniDropDownButton sets
        /// it; otherwise it keeps 0.
        /// </summary>
        int _first_day_week;
        BarEditItem _bed1;
        BarEditItem _bed2;
        DateEdit _ed1;
        DateEdit _ed2;
        RepositoryItemDateEdit _red1;
        RepositoryItemDateEdit _red2;
        /// <summary>
        /// Created only by the DateEdit constructor, so ValidationProvider returns null in bar
        /// mode.
        /// </summary>
        DXValidationProvider _vp;
        /// <summary>
        /// Holds the last interval read or written. ResetDateInterval widens from this cached
        /// value (read from the editors while there is none), not from what the editors show now.
        /// </summary>
        TimeInterval _DateInterval;
        private bool _IsValid = false;
        private bool _IsOnBar = false;
        private int _CustomMonth = -1;
        private PopupMenu _PopupMenu;
        
        public DXValidationProvider ValidationProvider { get { return _vp; } }

        public TimeInterval DateInterval
        {
            get
            {
                if (_IsOnBar)
                {
                    // Convert.ToDateTime turns a null EditValue into DateTime.MinValue, so an
                    // empty bar editor yields an interval at the minimum date rather than
                    // throwing.
                    _DateInterval = new TimeInterval(Convert.ToDateTime(_bed1.EditValue), Convert.ToDateTime(_bed2.EditValue));
                }
                else
                {
                    _DateInterval = new TimeInterval(_ed1.DateTime, _ed2.DateTime);
                }
                return _DateInterval;
            }
            set
            {
                _DateInterval = value;
                if (_IsOnBar)
                {
                    _bed1.EditValue = _DateInterval.Start;
                    _bed2.EditValue = _DateInterval.End;
                }
                else
                {
                    _ed1.EditValue = _DateInterval.Start;
                    _ed2.EditValue = _DateInterval.End;
                }
            }
        }
        /// <summary>
        /// Reading this has side effects. In bar mode an inverted range pops a warning box each
        /// time it is read, and the result is cached in _IsValid.
        /// </summary>
        public bool IsValid
        {
            get
            {
                if (_IsOnBar)
                {
                    // Equal dates count as valid, so a single-day interval passes.
                    if (Convert.ToDateTime(_bed1.EditValue) <= Convert.ToDateTime(_bed2.EditValue))
                    {
                        _IsValid = true;
                    }
                    else
                    {
                        XtraMessageBox.Show(
                            Resources.dte_inteval_invalid,
                            "",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Warning);
                        _IsValid = false;
                    }
                }
                else
                {
                    // Runs the two rules set in the DateEdit constructor: the first date must not
                    // be blank, and the second must be greater than or equal to the first.
                    _IsValid = _vp.xIsValid();
                }
                return _IsValid;
            }
        }

        public bool IsOnBar { get { return _IsOnBar; } set { _IsOnBar = value; } }
        public int CustomMonth { get { return _CustomMonth; } set { _CustomMonth = value; } }
        public PopupMenu PopupMenu { get { return _PopupMenu; } set { _PopupMenu = value; } }

        public XDateIntervalEditor(BarEditItem bed1, BarEditItem bed2, bool WithFormatting=true)
        {
            _IsOnBar = true;
            _bed1 = bed1;
            // The bar item's Edit must be a RepositoryItemDateEdit, or this cast throws
            // InvalidCastException.
            _red1 = (RepositoryItemDateEdit)_bed1.Edit;
            _bed2 = bed2;
            _red2 = (RepositoryItemDateEdit)_bed2.Edit;
            if (WithFormatting)
            {
                DoFormatting();
            }
        }

        /// <summary>
        /// Gives both repository items the same display and edit format strings from the resources.
        /// With ShowClear off the editors offer no clear button, so the user can't null out either
        /// end.
        /// </summary>
        private void DoFormatting()
        {
            _red1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime;
            _red1.DisplayFormat.FormatString = Resources.di_fsshow;
            _red1.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime;
            _red1.EditFormat.FormatString = Resources.di_fstring;
            _red1.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.True;
            _red1.ShowClear = false;
            _red2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime;
            _red2.DisplayFormat.FormatString = Resources.di_fsshow;
            _red2.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime;
            _red2.EditFormat.FormatString = Resources.di_fstring;
            _red2.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.True;
            _red2.ShowClear = false;
        }
        /// <summary>
        /// Control mode: the repository items are the editors' own Properties, so DoFormatting
        /// changes those DateEdit controls directly.
        /// </summary>
        public XDateIntervalEditor(
            DateEdit ed1,
            DateEdit ed2,
            bool WithFormatting = true
            )
        {
            _ed1 = ed1;
            _red1 = _ed1.Properties;
            _ed2 = ed2;
            _red2 = _ed2.Properties;
            _vp = new DXValidationProvider();
            // The rule sits on the second editor and compares it against the first, so an end date
            // earlier than the start is flagged on the end editor.
            _vp.SetValidationRule(_ed2, new CompareAgainstControlValidationRule()
            {                
                CompareControlOperator = CompareControlOperator.GreaterOrEqual,
                Control = ed1,
                ErrorText = Resources.d1_sup_d2
            });
            _vp.SetValidationRule(_ed1, new ConditionValidationRule()
            {                
                ConditionOperator = ConditionOperator.IsNotBlank,
                ErrorText = Resources.date_notempty
            });
            if (WithFormatting)
            {
                DoFormatting();
            }
        }

        /// <summary>
        /// Bar-mode setup that builds a fresh preset menu (a new BarManager each call) and records
        /// which weekday starts a week for the week presets.
        /// </summary>
        public void IniDropDownButton(BarButtonItem ddb, int firstDayOfWeek)
        {            
            ddb.ActAsDropDown = true;
            ddb.ButtonStyle = BarButtonStyle.DropDown;
            _PopupMenu = GetDropDownMenu();
            ddb.DropDownControl = _PopupMenu;
            _first_day_week = firstDayOfWeek;
        }

        /// <summary>
        /// Widens the current interval so it also covers d1..d2; it never shrinks it. Example: with
        /// a current range of the 5th to the 10th, a call with the 3rd and the 8th gives the 3rd to
        /// the 10th.
        /// </summary>
        public void ResetDateInterval(DateTime d1, DateTime d2)
        {
            // When nothing is cached yet, the getter reads the editors and caches that value as
            // the base.
            _DateInterval = _DateInterval ?? DateInterval;
            TimeInterval ti = new TimeInterval();
            if (d1 < _DateInterval.Start)
            {
                ti.Start = d1;
            }
            else
            {
                ti.Start = _DateInterval.Start;
            }
            if (d2 > _DateInterval.End)
            {
                ti.End = d2;
            }
            else
            {
                ti.End = _DateInterval.End;
            }
            // Assigning through the property writes the widened range back to the editors.
            DateInterval = ti;
        }

        /// <summary>
        /// Appends the two custom-month items to the existing menu. PopupMenu must already be set,
        /// by IniDropDownButton or the property, because its Manager is read. mStart becomes the
        /// day of month on which a custom month begins.
        /// </summary>
        public void AddCustomMonthInterval(int mStart, string CaptionThis, string CaptionLast)
        {
            
            List<BarItem> myitems = new List<BarItem>();
            _CustomMonth = mStart;
            BarButtonItem thiscustommonth = new BarButtonItem()
            {
                Caption = CaptionThis,
                Manager = PopupMenu.Manager,
                Tag = CaldEum.ThisCustomMonth
            };
            // Shares the handler with the standard presets, so the Tag alone selects the case in
            // SetInterval.
            thiscustommonth.ItemClick += BarButtonItem_ItemClick;
            myitems.Add(thiscustommonth);

            BarButtonItem lastcustommonth = new BarButtonItem()
            {
                Caption = CaptionLast,
                Manager = PopupMenu.Manager,
                Tag = CaldEum.LastCustomMonth
            };
            lastcustommonth.ItemClick += BarButtonItem_ItemClick;
            myitems.Add(lastcustommonth);

            // Registering with the manager and then adding links places the two custom items after
            // the six presets in the menu.
            PopupMenu.Manager.Items.Add(thiscustommonth);
            PopupMenu.Manager.Items.Add(lastcustommonth);
            PopupMenu.ItemLinks.AddRange(myitems.ToArray());
        }

        /// <summary>
        /// Builds six preset items (today, yesterday, this and last week, this and last month) on a
        /// new BarManager. Each is hooked to the shared click handler and linked into a new popup
        /// in that order.
        /// </summary>
        public PopupMenu GetDropDownMenu()
        {
            BarManager bm = new BarManager();

            BarButtonItem bbi_today = new BarButtonItem()
            {
                Caption = Resources.today_str,
                Manager = bm,
                Tag = CaldEum.Today
            };
            BarButtonItem bbi_yesterday = new BarButtonItem()
            {
                Caption = Resources.yesterday_str,
                Manager = bm,
                Tag = CaldEum.Yesterday
            };
            BarButtonItem bbi_this_week = new BarButtonItem()
            {
                Caption = Resources.this_week,
                Manager = bm,
                Tag = CaldEum.ThisWeek
            };
            BarButtonItem bbi_last_week = new BarButtonItem()
            {
                Caption = Resources.prev_week,
                Manager = bm,
                Tag = CaldEum.LastWeek
            };

            BarButtonItem bbi_this_month = new BarButtonItem()
            {
                Caption = Resources.this_month,
                Manager = bm,
                Tag = CaldEum.ThisMonth
            };
            BarButtonItem bbi_last_month = new BarButtonItem()
            {
                Caption = Resources.prev_month,
                Manager = bm,
                Tag = CaldEum.LastMonth
            };

            bm.Items.Add(bbi_today);
            bm.Items.Add(bbi_yesterday);
            bm.Items.Add(bbi_this_week);
            bm.Items.Add(bbi_last_week);
            bm.Items.Add(bbi_this_month);
            bm.Items.Add(bbi_last_month);

            PopupMenu pm = new PopupMenu()
            {
                Manager = bm
            };

            // The query casts every manager item to BarButtonItem; at this point the manager holds
            // only the six items added above.
            var mylist = (from BarButtonItem del in bm.Items select del).ToList();

            foreach (BarButtonItem i in mylist)
            {
                i.ItemClick += BarButtonItem_ItemClick;
            }

            pm.ItemLinks.AddRange((from del in mylist select (BarItem)del).ToArray());

            return pm;
        }

        /// <summary>
        /// Overload for a standalone DropDownButton. It leaves _first_day_week untouched, so unless
        /// it was set earlier, weeks start on Sunday (0).
        /// </summary>
        public void IniDropDownButton(DropDownButton ddb)
        {
            _PopupMenu = GetDropDownMenu();
            ddb.DropDownControl = _PopupMenu;
            ddb.MenuManager = _PopupMenu.Manager;
        }

        /// <summary>
        /// Computes the preset range from DateTime.Today (time 00:00) and assigns it through
        /// DateInterval, which updates the editors. End dates are inclusive days.
        /// </summary>
        public void SetInterval(CaldEum di)
        {
            double i = 0;
            DateTime d1 = DateTime.Today;
            TimeInterval mytimeinterval;
            switch (di)
            {
                case CaldEum.Today:
                    DateInterval = new TimeInterval(DateTime.Today, DateTime.Today);
                    break;
                case CaldEum.ThisWeek:
                    // The formula counts back from today to the most recent first day of the
                    // week. Example: with first day 1 on a Wednesday (3), i = -2, which is
                    // Monday. On a Sunday, i = -6, the Monday before, so the week ends on that
                    // Sunday; with first day 0, a Sunday starts its own week (i = 0).
                    i = -(((int)DateTime.Today.DayOfWeek - _first_day_week + 7) % 7);
                    DateInterval = new TimeInterval()
                    {
                        Start = d1.AddDays(i),
                        End = d1.AddDays(i + 6)
                    };
                    break;
                case CaldEum.LastWeek:
                    // Same count as ThisWeek, minus seven days. Example: first day 1 on a
                    // Wednesday gives i = -2 - 7 = -9, the Monday of the previous week, ending on
                    // the Sunday six days later.
                    i = -(((int)DateTime.Today.DayOfWeek - _first_day_week + 7) % 7) - 7;
                    DateInterval = new TimeInterval()
                    {
                        Start = d1.AddDays(i),
                        End = d1.AddDays(i + 6)
                    };
                    break;
                case CaldEum.Yesterday:
                    DateInterval = new TimeInterval(DateTime.Today.AddDays(-1), DateTime.Today.AddDays(-1));
                    break;
                case CaldEum.ThisMonth:
                    d1 = new DateTime(DateTime.Today.Year, DateTime.Today.Month, 1);
                    mytimeinterval = new TimeInterval();
                    mytimeinterval.Start = d1;
                    // Adding one month and then subtracting one day gives the last day of the
                    // month, whatever its length; for example, a 30-day month ends on day 30.
                    mytimeinterval.End = d1.AddMonths(1).AddDays(-1);
                    DateInterval = mytimeinterval;
                    break;
                case CaldEum.LastMonth:
                    // Month and year are taken from the same shifted date, so in January this
                    // yields December of the previous year.
                    d1 = new DateTime(DateTime.Today.AddMonths(-1).Year, DateTime.Today.AddMonths(-1).Month, 1);
                    mytimeinterval = new TimeInterval();
                    mytimeinterval.Start = d1;
                    mytimeinterval.End = d1.AddMonths(1).AddDays(-1);
                    DateInterval = mytimeinterval;
                    break;
                // A custom month runs from day _CustomMonth of this month to the day before that
                // day in the next month. Example: with 15 it runs from the 15th to the 14th of the
                // following month.
                case CaldEum.ThisCustomMonth:
                    // The DateTime constructor throws ArgumentOutOfRangeException when the day
                    // does not exist in the month, so _CustomMonth has to be a day present in the
                    // months used.
                    d1 = new DateTime(DateTime.Today.Year, DateTime.Today.Month, _CustomMonth);
                    mytimeinterval = new TimeInterval();
                    mytimeinterval.Start = d1;
                    mytimeinterval.End = d1.AddMonths(1).AddDays(-1);
                    DateInterval = mytimeinterval;
                    break;
                case CaldEum.LastCustomMonth:
                     d1 = new DateTime(DateTime.Today.AddMonths(-1).Year, DateTime.Today.AddMonths(-1).Month, _CustomMonth);
                    mytimeinterval = new TimeInterval();
                    mytimeinterval.Start = d1;
                    mytimeinterval.End = d1.AddMonths(1).AddDays(-1);
                    DateInterval = mytimeinterval;
                    break;

            }

        }

        /// <summary>
        /// Tag holds the CaldEum set on each item when the menu was built.
        /// </summary>
        private void BarButtonItem_ItemClick(object sender, ItemClickEventArgs e)
        {
            SetInterval((CaldEum)e.Item.Tag);
        }
    }
}
    /// <summary>
    /// Extension entry points that build an xEditorSwitcherClass for a layout item.
    /// </summary>
    public static class XEditorSwitcher
    {
        public static xEditorSwitcherClass xEditorSwitcher(this LayoutControlItem lci, BaseEdit ed1, BaseEdit ed2)
        {
            return new xEditorSwitcherClass(ed1, ed2, lci);
        }
        /// <summary>
        /// Uses the layout item's current control as the first template, so the editor already on
        /// the form becomes the Original one.
        /// </summary>
        public static xEditorSwitcherClass xEditorSwitcher(this LayoutControlItem lci, BaseEdit ed)
        {
            return new xEditorSwitcherClass((BaseEdit)lci.Control, ed, lci);
        }
        /// <summary>
        /// Creates the switcher and at once replaces the shown editor with a clone of ed.
        /// </summary>
        public static xEditorSwitcherClass xSwitchEditor(this LayoutControlItem lci, BaseEdit ed)
        {
            xEditorSwitcherClass xes = new xEditorSwitcherClass((BaseEdit)lci.Control, ed, lci);
            xes.SwitchEditor(xEditorSwitcherClass.EditorOrder.New);
            return xes;
        }
    }
namespace Xtenssions
{
    /// <summary>
    /// Keeps two template editors and swaps clones of them into the layout item. The layout item's
    /// Control is the live editor, and the templates themselves are never placed on the form.
    /// </summary>
    public class xEditorSwitcherClass
    {
        public delegate void EditValueChangedEventHandler(BaseEdit ed);
        public event EditValueChangedEventHandler EditValueChanged;

        /// <summary>
        /// Templates only. Each setter stores a clone, so later changes to the passed editor do not
        /// reach the stored template.
        /// </summary>
        private BaseEdit _Control1;
        private BaseEdit _Control2;
        private LayoutControlItem _Lci;
        private ValidationRuleBase _ValidationRule;
        private DXValidationProvider _ValidationProvider;
        public enum EditorOrder { Original=1,New=2}
        public BaseEdit Control1
        {
            get
            {
                return _Control1;
            }
            set
            {
                _Control1 = CloneControl(value);
            }
        }
        public BaseEdit Control2
        {
            get
            {
                return _Control2;
            }
            set
            {
                _Control2 = CloneControl(value);
            }
        }
        public LayoutControlItem Lci
        {
            get
            {
                return _Lci;
            }
        }
        /// <summary>
        /// Reads or writes the live editor in the layout item, so it follows whichever editor was
        /// last swapped in.
        /// </summary>
        public object CurrentValue
        {
            get
            {
                return (_Lci.Control as DevExpress.XtraEditors.BaseEdit).EditValue;
            }
            set
            {
                (_Lci.Control as DevExpress.XtraEditors.BaseEdit).EditValue = value;
            }
        }
        /// <summary>
        /// A null value reads as an empty string; otherwise the result is the value's ToString,
        /// which may differ from the editor's displayed Text.
        /// </summary>
        public string CurrentText
        {
            get
            {
                if (CurrentValue == null)
                {
                    return string.Empty;
                }
                else
                {
                    return CurrentValue.ToString();
                }
            }
            set
            {
                (_Lci.Control as DevExpress.XtraEditors.BaseEdit).Text = value;
            }
        }
        public ValidationRuleBase ValidationRule
        {
            get
            {
                return _ValidationRule;
            }
            set
            {
                _ValidationRule = value;
            }
        }
        public bool HasValidation
        {
            get
            {
                return (_ValidationProvider != null);
            }
        }
        public DXValidationProvider ValidationProvider
        {
            get
            {
                return _ValidationProvider;
            }
            set
            {
                _ValidationProvider = value;
                if (_ValidationProvider != null)
                {
                    // With this off, controls that are not visible are skipped when the provider
                    // validates.
                    _ValidationProvider.ValidateHiddenControls = false;
                }
            }
        }

  

        /// <summary>
        /// With a provider, the rule is taken from ed1 (or from ed2 when ed1 has none) and moved
        /// onto the live control, so only one control carries it.
        /// </summary>
        public xEditorSwitcherClass(
            BaseEdit ed1, BaseEdit ed2, LayoutControlItem lci, 
            DXValidationProvider vp = null)
        {
            _Lci = lci;
            ValidationProvider = vp;
            if (HasValidation)
            {
                _ValidationRule = ValidationProvider.GetValidationRule(ed1);
                if (_ValidationRule == null)
                {
                    _ValidationRule = ValidationProvider.GetValidationRule(ed2);
                }
                
                // Clearing both source editors keeps the provider from validating controls that
                // the switcher does not show.
                ValidationProvider.SetValidationRule(ed1, null);
                ValidationProvider.SetValidationRule(ed2, null);
            }
            
            ((BaseEdit)_Lci.Control).EditValueChanged -= _EditValueChanged;
            // Around these two assignments the handler is removed and then re-added, so a live
            // control that already had it does not get it twice. Removing a handler that was never
            // attached does nothing.
            Control1 = CloneControl(ed1);
            Control2 = CloneControl(ed2);
            ((BaseEdit)_Lci.Control).EditValueChanged += _EditValueChanged;

            if (HasValidation)
            {
                ValidationProvider.SetValidationRule(_Lci.Control, _ValidationRule);
            }
        }

        /// <summary>
        /// Copies only the type, Name, Properties and Tag. EditValue is not copied, so a swapped-in
        /// editor starts with its own default value.
        /// </summary>
        public BaseEdit CloneControl(BaseEdit c)
        {
            // The editor type needs a public parameterless constructor for
            // Activator.CreateInstance.
            BaseEdit ce = (BaseEdit)Activator.CreateInstance(c.GetType());
            ce.Name = c.Name;
            ce.Properties.Assign(c.Properties);
            ce.Tag=c.Tag;
            return ce;
        }

        /// <summary>
        /// Toggles between the two templates, relying on clones keeping their Name. If the live
        /// editor carries Control2's name, a clone of Control1 goes in; otherwise a clone of
        /// Control2.
        /// </summary>
        public Control SwitchEditor()
        {
            // BeginUpdate and EndUpdate batch the layout change so the item is laid out once for
            // the swap.
            _Lci.Owner.BeginUpdate();
            ((BaseEdit)_Lci.Control).EditValueChanged -= _EditValueChanged;
            Control OldControl = _Lci.Control;
            if(HasValidation)
            {    
                ValidationProvider.SetValidationRule(OldControl, null);                
            }
            if (OldControl.Name == _Control2.Name)
            {
                _Lci.Control = CloneControl(_Control1);
            }
            else
            {
                _Lci.Control = CloneControl(_Control2);
            }
            // The old control is disposed only after the new one is in place. Its handler was
            // already removed, so it no longer raises EditValueChanged.
            OldControl.Dispose();
            _Lci.Owner.EndUpdate();
            ((BaseEdit)_Lci.Control).EditValueChanged += _EditValueChanged;

            // The rule moves with the live editor after the swap.
            if (HasValidation)
            {
                 ValidationProvider.SetValidationRule(_Lci.Control, _ValidationRule);               
            }
            return _Lci.Control;
        }

        /// <summary>
        /// Like SwitchEditor() but picks the template explicitly, regardless of what is shown:
        /// Original puts in a clone of Control1, and New a clone of Control2.
        /// </summary>
        public Control SwitchEditor(EditorOrder eo)
        {
            _Lci.Owner.BeginUpdate();
            ((BaseEdit)_Lci.Control).EditValueChanged -= _EditValueChanged;
            Control OldControl = _Lci.Control;
            if (HasValidation)
            {
                ValidationProvider.SetValidationRule(OldControl, null);
            }
            switch (eo)
            {
                case EditorOrder.Original : 
                    _Lci.Control = CloneControl(_Control1);
                    break;
                case EditorOrder.New:
                    _Lci.Control = CloneControl(_Control2);
                    break;
            }
           
            OldControl.Dispose();
            _Lci.Owner.EndUpdate();
            ((BaseEdit)_Lci.Control).EditValueChanged += _EditValueChanged;

            if (HasValidation)
            {
                ValidationProvider.SetValidationRule(_Lci.Control, _ValidationRule);
            }
            return _Lci.Control;
        }

        /// <summary>
        /// Every swap moves this handler to the new editor, so subscribers to EditValueChanged stay
        /// attached across switches and receive the live editor as the argument.
        /// </summary>
        private void _EditValueChanged(Object sender, EventArgs e)
        {
            if (EditValueChanged != null)
                EditValueChanged((BaseEdit)sender);
        }
    }
}
	/// <summary>
	/// Extension helpers for file paths and browse buttons on ButtonEdit editors and their
	/// repository items.
	/// </summary>
	public static class xFile
	{ 
        public static bool xFileExist(this string fn)
        {
            return System.IO.File.Exists(fn);
        }       
        /// <summary>
        /// Tags the button at ButtonIndex as "browse" and turns off typing, so the path text can't
        /// be typed in directly. Filter and IsOpen are passed on to XFileBrowse.
        /// </summary>
        public static XFileBrowse xFilePath(this DevExpress.XtraEditors.ButtonEdit ed,string Filter,int ButtonIndex = 0,bool IsOpen=true)
        {
            ed.Properties.Buttons[ButtonIndex].Tag = "browse";
            ed.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor;
            return new XFileBrowse(ed, Filter, IsOpen);
        }
        public static XFileBrowse xFilePath(this DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit ed, string Filter, int ButtonIndex = 0, bool IsOpen=true)
        {
            ed.Buttons[ButtonIndex].Tag = "browse";
            ed.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor;
            return new XFileBrowse(ed, Filter, IsOpen);
        }

        /// <summary>
        /// Same setup for folders: the button is tagged "directory" and typing is turned off before
        /// XDirectoryBrowse takes the editor.
        /// </summary>
        public static XDirectoryBrowse xDirectoryPath(this DevExpress.XtraEditors.ButtonEdit ed, int ButtonIndex = 0)
        {
            ed.Properties.Buttons[ButtonIndex].Tag = "directory";
            ed.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor;
            return new XDirectoryBrowse(ed);
        }
        public static XDirectoryBrowse xDirectoryPath(this DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit ed, int ButtonIndex = 0)
        {
            ed.Buttons[ButtonIndex].Tag = "directory";
            ed.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor;
            return new XDirectoryBrowse(ed);
        }
	}
