Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sp_recs
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lb_info = New DevExpress.XtraEditors.LabelControl()
        Me.pbc = New DevExpress.XtraEditors.ProgressBarControl()
        CType(Me.pbc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lb_info
        '
        Me.lb_info.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_info.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lb_info.Location = New System.Drawing.Point(187, 12)
        Me.lb_info.Name = "lb_info"
        Me.lb_info.Size = New System.Drawing.Size(79, 15)
        Me.lb_info.TabIndex = 12
        Me.lb_info.Text = "Initialisation ..."
        '
        'pbc
        '
        Me.pbc.Location = New System.Drawing.Point(12, 33)
        Me.pbc.Name = "pbc"
        Me.pbc.Properties.Maximum = 4
        Me.pbc.Size = New System.Drawing.Size(402, 14)
        Me.pbc.TabIndex = 13
        '
        'sp_recs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(432, 59)
        Me.Controls.Add(Me.pbc)
        Me.Controls.Add(Me.lb_info)
        Me.Name = "sp_recs"
        Me.Text = "Form1"
        CType(Me.pbc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents lb_info As LabelControl
    Friend WithEvents pbc As ProgressBarControl
End Class
