''' <summary>The report view of the results tab: the pages of the report shown (uc_calc.ViewReport),
''' printed and exported through the main window's print preview ribbon (PrintRibbonController1).</summary>
Public Class uc_rep_view
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents PrintControl1 As New DevExpress.XtraPrinting.Control.PrintControl With {.Dock = DockStyle.Fill}

    Public Sub New()
        Controls.Add(PrintControl1)
    End Sub
End Class
