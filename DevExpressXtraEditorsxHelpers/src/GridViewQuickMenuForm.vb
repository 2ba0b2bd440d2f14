' Manages the saved layouts of one GridView. The constructor reads or creates a folder named after
' the view's Tag under LayoutsPaths (or the startup path), lists its .glt files into dt_lyt, and
' flags the layout recorded for the view in dt_grd_info. The event handlers then export the grid
' or preview it, switch the default layout, overwrite the default, save under a new name, or
' delete a layout. After a save-as or a delete, dt_lyt is rebuilt from the .glt files actually in
' the folder, so the disk decides which layouts are listed. The nested CustomValidationRule
' rejects a blank name or one already in use for save-as.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.IO

Public Class GridViewQuickMenuForm
    Private _View As DevExpress.XtraGrid.Views.Grid.GridView
    Private _PopUp As GridViewQuickColumnCustomizationPopup
    ''' <summary>
    ''' Holds the view's Tag text, used both as the subfolder name and as the gv_name key in
    ''' dt_grd_info.
    ''' </summary>
    Dim _path As String = ""

    ''' <summary>
    ''' When still empty at construction, the constructor falls back to Application.StartupPath.
    ''' </summary>
    Public Property LayoutsPaths As String = ""

    Dim _can_chg As Boolean = False
    Dim _gqm As GridViewQuickMenu
    ''' <summary>
    ''' LayoutsPaths combined with _path; every .glt file and layout.config for this view is read
    ''' from and written to this folder.
    ''' </summary>
    Dim _BaseDir As String = ""
    Dim _nom_rep As String = ""

    Public Sub New(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal pu As GridViewQuickColumnCustomizationPopup, ByVal gqm As GridViewQuickMenu)
        InitializeComponent()
        _View = gv
        _PopUp = pu
        _can_chg = False
        _gqm = gqm

        ' With an empty Tag nothing below runs, so bs_lyt gets no data source, _BaseDir stays
        ' empty and no validation rule is attached.
        If _View.Tag.ToString.Length > 0 Then
            _path = _View.Tag.ToString
            If LayoutsPaths = "" Then
                LayoutsPaths = Application.StartupPath

            End If
            _BaseDir = System.IO.Path.Combine(LayoutsPaths, _path)
            If My.Computer.FileSystem.DirectoryExists(_BaseDir) Then
                ' The config is read first, but dt_lyt is then cleared and refilled from a
                ' directory scan, so only layout files present on disk are listed.
                ds.ReadXml(System.IO.Path.Combine(_BaseDir, "layout.config"))
                ds.AcceptChanges()
                Dim files = My.Computer.FileSystem.GetFiles(_BaseDir) _
                             .Where(Function(f) f.EndsWith(".glt")) _
                             .Select(Function(f) My.Computer.FileSystem.GetFileInfo(f))
                ds.dt_lyt.Clear()
                For Each fi As FileInfo In files
                    ' For a file "Sales.glt" this adds the file name "Sales.glt", the display name
                    ' "Sales" (the four-character extension cut off) and a cleared default flag.
                    ds.dt_lyt.Adddt_lytRow(fi.Name, fi.Name.Substring(0, fi.Name.Length - 4), False)
                Next
            Else
                ' For a new folder, an empty dataset is written with its schema so that the next
                ' construction finds a layout.config to read.
                My.Computer.FileSystem.CreateDirectory(_BaseDir)
                ds = New ds_grids
                ds.WriteXml(System.IO.Path.Combine(_BaseDir, "layout.config"), System.Data.XmlWriteMode.WriteSchema)
                ds.AcceptChanges()
            End If
            _can_chg = True
            ' Restores the default flag: the dt_grd_info row keyed by _path names a layout, and
            ' the matching dt_lyt row is flagged; if that file has gone, nothing is flagged.
            Dim s = From r In ds.dt_grd_info Where r.gv_name = _path
            If s.Count > 0 Then
                With From r In ds.dt_lyt Where r.lyt = s.First.gv_lyt
                    If .Count > 0 Then
                        .First.is_default = True
                    End If
                End With
            End If
            bs_lyt.DataSource = ds
            ' CustomValidationRule.Validate receives only the control, so the form is stored in
            ' its Tag to give the rule access to the layout list.
            ed_lyname.Tag = Me
            vp.SetValidationRule(ed_lyname, New CustomValidationRule)
        End If

    End Sub

    ''' <summary>
    ''' Closes the popup, renders the view's GridControl through a printable link, and runs the
    ''' export command, then disposes the control, printing system and link; the XLSX and PDF
    ''' handlers below differ only in the command.
    ''' </summary>
    Private Sub btn_xls_Click(sender As System.Object, e As System.EventArgs) Handles btn_xls.Click
        _PopUp.ClosePopup()
        Dim printControl As New DevExpress.XtraPrinting.Control.PrintControl
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        printControl.PrintingSystem = link.PrintingSystem
        link.Component = _View.GridControl
        link.CreateDocument()
        printControl.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls)
        printControl.Dispose()
        link.PrintingSystem.Dispose()
        link.Dispose()
    End Sub

    Private Sub btn_xlsx_Click(sender As System.Object, e As System.EventArgs) Handles btn_xlsx.Click
        _PopUp.ClosePopup()
        Dim printControl As New DevExpress.XtraPrinting.Control.PrintControl
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        printControl.PrintingSystem = link.PrintingSystem
        link.Component = _View.GridControl
        link.CreateDocument()
        printControl.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx)
        printControl.Dispose()
        link.PrintingSystem.Dispose()
        link.Dispose()
    End Sub

    Private Sub btn_pdf_Click(sender As System.Object, e As System.EventArgs) Handles btn_pdf.Click
        _PopUp.ClosePopup()
        Dim printControl As New DevExpress.XtraPrinting.Control.PrintControl
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        printControl.PrintingSystem = link.PrintingSystem
        link.Component = _View.GridControl
        link.CreateDocument()
        printControl.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf)
        printControl.Dispose()
        link.PrintingSystem.Dispose()
        link.Dispose()
    End Sub

    ''' <summary>
    ''' Unlike the export handlers, the link and its printing system are not disposed here, because
    ''' the shown preview form still uses them.
    ''' </summary>
    Private Sub btn_pview_Click(sender As System.Object, e As System.EventArgs) Handles btn_pview.Click
        _PopUp.ClosePopup()
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        link.Component = _View.GridControl
        link.CreateDocument()
        With link.PrintingSystem.PreviewFormEx
            .WindowState = FormWindowState.Maximized
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Only a click on a cleared is_default cell acts: it clears every flag, flags the clicked
    ''' layout, records it for _path, rewrites layout.config and loads that .glt file into the grid
    ''' through _gqm, so at most one layout stays flagged.
    ''' </summary>
    Private Sub GridView1_RowCellClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gv.RowCellClick
        Try
            Dim g As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)

            If e.Column.FieldName = "is_default" Then
                If Not CBool(e.CellValue) Then
                    For Each row In ds.dt_lyt
                        row.is_default = False
                    Next
                    ' The row handle is converted to a data-source index so the right dt_lyt row
                    ' is taken even when the list is sorted or filtered.
                    Dim row1 As ds_grids.dt_lytRow = ds.dt_lyt.Item(gv.GetDataSourceRowIndex(e.RowHandle))
                    row1.is_default = True
                    Dim w = From r In ds.dt_grd_info Where r.gv_name = _path
                    If w.Count > 0 Then
                        ' Updates the existing record for this view, or adds one when the view has
                        ' none yet.
                        w.First.gv_lyt = row1.lyt
                    Else
                        ds.dt_grd_info.Adddt_grd_infoRow(_path, row1.lyt, "")
                    End If
                    ds.AcceptChanges()
                    ds.WriteXml(System.IO.Path.Combine(_BaseDir, "layout.config"), System.Data.XmlWriteMode.WriteSchema)
                    _gqm.FullLoadGridData(System.IO.Path.Combine(_BaseDir, row1.lyt & ".glt"))
                End If
            End If
        Catch ex As Exception
            ' Any failure while switching is shown in a message box instead of propagating to the
            ' grid.
            MessageBox.Show(ex.Message, "Erreur", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Custom navigator buttons are told apart by their Tag; any exception in this handler is
    ''' swallowed without a message.
    ''' </summary>
    Private Sub GridControl1_EmbeddedNavigator_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles gc.EmbeddedNavigator.ButtonClick
        Try
            If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Custom Then
                Select Case e.Button.Tag
                    Case "save"
                        ' Overwrites the flagged layout's file with the grid state returned by
                        ' _gqm.SaveGridData; when no layout is flagged, nothing is written.
                        Dim r = From row As ds_grids.dt_lytRow In ds.dt_lyt Where row.is_default
                        If r.Count > 0 Then
                            Dim dts = _gqm.SaveGridData(ds)
                            dts.WriteXml(System.IO.Path.Combine(_BaseDir, r.First.lyt & ".glt"), System.Data.XmlWriteMode.WriteSchema)
                        End If

                    Case "saveas"
                        ' Shows the name editor and disables the third custom button until a
                        ' cancel or a change of list position enables it again.
                        lci_lyname.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                        gc.EmbeddedNavigator.Buttons.CustomButtons(2).Enabled = False
                    Case "del"
                        Try
                            lci_lyname.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                            Dim nrow As Integer = gv.GetFocusedDataSourceRowIndex
                            Dim row1 As ds_grids.dt_lytRow = ds.dt_lyt.Item(nrow)
                            ' The flagged layout's file is never deleted, but the list is still
                            ' rebuilt and its flag restored from dt_grd_info.
                            If row1.is_default = False Then
                                My.Computer.FileSystem.DeleteFile(System.IO.Path.Combine(_BaseDir, row1.ly_fn))
                            End If
                            ' Rebuilds the list from the folder exactly as the constructor does,
                            ' so a deleted file disappears from the list.
                            ds.dt_lyt.Clear()
                            Dim files = My.Computer.FileSystem.GetFiles(_BaseDir) _
                                              .Where(Function(f) f.EndsWith(".glt")) _
                                             .Select(Function(f) My.Computer.FileSystem.GetFileInfo(f))
                            For Each fi As FileInfo In files
                                Dim fnn = fi.Name.Substring(0, fi.Name.Length - 4)
                                ds.dt_lyt.Adddt_lytRow(fi.Name, fnn, False)
                            Next
                            Dim s = From r In ds.dt_grd_info Where r.gv_name = _path
                            If s.Count > 0 Then
                                With From r In ds.dt_lyt Where r.lyt = s.First.gv_lyt
                                    If .Count > 0 Then
                                        .First.is_default = True
                                    End If
                                End With
                            End If
                        Catch ex As Exception

                        End Try


                End Select
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Passes only a non-blank name that matches no existing layout name, ignoring case; with
    ''' "Sales" listed, "sales" fails as critical with a duplicate-name message, and a blank value
    ''' fails with an empty-field message.
    ''' </summary>
    Public Class CustomValidationRule
        Inherits ValidationRule

        Public Overrides Function Validate(ed As System.Windows.Forms.Control, value As Object) As Boolean
            If ValidationHelper.Validate(value, ConditionOperator.IsNotBlank, Nothing, Nothing, Nothing, False) Then
                ' Depends on the editor's Tag holding the form, as set in the constructor.
                If (From r As ds_grids.dt_lytRow In DirectCast(ed.Tag, GridViewQuickMenuForm).ds.dt_lyt Where String.Equals(r.lyt, value.ToString, StringComparison.OrdinalIgnoreCase)).Count = 0 Then
                    Return True
                Else
                    ErrorText = "Nom de vue déjà utilisée!"
                    ErrorType = ErrorType.Critical
                    Return False
                End If
            Else
                ErrorText = "Champ vide!"
                ErrorType = ErrorType.Critical
                Return False
            End If
        End Function

    End Class

    ''' <summary>
    ''' On "ok", the name is saved only if validation leaves no invalid control; on "cancel", the
    ''' editor is reset and hidden.
    ''' </summary>
    Private Sub ed_lyname_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ed_lyname.ButtonClick
        Try
            Select Case e.Button.Tag
                Case "ok"
                    vp.Validate()
                    If vp.GetInvalidControls.Count = 0 Then
                        Dim nom_layout As String = ed_lyname.Text
                        ' The current grid state is written to the new name when the list is empty
                        ' or a layout is flagged; a non-empty list with no flagged layout writes
                        ' no file.
                        If ds.dt_lyt.Count = 0 Then
                            _gqm.SaveGridData(ds).WriteXml(System.IO.Path.Combine(_BaseDir, nom_layout & ".glt"), System.Data.XmlWriteMode.WriteSchema)
                        End If
                        Dim r = From row As ds_grids.dt_lytRow In ds.dt_lyt Where row.is_default
                        If r.Count > 0 Then
                            _gqm.SaveGridData(ds).WriteXml(System.IO.Path.Combine(_BaseDir, nom_layout & ".glt"), System.Data.XmlWriteMode.WriteSchema)
                        End If
                        Dim files = My.Computer.FileSystem.GetFiles(_BaseDir) _
                                        .Where(Function(f) f.EndsWith(".glt")) _
                                       .Select(Function(f) My.Computer.FileSystem.GetFileInfo(f))
                        ds.dt_lyt.Clear()
                        For Each f As FileInfo In files
                            Dim fnn = f.Name.Substring(0, f.Name.Length - 4)
                            ' The rebuilt list flags the new name as default by an exact,
                            ' case-sensitive match on the name without its extension.
                            ds.dt_lyt.Adddt_lytRow(f.Name, fnn, fnn = nom_layout)
                        Next
                        ' The first dt_grd_info row takes the new name whatever its gv_name; with
                        ' no rows, a row for _path is added pointing at the first listed layout.
                        If ds.dt_grd_info.Count > 0 Then
                            ds.dt_grd_info.First.gv_lyt = nom_layout
                        Else
                            ds.dt_grd_info.Adddt_grd_infoRow(_path, ds.dt_lyt.First.lyt, "")
                        End If
                        ds.AcceptChanges()
                        ds.WriteXml(System.IO.Path.Combine(_BaseDir, "layout.config"), System.Data.XmlWriteMode.WriteSchema)
                        ed_lyname.EditValue = ""
                        lci_lyname.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                        ' After saving, the parent control that hosts this form is disposed.
                        Parent.Dispose()
                    End If
                Case "cancel"
                    vp.RemoveControlError(ed_lyname)
                    ed_lyname.EditValue = ""
                    lci_lyname.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    ' Re-enables the third custom button that save-as disabled.
                    gc.EmbeddedNavigator.Buttons.CustomButtons(2).Enabled = True
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erreur", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Moving to another layout enables the third custom button when a row is current and hides the
    ''' name editor without clearing its text.
    ''' </summary>
    Private Sub bs_lyt_PositionChanged(sender As Object, e As System.EventArgs) Handles bs_lyt.PositionChanged

        If bs_lyt.Current IsNot Nothing Then
            gc.EmbeddedNavigator.Buttons.CustomButtons(2).Enabled = True

        End If
        lci_lyname.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub
End Class
