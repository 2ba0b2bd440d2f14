' Handles frm_main's password-change button and its skin menu, and declares two enums. LoadSkins
' fills bbsi_skins with one check item per registered skin, each tagged with the skin name.
' Clicking an item stores that name in the settings, saves them and applies the skin to fl.
' Opening the menu checks only the item that matches fl's active skin.
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Partial Public Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Méthodes privées"

#Region "Mot de passe"
    Private Sub bbtn_psw_chg_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_psw_chg.ItemClick
        Dim frmchgpsw As New TaltaTix.frm_chgpsw(My.Settings.UserId, True)
        frmchgpsw.ShowDialog()
    End Sub
#End Region

#Region "Skins"
    Private Sub LoadSkins()
        ' Forces the ribbon to build before check items are created in its Items collection.
        RibbonControl.ForceInitialize()
        For Each skin As DevExpress.Skins.SkinContainer In DevExpress.Skins.SkinManager.Default.Skins
            Dim chkitem As BarCheckItem = RibbonControl.Items.CreateCheckItem(skin.SkinName, False)
            chkitem.Tag = skin.SkinName
            AddHandler chkitem.ItemClick, AddressOf OnPaintStyleClick
            bbsi_skins.ItemLinks.Add(chkitem)
        Next
    End Sub

    Private Sub OnPaintStyleClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        My.Settings.SkinName = e.Item.Tag.ToString()
        My.Settings.Save()
        Me.fl.LookAndFeel.SetSkinStyle(My.Settings.SkinName)
    End Sub

    Private Sub iPaintStyle_Popup(ByVal sender As Object, ByVal e As EventArgs) Handles bbsi_skins.Popup

        For Each itemlink As BarItemLink In bbsi_skins.ItemLinks
            ' This caption comparison works because each item was created with its skin name as
            ' caption.
            DirectCast(itemlink.Item, BarCheckItem).Checked = (itemlink.Item.Caption = fl.LookAndFeel.ActiveSkinName)
        Next
    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Each "last" member is ten times its "this" counterpart: Today 1 and Yesterday 10, ThisWeek 7
    ''' and LastWeek 70, ThisMonth 12 and LastMonth 120.
    ''' </summary>
    Public Enum CaldEum As Integer
        Today = 1
        Yesterday = 10
        ThisWeek = 7
        LastWeek = 70
        ThisMonth = 12
        LastMonth = 120
    End Enum

    Public Enum EdMode As Integer
        Add = 0
        Modif = 1
        Del = 2
        add_from_unk = 3
        ' frm_deps reads the department add, set as Add by frm_main, under the name Creat.
        Creat = Add
        ' frm_emps accepts it and does nothing with it.
        rem_from_tag = 4
    End Enum

End Class
