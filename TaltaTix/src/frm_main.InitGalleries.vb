' Sets up the main ribbon form. The constructor shows a splash, builds the designer controls and
' applies the saved skin. The Load handler then fills the record-info tab with the calculation
' panel, fills the report gallery and applies the user's rights. Report files in the rpts folder
' become gallery items whose Tag holds the file path, and a click passes that path to the
' calculation panel. ViewReport loads a layout and attaches subreports from a sub folder by name,
' while the skin gallery draws a preview for each installed skin through one reused button.
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports LogicNP.CryptoLicensing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraReports.UI
Imports PrireNo

Partial Public Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public WithEvents ds_users As ds_su

#Region "VARs"
    ''' <summary>
    ''' Child panels are created with the form, so each exists before Load places any of them.
    ''' </summary>
    Private _uc_tags As New uc_tags
    Private _uc_paths As New uc_paths
    Private _uc_itinerary As New uc_itinerary
    Private _uc_dtype As New uc_dtype
    Private _uc_pls As New uc_pls
    Private _uc_mac As New uc_mac
    Private _uc_recs_info As New uc_recs_info With {.frm_main = Me}
    Private _uc_calc As New uc_calc

    Private _uc_events As New uc_events
    Private _uc_report As New uc_rep_view
    Public Property UserRights As UserRightsClass
    Dim sec As New Securitel
    Private _x As Integer = My.Settings.lic_eval ' -1 registered, else the evaluation days left (sec brings it up to date)
#End Region
#Region "PROPERTITES"
    ''' <summary>
    ''' Wraps _x, which starts from the saved lic_eval setting; Load reads it to decide whether the
    ''' events tab shows.
    ''' </summary>
    Public Property x As Integer
        Get
            Return _x
        End Get
        Set(ByVal value As Integer)
            _x = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The splash goes up before InitializeComponent so it covers designer setup, and LoadSkins
    ''' runs before the saved skin name is applied to fl.
    ''' </summary>
    Public Sub New()
        ShowSplash()
        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

        LoadSkins()
        fl.LookAndFeel.SkinName = My.Settings.SkinName
        fl.LookAndFeel.SetSkinStyle(My.Settings.SkinName)
        InitViews()
    End Sub
    Private Sub frm_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RibbonControl.SelectedPage = rpg_main


        ' Reads the setting directly rather than x; -1 shows the activation button.
        If My.Settings.lic_eval = -1 Then
            btn_actv_evt.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else : btn_actv_evt.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        ' The calculation panel is built only while the tab page is still empty, so a repeated
        ' Load adds no second copy.
        If tp_rec_info.Controls.Count = 0 Then

            tp_rec_info.Controls.Clear()
            _uc_calc.frm_main = Me
            _uc_calc.FillPlnDatatable(GetSelEmps)
            _uc_calc.Ids = GetSelEmps()
            tp_rec_info.Controls.Add(_uc_calc)
            ' Points the ribbon's print commands at the calculation panel's report viewer.
            PrintRibbonController1.PrintControl = _uc_calc.Uc_rep_view.PrintControl1
            _uc_calc.Dock = DockStyle.Fill

        End If

        bed_edate.EditValue = Date.Today
        bed_sdate.EditValue = Date.Today

        InitRptsGalery(rg_rpt.Gallery.Groups(0))

        ' Rights are built from ds_users before SetUserRights applies them.
        _UserRights = New UserRightsClass(ds_users)
        ' Single throws unless exactly one user row matches IsLoggedInUser.
        Me.Text = xFormat("{0} - [{1}]", Me.Text, ds_users.syrevan_user.Single(AddressOf IsLoggedInUser).u_name)
        SetUserRights()

        ' The events tab shows only when x is -1: a registered copy.
        tp_events.PageVisible = IIf(x = -1, True, False)


    End Sub

    Public Sub ViewReport(ByVal rpt_fn As String)
        Dim rpt_out = New XtraReport
        Dim rpt_f_rf_name = Path.GetFileNameWithoutExtension(rpt_fn)
        Dim rpt_out_file As New FileInfo(rpt_fn)
        ' Names of the other reports in the same folder whose names begin with this report's name.
        Dim rpt_longer_names = rpt_out_file.Directory.GetFiles("*.repx").Select(Function(f) Path.GetFileNameWithoutExtension(f.Name)).Where(Function(n) n.Length > rpt_f_rf_name.Length AndAlso n.StartsWith(rpt_f_rf_name)).ToList()
        rpt_out.LoadLayout(rpt_fn)
        Dim dt = New DirectoryInfo(String.Concat(rpt_out_file.Directory.FullName, "\sub"))
        ' Creating the sub folder when missing keeps the GetFiles call below from throwing
        ' DirectoryNotFoundException.
        If Not My.Computer.FileSystem.DirectoryExists(String.Concat(rpt_out_file.Directory.FullName, "\sub")) _
            Then My.Computer.FileSystem.CreateDirectory(String.Concat(rpt_out_file.Directory.FullName, "\sub"))
        For Each sub_rep_fi In dt.GetFiles("*.repx")
            Dim rpt_in_i_name As String = Path.GetFileNameWithoutExtension(sub_rep_fi.FullName)
            ' For Sales, sub\Sales_Detail.repx is taken while sub\SalesByRegion_Map.repx is left
            ' to the SalesByRegion report.
            If rpt_in_i_name.StartsWith(rpt_f_rf_name) AndAlso Not rpt_longer_names.Any(Function(n) rpt_in_i_name.StartsWith(n)) Then
                Dim rpt_in_i As New XtraReport
                rpt_in_i.LoadLayout(sub_rep_fi.FullName)
                ' Drops the report name and the one separator after it, so Sales_Detail gives
                ' Detail, the XRSubreport control name searched for through all nested controls.
                Dim rpt_in_i_fn = rpt_in_i_name.Replace(rpt_f_rf_name, "").Substring(1)
                CType(rpt_out.FindControl(rpt_in_i_fn, True), XRSubreport).ReportSource = rpt_in_i
            End If
        Next
        ' A Tag of edit opens the ribbon designer on the assembled report.
        If bbtn_rpt_view.Tag = "edit" Then
            rpt_out.ShowRibbonDesigner()
        Else

        End If

    End Sub

    Private Sub InitRptsGalery(ByVal galleryGroup As GalleryItemGroup)
        Dim l_cnt = 0
        ' Only the top level of rpts beside the executable is listed, so subreports in rpts\sub
        ' stay out of the gallery.
        For Each sf In My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath & "\rpts\", FileIO.SearchOption.SearchTopLevelOnly, "*.repx")
            Dim galleryItem As New GalleryItem
            galleryItem.Caption = IO.Path.GetFileNameWithoutExtension(sf)
            galleryItem.Description = galleryItem.Caption
            galleryItem.Image = My.Resources.rpt_161
            galleryItem.Tag = sf
            galleryGroup.Items.Add(galleryItem)
        Next
    End Sub

    Private Sub rg_rpt_Gallery_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles rg_rpt.ItemClick, rgb.ItemClick
        ' Both galleries share this handler and hand the stored path to the calculation panel's
        ' own ViewReport.
        _uc_calc.ViewReport(e.Item.Tag)
    End Sub

    Public Sub InitSkinGallery()

        ' One button is restyled for each skin and serves only as the painter source for its
        ' previews.
        Dim button As New SimpleButton()
        For Each skinItem As DevExpress.Skins.SkinContainer In DevExpress.Skins.SkinManager.Default.Skins
            button.LookAndFeel.SetSkinStyle(skinItem.SkinName)
            Dim galleryItem As New DevExpress.XtraBars.Ribbon.GalleryItem()

            Dim index As Integer = 0
            ' Skins whose names contain Office go to group 1, the rest to group 0.
            If skinItem.SkinName.IndexOf("Office") > -1 Then index = 1
            rgbiskins.Gallery.Groups(index).Items.Add(galleryItem)

            galleryItem.Caption = skinItem.SkinName
            galleryItem.Image = GetSkinImage(button, 32, 17, 2)
            galleryItem.HoverImage = GetSkinImage(button, 70, 36, 5)
            galleryItem.Caption = skinItem.SkinName
            galleryItem.Hint = skinItem.SkinName
            ' Group 1 is hidden on every pass, so only skins without Office in their name are
            ' shown.
            rgbiskins.Gallery.Groups(1).Visible = False

        Next

    End Sub
    Private Function GetSkinImage(ByVal button As SimpleButton, ByVal width As Integer, ByVal height As Integer, ByVal indent As Integer) As Bitmap
        Dim image As New Bitmap(width, height)
        Using gr As Graphics = Graphics.FromImage(image)
            Dim ee As New DevExpress.Utils.Drawing.StyleObjectInfoArgs(New DevExpress.Utils.Drawing.GraphicsCache(gr))
            ee.Bounds = New System.Drawing.Rectangle(0, 0, width, height)
            ' Background and border fill the whole bitmap, then the button face is drawn inset by
            ' indent on each side: 32 by 17 with indent 2 gives a 28 by 13 face at (2, 2).
            button.LookAndFeel.Painter.GroupPanel.DrawObject(ee)
            button.LookAndFeel.Painter.Border.DrawObject(ee)
            ee.Bounds = New System.Drawing.Rectangle(indent, indent, width - indent * 2, height - indent * 2)
            button.LookAndFeel.Painter.Button.DrawObject(ee)
        End Using
        Return image
    End Function
End Class
