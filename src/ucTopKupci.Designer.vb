Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTopKupci
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim SimpleDiagram3D2 As DevExpress.XtraCharts.SimpleDiagram3D = New DevExpress.XtraCharts.SimpleDiagram3D()
        Dim Pie3DSeriesLabel2 As DevExpress.XtraCharts.Pie3DSeriesLabel = New DevExpress.XtraCharts.Pie3DSeriesLabel()
        Dim PiePointOptions3 As DevExpress.XtraCharts.PiePointOptions = New DevExpress.XtraCharts.PiePointOptions()
        Dim PiePointOptions4 As DevExpress.XtraCharts.PiePointOptions = New DevExpress.XtraCharts.PiePointOptions()
        Dim Pie3DSeriesView2 As DevExpress.XtraCharts.Pie3DSeriesView = New DevExpress.XtraCharts.Pie3DSeriesView()
        Dim SeriesTitle2 As DevExpress.XtraCharts.SeriesTitle = New DevExpress.XtraCharts.SeriesTitle()
        Dim ChartTitle2 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Me.Pivot = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.pvtKupac = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.pvtSaldo = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Chart = New DevExpress.XtraCharts.ChartControl()
        Me.SCC = New System.Windows.Forms.SplitContainer()
        Me.ProgressStanja = New DevExpress.XtraWaitForm.ProgressPanel()
        CType(Me.Pivot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleDiagram3D2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pivot
        '
        Me.Pivot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pivot.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.pvtKupac, Me.pvtSaldo})
        Me.Pivot.Location = New System.Drawing.Point(0, 0)
        Me.Pivot.Name = "Pivot"
        Me.Pivot.OptionsChartDataSource.ProvideColumnGrandTotals = True
        Me.Pivot.OptionsChartDataSource.SelectionOnly = False
        Me.Pivot.OptionsView.ShowColumnHeaders = False
        Me.Pivot.OptionsView.ShowDataHeaders = False
        Me.Pivot.OptionsView.ShowFilterHeaders = False
        Me.Pivot.Size = New System.Drawing.Size(188, 331)
        Me.Pivot.TabIndex = 0
        '
        'pvtKupac
        '
        Me.pvtKupac.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.pvtKupac.AreaIndex = 0
        Me.pvtKupac.FieldName = "Partner"
        Me.pvtKupac.Name = "pvtKupac"
        Me.pvtKupac.SortBySummaryInfo.Field = Me.pvtSaldo
        Me.pvtKupac.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.pvtKupac.TopValueCount = 7
        '
        'pvtSaldo
        '
        Me.pvtSaldo.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.pvtSaldo.AreaIndex = 0
        Me.pvtSaldo.FieldName = "Saldo"
        Me.pvtSaldo.Name = "pvtSaldo"
        '
        'Chart
        '
        Me.Chart.DataSource = Me.Pivot
        SimpleDiagram3D2.Dimension = 1
        SimpleDiagram3D2.RotationMatrixSerializable = "0.999478064614619;0.0288759699407198;-0.0144836706051733;0;-0.0206363518061776;0.2" &
    "25758554071779;-0.97396468942542;0;-0.0248543625616949;0.97375523291195;0.2262366" &
    "17368297;0;0;0;0;1"
        SimpleDiagram3D2.RuntimeRotation = True
        SimpleDiagram3D2.RuntimeScrolling = True
        SimpleDiagram3D2.RuntimeZooming = True
        Me.Chart.Diagram = SimpleDiagram3D2
        Me.Chart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Center
        Me.Chart.Legend.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.Bottom
        Me.Chart.Legend.Antialiasing = True
        Me.Chart.Legend.Border.Visible = False
        Me.Chart.Legend.Direction = DevExpress.XtraCharts.LegendDirection.LeftToRight
        Me.Chart.Legend.EquallySpacedItems = False
        Me.Chart.Legend.MaxHorizontalPercentage = 60R
        Me.Chart.Legend.MaxVerticalPercentage = 30R
        Me.Chart.Legend.Shadow.Visible = True
        Me.Chart.Location = New System.Drawing.Point(0, 0)
        Me.Chart.Name = "Chart"
        Me.Chart.SeriesDataMember = "Series"
        Me.Chart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.Chart.SeriesTemplate.ArgumentDataMember = "Arguments"
        Me.Chart.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Pie3DSeriesLabel2.LineVisible = True
        PiePointOptions3.PercentOptions.ValueAsPercent = False
        PiePointOptions3.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Currency
        Pie3DSeriesLabel2.PointOptions = PiePointOptions3
        Pie3DSeriesLabel2.Position = DevExpress.XtraCharts.PieSeriesLabelPosition.TwoColumns
        Pie3DSeriesLabel2.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.[Default]
        Me.Chart.SeriesTemplate.Label = Pie3DSeriesLabel2
        PiePointOptions4.PointView = DevExpress.XtraCharts.PointView.Values
        PiePointOptions4.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Percent
        Me.Chart.SeriesTemplate.LegendPointOptions = PiePointOptions4
        Me.Chart.SeriesTemplate.SynchronizePointOptions = False
        Me.Chart.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Pie3DSeriesView2.SizeAsPercentage = 100.0R
        Pie3DSeriesView2.Titles.AddRange(New DevExpress.XtraCharts.SeriesTitle() {SeriesTitle2})
        Me.Chart.SeriesTemplate.View = Pie3DSeriesView2
        Me.Chart.Size = New System.Drawing.Size(279, 331)
        Me.Chart.TabIndex = 1
        ChartTitle2.Text = "Top Kupci"
        Me.Chart.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle2})
        '
        'SCC
        '
        Me.SCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCC.Location = New System.Drawing.Point(0, 0)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.ProgressStanja)
        Me.SCC.Panel1.Controls.Add(Me.Pivot)
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.Chart)
        Me.SCC.Size = New System.Drawing.Size(469, 331)
        Me.SCC.SplitterDistance = 188
        Me.SCC.SplitterWidth = 2
        Me.SCC.TabIndex = 2
        '
        'ProgressStanja
        '
        Me.ProgressStanja.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressStanja.Appearance.Options.UseBackColor = True
        Me.ProgressStanja.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgressStanja.AppearanceCaption.Options.UseFont = True
        Me.ProgressStanja.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgressStanja.AppearanceDescription.Options.UseFont = True
        Me.ProgressStanja.AutoHeight = True
        Me.ProgressStanja.AutoWidth = True
        Me.ProgressStanja.Caption = "Pričekajte"
        Me.ProgressStanja.Description = "Osvježavanje u toku..."
        Me.ProgressStanja.Location = New System.Drawing.Point(16, 147)
        Me.ProgressStanja.Name = "ProgressStanja"
        Me.ProgressStanja.Size = New System.Drawing.Size(148, 35)
        Me.ProgressStanja.TabIndex = 81
        Me.ProgressStanja.Text = "ProgressPanel1"
        '
        'ucTopKupci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SCC)
        Me.Name = "ucTopKupci"
        Me.Size = New System.Drawing.Size(469, 331)
        CType(Me.Pivot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleDiagram3D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Pivot As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents pvtKupac As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents pvtSaldo As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Chart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents SCC As System.Windows.Forms.SplitContainer
    Friend WithEvents ProgressStanja As DevExpress.XtraWaitForm.ProgressPanel

End Class
