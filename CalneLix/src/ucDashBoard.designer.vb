<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDashBoard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucDashBoard))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.splitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.pivotGridControl = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.fieldCategoryName = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldExtendedPrice = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldOrderYear = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldOrderMonth = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblYr3 = New System.Windows.Forms.Label()
        Me.Chkyr3 = New MetroFramework.Controls.MetroToggle()
        Me.lblYr2 = New System.Windows.Forms.Label()
        Me.Chkyr2 = New MetroFramework.Controls.MetroToggle()
        Me.lblYr1 = New System.Windows.Forms.Label()
        Me.Chkyr1 = New MetroFramework.Controls.MetroToggle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chartControl = New DevExpress.XtraCharts.ChartControl()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Panel9.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage2.SuspendLayout()
        CType(Me.splitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitContainerControl1.SuspendLayout()
        CType(Me.pivotGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.chartControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1129, 93)
        Me.Panel9.TabIndex = 13
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImage = CType(resources.GetObject("UserControl11.BackgroundImage"), System.Drawing.Image)
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl11.Location = New System.Drawing.Point(17, 23)
        Me.UserControl11.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(45, 41)
        Me.UserControl11.TabIndex = 3
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(68, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(183, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Dashboard"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab1.Margin = New System.Windows.Forms.Padding(2)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.SelectedIndex = 1
        Me.C1DockingTab1.Size = New System.Drawing.Size(1129, 636)
        Me.C1DockingTab1.TabIndex = 14
        Me.C1DockingTab1.TabsSpacing = 0
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Black
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1127, 611)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "DashBoard"
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.Controls.Add(Me.splitContainerControl1)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(1127, 611)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Sales"
        '
        'splitContainerControl1
        '
        Me.splitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.splitContainerControl1.Horizontal = False
        Me.splitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.splitContainerControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.splitContainerControl1.Name = "splitContainerControl1"
        '
        'splitContainerControl1.Panel1
        '
        Me.splitContainerControl1.Panel1.Controls.Add(Me.pivotGridControl)
        Me.splitContainerControl1.Panel1.Controls.Add(Me.Panel1)
        Me.splitContainerControl1.Panel1.Text = "Panel1"
        '
        'splitContainerControl1.Panel2
        '
        Me.splitContainerControl1.Panel2.Controls.Add(Me.chartControl)
        Me.splitContainerControl1.Panel2.Text = "Panel2"
        Me.splitContainerControl1.Size = New System.Drawing.Size(1117, 611)
        Me.splitContainerControl1.SplitterPosition = 302
        Me.splitContainerControl1.TabIndex = 6
        Me.splitContainerControl1.Text = "splitContainerControl1"
        '
        'pivotGridControl
        '
        Me.pivotGridControl.Cursor = System.Windows.Forms.Cursors.Default
        Me.pivotGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pivotGridControl.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldCategoryName, Me.fieldExtendedPrice, Me.fieldOrderYear, Me.fieldOrderMonth})
        Me.pivotGridControl.Location = New System.Drawing.Point(0, 33)
        Me.pivotGridControl.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.pivotGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pivotGridControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pivotGridControl.Name = "pivotGridControl"
        Me.pivotGridControl.Size = New System.Drawing.Size(1117, 271)
        Me.pivotGridControl.TabIndex = 2
        '
        'fieldCategoryName
        '
        Me.fieldCategoryName.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldCategoryName.AreaIndex = 0
        Me.fieldCategoryName.Caption = "Department Name"
        Me.fieldCategoryName.FieldName = "CategoryName"
        Me.fieldCategoryName.Name = "fieldCategoryName"
        Me.fieldCategoryName.Width = 155
        '
        'fieldExtendedPrice
        '
        Me.fieldExtendedPrice.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldExtendedPrice.AreaIndex = 0
        Me.fieldExtendedPrice.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldExtendedPrice.FieldName = "Extended Price"
        Me.fieldExtendedPrice.Name = "fieldExtendedPrice"
        '
        'fieldOrderYear
        '
        Me.fieldOrderYear.AreaIndex = 0
        Me.fieldOrderYear.Caption = "Order Year"
        Me.fieldOrderYear.FieldName = "OrderDate"
        Me.fieldOrderYear.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.fieldOrderYear.Name = "fieldOrderYear"
        Me.fieldOrderYear.Options.IsFilterRadioMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldOrderYear.UnboundFieldName = "fieldOrderYear"
        '
        'fieldOrderMonth
        '
        Me.fieldOrderMonth.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldOrderMonth.AreaIndex = 0
        Me.fieldOrderMonth.Caption = "Order Month"
        Me.fieldOrderMonth.FieldName = "OrderDate"
        Me.fieldOrderMonth.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateMonth
        Me.fieldOrderMonth.Name = "fieldOrderMonth"
        Me.fieldOrderMonth.UnboundFieldName = "fieldOrderDate"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblYr3)
        Me.Panel1.Controls.Add(Me.Chkyr3)
        Me.Panel1.Controls.Add(Me.lblYr2)
        Me.Panel1.Controls.Add(Me.Chkyr2)
        Me.Panel1.Controls.Add(Me.lblYr1)
        Me.Panel1.Controls.Add(Me.Chkyr1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1117, 33)
        Me.Panel1.TabIndex = 3
        '
        'lblYr3
        '
        Me.lblYr3.AutoSize = True
        Me.lblYr3.ForeColor = System.Drawing.Color.White
        Me.lblYr3.Location = New System.Drawing.Point(604, 12)
        Me.lblYr3.Name = "lblYr3"
        Me.lblYr3.Size = New System.Drawing.Size(31, 13)
        Me.lblYr3.TabIndex = 112
        Me.lblYr3.Text = "2003"
        '
        'Chkyr3
        '
        Me.Chkyr3.AutoSize = True
        Me.Chkyr3.Checked = True
        Me.Chkyr3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chkyr3.CustomBackground = False
        Me.Chkyr3.DisplayStatus = True
        Me.Chkyr3.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Chkyr3.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Chkyr3.Location = New System.Drawing.Point(654, 11)
        Me.Chkyr3.Name = "Chkyr3"
        Me.Chkyr3.Size = New System.Drawing.Size(80, 17)
        Me.Chkyr3.Style = MetroFramework.MetroColorStyle.Blue
        Me.Chkyr3.AutoSize = False
        Me.Chkyr3.TabIndex = 111
        Me.Chkyr3.Text = "On"
        Me.Chkyr3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Chkyr3.UseStyleColors = False
        Me.Chkyr3.UseVisualStyleBackColor = True
        '
        'lblYr2
        '
        Me.lblYr2.AutoSize = True
        Me.lblYr2.ForeColor = System.Drawing.Color.White
        Me.lblYr2.Location = New System.Drawing.Point(439, 13)
        Me.lblYr2.Name = "lblYr2"
        Me.lblYr2.Size = New System.Drawing.Size(31, 13)
        Me.lblYr2.TabIndex = 110
        Me.lblYr2.Text = "2001"
        '
        'Chkyr2
        '
        Me.Chkyr2.AutoSize = True
        Me.Chkyr2.CustomBackground = False
        Me.Chkyr2.DisplayStatus = True
        Me.Chkyr2.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Chkyr2.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Chkyr2.Location = New System.Drawing.Point(486, 11)
        Me.Chkyr2.Name = "Chkyr2"
        Me.Chkyr2.Size = New System.Drawing.Size(80, 17)
        Me.Chkyr2.Style = MetroFramework.MetroColorStyle.Blue
        Me.Chkyr2.AutoSize = False
        Me.Chkyr2.TabIndex = 109
        Me.Chkyr2.Text = "Off"
        Me.Chkyr2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Chkyr2.UseStyleColors = False
        Me.Chkyr2.UseVisualStyleBackColor = True
        '
        'lblYr1
        '
        Me.lblYr1.AutoSize = True
        Me.lblYr1.ForeColor = System.Drawing.Color.White
        Me.lblYr1.Location = New System.Drawing.Point(277, 14)
        Me.lblYr1.Name = "lblYr1"
        Me.lblYr1.Size = New System.Drawing.Size(31, 13)
        Me.lblYr1.TabIndex = 108
        Me.lblYr1.Text = "2000"
        '
        'Chkyr1
        '
        Me.Chkyr1.AutoSize = True
        Me.Chkyr1.CustomBackground = False
        Me.Chkyr1.DisplayStatus = True
        Me.Chkyr1.FontSize = MetroFramework.MetroLinkSize.Small
        Me.Chkyr1.FontWeight = MetroFramework.MetroLinkWeight.Regular
        Me.Chkyr1.Location = New System.Drawing.Point(324, 11)
        Me.Chkyr1.Name = "Chkyr1"
        Me.Chkyr1.Size = New System.Drawing.Size(80, 17)
        Me.Chkyr1.Style = MetroFramework.MetroColorStyle.Blue
        Me.Chkyr1.AutoSize = False
        Me.Chkyr1.TabIndex = 107
        Me.Chkyr1.Text = "Off"
        Me.Chkyr1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.Chkyr1.UseStyleColors = False
        Me.Chkyr1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(11, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Year(s)"
        '
        'chartControl
        '
        XyDiagram1.AxisX.Label.Staggered = True
        XyDiagram1.AxisX.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram1.AxisX.Range.SideMarginsEnabled = True
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram1.AxisY.Range.SideMarginsEnabled = True
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.chartControl.Diagram = XyDiagram1
        Me.chartControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartControl.Legend.MaxHorizontalPercentage = 30.0R
        Me.chartControl.Location = New System.Drawing.Point(0, 0)
        Me.chartControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chartControl.Name = "chartControl"
        Me.chartControl.SeriesDataMember = "Series"
        Me.chartControl.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.chartControl.SeriesTemplate.ArgumentDataMember = "Arguments"
        SideBySideBarSeriesLabel1.LineVisible = True
        Me.chartControl.SeriesTemplate.Label = SideBySideBarSeriesLabel1
        Me.chartControl.SeriesTemplate.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.chartControl.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Me.chartControl.Size = New System.Drawing.Size(1117, 302)
        Me.chartControl.TabIndex = 3
        '
        'BackgroundWorker1
        '
        '
        'ucDashBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucDashBoard"
        Me.Size = New System.Drawing.Size(1129, 729)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage2.ResumeLayout(False)
        CType(Me.splitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitContainerControl1.ResumeLayout(False)
        CType(Me.pivotGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Private WithEvents splitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Private WithEvents pivotGridControl As DevExpress.XtraPivotGrid.PivotGridControl
    Private WithEvents fieldCategoryName As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldExtendedPrice As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldOrderYear As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldOrderMonth As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents chartControl As DevExpress.XtraCharts.ChartControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblYr3 As System.Windows.Forms.Label
    Friend WithEvents Chkyr3 As MetroFramework.Controls.MetroToggle
    Friend WithEvents lblYr2 As System.Windows.Forms.Label
    Friend WithEvents Chkyr2 As MetroFramework.Controls.MetroToggle
    Friend WithEvents lblYr1 As System.Windows.Forms.Label
    Friend WithEvents Chkyr1 As MetroFramework.Controls.MetroToggle
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

End Class
