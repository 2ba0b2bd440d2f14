Imports DevExpress.XtraLayout
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_calc_prgs
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_calc_prgs))
        Me.pb_overall = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btn_stop = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lci_overall = New DevExpress.XtraLayout.LayoutControlItem()
        Me.esi_time = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.esi = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.pb_overall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_overall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.esi_time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.esi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_overall
        '
        Me.pb_overall.Location = New System.Drawing.Point(4, 20)
        Me.pb_overall.Name = "pb_overall"
        Me.pb_overall.Size = New System.Drawing.Size(389, 12)
        Me.pb_overall.StyleController = Me.LayoutControl1
        Me.pb_overall.TabIndex = 0
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomizationMenu = False
        Me.LayoutControl1.Controls.Add(Me.btn_stop)
        Me.LayoutControl1.Controls.Add(Me.pb_overall)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(397, 62)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btn_stop
        '
        Me.btn_stop.Image = My.Resources.Resources.stop16
        Me.btn_stop.Location = New System.Drawing.Point(330, 36)
        Me.btn_stop.Name = "btn_stop"
        Me.btn_stop.Size = New System.Drawing.Size(63, 22)
        Me.btn_stop.StyleController = Me.LayoutControl1
        Me.btn_stop.TabIndex = 6
        Me.btn_stop.Text = "Stop"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lci_overall, Me.esi_time, Me.LayoutControlItem2, Me.esi})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(397, 62)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lci_overall
        '
        Me.lci_overall.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_overall.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lci_overall.Control = Me.pb_overall
        Me.lci_overall.CustomizationFormText = "LayoutControlItem1"
        Me.lci_overall.Location = New System.Drawing.Point(0, 16)
        Me.lci_overall.Name = "lci_overall"
        Me.lci_overall.Size = New System.Drawing.Size(393, 16)
        Me.lci_overall.Text = "Date"
        Me.lci_overall.TextLocation = DevExpress.Utils.Locations.Right
        Me.lci_overall.TextSize = New System.Drawing.Size(0, 0)
        Me.lci_overall.TextToControlDistance = 0
        Me.lci_overall.TextVisible = False
        '
        'esi_time
        '
        Me.esi_time.CustomizationFormText = " "
        Me.esi_time.Location = New System.Drawing.Point(0, 32)
        Me.esi_time.Name = "esi_time"
        Me.esi_time.Size = New System.Drawing.Size(326, 26)
        Me.esi_time.Text = " "
        Me.esi_time.TextSize = New System.Drawing.Size(0, 0)
        Me.esi_time.TextVisible = True
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btn_stop
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(326, 32)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(67, 26)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'esi
        '
        Me.esi.AppearanceItemCaption.Options.UseTextOptions = True
        Me.esi.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.esi.CustomizationFormText = "Prêt"
        Me.esi.Location = New System.Drawing.Point(0, 0)
        Me.esi.Name = "esi"
        Me.esi.Size = New System.Drawing.Size(393, 16)
        Me.esi.Text = "Prêt"
        Me.esi.TextSize = New System.Drawing.Size(0, 0)
        Me.esi.TextVisible = True
        '
        'frm_calc_prgs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 62)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_calc_prgs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calcul des rondes"
        CType(Me.pb_overall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_overall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.esi_time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.esi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_overall As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lci_overall As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents esi_time As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btn_stop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents esi As DevExpress.XtraLayout.EmptySpaceItem
End Class
