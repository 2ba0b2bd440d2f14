<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_draw_Dtype
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel1 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim LineSeriesView1 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel2 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim LineSeriesView2 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel3 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim LineSeriesView3 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim PointSeriesLabel4 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim LineSeriesView4 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Me.ch_control = New DevExpress.XtraCharts.ChartControl()
        Me.ta_path2tags = New CRDal.ds_pathsTableAdapters.path2tagsTableAdapter()
        Me.Ds_dtype = New PrireNo.ds_dtype2()
        Me.Ds_itinerary = New PrireNo.ds_itinerary()
        Me.Ds_paths = New PrireNo.ds_paths()
        Me.ta_path2tags1 = New CRDal.ds_pathsTableAdapters.path2tags1TableAdapter()
        Me.ta_it2paths = New CRDal.ds_itineraryTableAdapters.it2pathsTableAdapter()
        Me.ta_dt2itinerary1 = New CRDal.ds_dtype2TableAdapters.dt2itinerary1TableAdapter()
        Me.ta_it2path1 = New CRDal.ds_itineraryTableAdapters.it2paths1TableAdapter()
        Me.ta_path_tags = New CRDal.ds_pathsTableAdapters.pathsTableAdapter()
        Me.ta_itinerary = New CRDal.ds_dtype2TableAdapters.itineraryTableAdapter()
        Me.ta_dtype = New CRDal.ds_dtype2TableAdapters.dayTypeTableAdapter()
        CType(Me.ch_control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_dtype, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_itinerary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ch_control
        '
        Me.ch_control.AppearanceName = "Dark Flat"
        Me.ch_control.DataAdapter = Me.ta_path2tags
        XyDiagram1.AxisX.Alignment = DevExpress.XtraCharts.AxisAlignment.Far
        XyDiagram1.AxisX.Label.EndText = "  "
        XyDiagram1.AxisX.Label.Font = New System.Drawing.Font("Tahoma", 12.0!)
        XyDiagram1.AxisX.Label.Staggered = True
        XyDiagram1.AxisX.Range.Auto = False
        XyDiagram1.AxisX.Range.MaxValueSerializable = "E"
        XyDiagram1.AxisX.Range.MinValueInternal = 0R
        XyDiagram1.AxisX.Range.ScrollingRange.Auto = False
        XyDiagram1.AxisX.Range.ScrollingRange.MaxValueSerializable = "E"
        XyDiagram1.AxisX.Range.ScrollingRange.MinValueInternal = 0R
        XyDiagram1.AxisX.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram1.AxisX.Range.SideMarginsEnabled = True
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Label.Visible = False
        XyDiagram1.AxisY.Range.AlwaysShowZeroLevel = False
        XyDiagram1.AxisY.Range.Auto = False
        XyDiagram1.AxisY.Range.MaxValueSerializable = "7"
        XyDiagram1.AxisY.Range.MinValueSerializable = "0"
        XyDiagram1.AxisY.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram1.AxisY.Range.SideMarginsEnabled = False
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        CType(XyDiagram1, DevExpress.XtraCharts.XYDiagram2D).PaneDistance = 0
        Me.ch_control.Diagram = XyDiagram1
        Me.ch_control.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ch_control.Location = New System.Drawing.Point(0, 0)
        Me.ch_control.Name = "ch_control"
        Me.ch_control.PaletteName = "Nature Colors"
        PointSeriesLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        PointSeriesLabel1.LineVisible = True
        PointSeriesLabel1.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.JustifyAllAroundPoint
        Series1.Label = PointSeriesLabel1
        Series1.Name = "Series 1"
        Series1.View = LineSeriesView1
        PointSeriesLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        PointSeriesLabel2.LineVisible = True
        PointSeriesLabel2.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.JustifyAllAroundPoint
        PointSeriesLabel2.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series2.Label = PointSeriesLabel2
        Series2.Name = "Series 2"
        Series2.View = LineSeriesView2
        PointSeriesLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        PointSeriesLabel3.LineVisible = True
        PointSeriesLabel3.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.JustifyAllAroundPoint
        PointSeriesLabel3.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series3.Label = PointSeriesLabel3
        Series3.Name = "Series 3"
        Series3.View = LineSeriesView3
        Me.ch_control.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2, Series3}
        PointSeriesLabel4.LineVisible = True
        Me.ch_control.SeriesTemplate.Label = PointSeriesLabel4
        Me.ch_control.SeriesTemplate.View = LineSeriesView4
        Me.ch_control.Size = New System.Drawing.Size(1010, 624)
        Me.ch_control.TabIndex = 3
        '
        'ta_path2tags
        '
        Me.ta_path2tags.ClearBeforeFill = True
        '
        'Ds_dtype
        '
        Me.Ds_dtype.DataSetName = "ds_dtype"
        Me.Ds_dtype.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ds_itinerary
        '
        Me.Ds_itinerary.DataSetName = "ds_itinerary"
        Me.Ds_itinerary.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ds_paths
        '
        Me.Ds_paths.DataSetName = "ds_paths"
        Me.Ds_paths.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_path2tags1
        '
        Me.ta_path2tags1.ClearBeforeFill = True
        '
        'ta_it2paths
        '
        Me.ta_it2paths.ClearBeforeFill = True
        '
        'ta_dt2itinerary1
        '
        Me.ta_dt2itinerary1.ClearBeforeFill = True
        '
        'ta_it2path1
        '
        Me.ta_it2path1.ClearBeforeFill = True
        '
        'ta_path_tags
        '
        Me.ta_path_tags.ClearBeforeFill = True
        '
        'ta_itinerary
        '
        Me.ta_itinerary.ClearBeforeFill = True
        '
        'ta_dtype
        '
        Me.ta_dtype.ClearBeforeFill = True
        '
        'uc_draw_Dtype
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ch_control)
        Me.Name = "uc_draw_Dtype"
        Me.Size = New System.Drawing.Size(1010, 624)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ch_control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_dtype, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_itinerary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ch_control As DevExpress.XtraCharts.ChartControl
    Friend WithEvents Ds_dtype As PrireNo.ds_dtype2
    Friend WithEvents Ds_itinerary As PrireNo.ds_itinerary
    Friend WithEvents Ds_paths As PrireNo.ds_paths
    Friend WithEvents ta_path2tags As CRDal.ds_pathsTableAdapters.path2tagsTableAdapter
    Friend WithEvents ta_path2tags1 As CRDal.ds_pathsTableAdapters.path2tags1TableAdapter
    Friend WithEvents ta_it2paths As CRDal.ds_itineraryTableAdapters.it2pathsTableAdapter
    Friend WithEvents ta_dt2itinerary1 As CRDal.ds_dtype2TableAdapters.dt2itinerary1TableAdapter
    Friend WithEvents ta_it2path1 As CRDal.ds_itineraryTableAdapters.it2paths1TableAdapter
    Friend WithEvents ta_path_tags As CRDal.ds_pathsTableAdapters.pathsTableAdapter
    Friend WithEvents ta_itinerary As CRDal.ds_dtype2TableAdapters.itineraryTableAdapter
    Friend WithEvents ta_dtype As CRDal.ds_dtype2TableAdapters.dayTypeTableAdapter

End Class
