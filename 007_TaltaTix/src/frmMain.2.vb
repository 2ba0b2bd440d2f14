Imports DevExpress.XtraEditors
Imports CrDal
Imports DevExpress.BonusSkins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers
Imports ExpSettings
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSplashScreen

Partial Public Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public WithEvents rgb As DevExpress.XtraBars.RibbonGalleryBarItem
    Public WithEvents rpg_report As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Public WithEvents rp As DevExpress.XtraBars.Ribbon.RibbonPage

    Private Sub OnPaintStyleClickSave(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Saves whatever skin is current when this runs, so the constructor can restore it on the
        ' next start.
        My.Settings.Item("SkinName") = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName
        My.Settings.Save()
    End Sub
    Private Sub iPaintStyle_PopupSave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbsi_skins.Popup
        ' The skin menu holds skin buttons directly and also sub-menus of skins. Both levels are
        ' collected so every skin item gets the save handler.
        Dim menuItems As List(Of BarButtonItem) = (From pl As BarItemLink In bbsi_skins.ItemLinks Where TypeOf pl.Item Is BarButtonItem Select CType(pl.Item, BarButtonItem)).ToList()
        Dim _barItems As List(Of BarSubItem) = (From pl As BarItemLink In bbsi_skins.ItemLinks Where TypeOf pl.Item Is BarSubItem Select CType(pl.Item, BarSubItem)).ToList()

        For Each bs As BarSubItem In _barItems
            For Each bl As BarItemLink In bs.ItemLinks
                ' Assumes every entry inside a sub-menu is a BarButtonItem. Any other item type
                ' there throws InvalidCastException.
                Dim bi As BarButtonItem = CType(bl.Item, BarButtonItem)
                ' Popup fires every time the skin menu opens. Removing the handler before adding
                ' it keeps exactly one subscription per item, so a click saves the setting once
                ' and not once per earlier opening.
                RemoveHandler bi.ItemClick, AddressOf OnPaintStyleClickSave
                AddHandler bi.ItemClick, AddressOf OnPaintStyleClickSave
            Next bl
        Next bs
        For Each bi As BarButtonItem In menuItems
            RemoveHandler bi.ItemClick, AddressOf OnPaintStyleClickSave
            AddHandler bi.ItemClick, AddressOf OnPaintStyleClickSave
        Next bi

    End Sub
    ''' <summary>
    ''' The start splash, in the ini language; frm_main's constructor shows it before it builds the
    ''' window, and DoLoad closes it.
    ''' </summary>
    Private Sub ShowSplash()
        Dim _language As String = GetIniConfigValue("language", "Options", "en-GB")
        ' The match is exact and case-sensitive. Any other value, including the "en-GB" default
        ' for a missing key, gets the English splash.
        If _language = "fr-FR" Then
            ' Shown before InitializeComponent so the splash covers building the form.
            SplashScreenManager.ShowForm(GetType(SplashLoad))
        Else
            SplashScreenManager.ShowForm(GetType(SplashLoad_Eng))
        End If
    End Sub

    ''' <summary>
    ''' Sets up the grids, editors and menus that came from frmMain, once InitializeComponent has
    ''' built them. The skin is restored and the skin menu filled by frm_main's constructor
    ''' (LoadSkins), whose Popup handler casts every link of bbsi_skins to BarCheckItem.
    ''' </summary>
    Private Sub InitViews()
        xColorColumn(gv_pln.Columns("dt_color"))
        xHasEditButtons(gc_pln, False)
        ' The list uses '#' between entries and ';' between value and text, matching the two
        ' separator arguments. For example, "True;" plus the yes text is one entry.
        xSimple(Of Boolean)(ed_vibration, xFormat("True;{0}#False;{1}", My.Resources.yes, My.Resources.no), "#"c, ";"c, False)
        ' Hides the tab headers, so users cannot switch these pages with tabs.
        tcg.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
        xHasEditButtons(gc_recs, False)
        xHasEditButtons(gc_calc, False)
        ' Groups(0) throws if the gallery has no groups.
        InitRptsGalery(rgb.Gallery.Groups(0), "")
        xXportMenu(bbtn_export_pln, gc_pln)
        xXportMenu(bbtn_export_mac, gc_recs)
        xXportMenu(bbtn_export_real, gc_report_real)

    End Sub

    Private Sub bbtn_tags_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_tags.ItemClick
        Dim frm As New frm_tags()
        ' Modal, so the main window waits until the dialog closes.
        frm.ShowDialog()
    End Sub

    Private Sub bbtn_path_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_path.ItemClick
        Dim frm As New frm_path()
        frm.ShowDialog()
    End Sub

    Private Sub bbtn_dtype_dplanning_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_dtype.ItemClick
        Dim frm As New frm_dplanning()
        frm.ShowDialog()
    End Sub

End Class
