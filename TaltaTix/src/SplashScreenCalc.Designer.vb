Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreenCalc
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lc_einfo = New DevExpress.XtraEditors.LabelControl()
        Me.pb_emps = New DevExpress.XtraEditors.ProgressBarControl()
        Me.pb_dates = New DevExpress.XtraEditors.ProgressBarControl()
        Me.lc_dinfo = New DevExpress.XtraEditors.LabelControl()
        Me.pictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.pb_emps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_dates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lc_einfo
        '
        Me.lc_einfo.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lc_einfo.Location = New System.Drawing.Point(199, 12)
        Me.lc_einfo.Name = "lc_einfo"
        Me.lc_einfo.Size = New System.Drawing.Size(48, 14)
        Me.lc_einfo.TabIndex = 12
        Me.lc_einfo.Text = "Starting..."
        '
        'pb_emps
        '
        Me.pb_emps.Location = New System.Drawing.Point(11, 31)
        Me.pb_emps.Name = "pb_emps"
        Me.pb_emps.Size = New System.Drawing.Size(410, 12)
        Me.pb_emps.TabIndex = 14
        '
        'pb_dates
        '
        Me.pb_dates.Location = New System.Drawing.Point(11, 73)
        Me.pb_dates.Name = "pb_dates"
        Me.pb_dates.Size = New System.Drawing.Size(409, 12)
        Me.pb_dates.TabIndex = 15
        '
        'lc_dinfo
        '
        Me.lc_dinfo.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lc_dinfo.Location = New System.Drawing.Point(199, 54)
        Me.lc_dinfo.Name = "lc_dinfo"
        Me.lc_dinfo.Size = New System.Drawing.Size(48, 14)
        Me.lc_dinfo.TabIndex = 16
        Me.lc_dinfo.Text = "Starting..."
        '
        'pictureEdit1
        '
        Me.pictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pictureEdit1.EditValue = My.Resources.Resources.BelreMexLogo
        Me.pictureEdit1.Location = New System.Drawing.Point(0, 91)
        Me.pictureEdit1.Name = "pictureEdit1"
        Me.pictureEdit1.Properties.AllowFocused = False
        Me.pictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.pictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pictureEdit1.Properties.ShowMenu = False
        Me.pictureEdit1.Size = New System.Drawing.Size(158, 31)
        Me.pictureEdit1.TabIndex = 13
        '
        'SplashScreenCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 124)
        Me.Controls.Add(Me.lc_dinfo)
        Me.Controls.Add(Me.pb_dates)
        Me.Controls.Add(Me.pb_emps)
        Me.Controls.Add(Me.pictureEdit1)
        Me.Controls.Add(Me.lc_einfo)
        Me.Name = "SplashScreenCalc"
        Me.Text = "Form1"
        CType(Me.pb_emps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_dates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents pictureEdit1 As PictureEdit
    Private WithEvents lc_einfo As LabelControl

    Friend WithEvents pb_emps As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents pb_dates As DevExpress.XtraEditors.ProgressBarControl
    Private WithEvents lc_dinfo As LabelControl
End Class
