<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDailyDeal
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDailyDeal))
        Me.DailyDealBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.DailyDealAlreadySoldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DailyDealExpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DailyDealExpTableAdapter = New CalneLix.POSDataSetTableAdapters.DailyDealExpTableAdapter()
        Me.DailyDealAlreadySoldTableAdapter = New CalneLix.POSDataSetTableAdapters.DailyDealAlreadySoldTableAdapter()
        Me.DailyDealTableAdapter = New CalneLix.POSDataSetTableAdapters.DailyDealTableAdapter()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.MetroTabControl1 = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage1 = New MetroFramework.Controls.MetroTabPage()
        Me.C1TrueDBGrid4 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.MetroTabPage2 = New MetroFramework.Controls.MetroTabPage()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.MetroTabPage3 = New MetroFramework.Controls.MetroTabPage()
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.cmdSelect = New MetroFramework.Controls.MetroButton()
        CType(Me.DailyDealBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailyDealAlreadySoldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailyDealExpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.MetroTabControl1.SuspendLayout()
        Me.MetroTabPage1.SuspendLayout()
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroTabPage2.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroTabPage3.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DailyDealBindingSource
        '
        Me.DailyDealBindingSource.DataMember = "DailyDeal"
        Me.DailyDealBindingSource.DataSource = Me.POSDataSetBindingSource
        '
        'POSDataSetBindingSource
        '
        Me.POSDataSetBindingSource.DataSource = Me.POSDataSet
        Me.POSDataSetBindingSource.Position = 0
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DailyDealAlreadySoldBindingSource
        '
        Me.DailyDealAlreadySoldBindingSource.DataMember = "DailyDealAlreadySold"
        Me.DailyDealAlreadySoldBindingSource.DataSource = Me.POSDataSet
        '
        'DailyDealExpBindingSource
        '
        Me.DailyDealExpBindingSource.DataMember = "DailyDealExp"
        Me.DailyDealExpBindingSource.DataSource = Me.POSDataSet
        '
        'DailyDealExpTableAdapter
        '
        Me.DailyDealExpTableAdapter.ClearBeforeFill = True
        '
        'DailyDealAlreadySoldTableAdapter
        '
        Me.DailyDealAlreadySoldTableAdapter.ClearBeforeFill = True
        '
        'DailyDealTableAdapter
        '
        Me.DailyDealTableAdapter.ClearBeforeFill = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel5.Controls.Add(Me.lblHeader)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(896, 93)
        Me.Panel5.TabIndex = 20
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(23, 24)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(183, 46)
        Me.lblHeader.TabIndex = 2
        Me.lblHeader.Text = "Daily Deals"
        Me.lblHeader.UseMnemonic = False
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage1)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage2)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage3)
        Me.MetroTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroTabControl1.Location = New System.Drawing.Point(0, 93)
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SelectedIndex = 0
        Me.MetroTabControl1.Size = New System.Drawing.Size(896, 499)
        Me.MetroTabControl1.TabIndex = 21
        '
        'MetroTabPage1
        '
        Me.MetroTabPage1.Controls.Add(Me.C1TrueDBGrid4)
        Me.MetroTabPage1.HorizontalScrollbarBarColor = True
        Me.MetroTabPage1.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage1.Name = "MetroTabPage1"
        Me.MetroTabPage1.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage1.Size = New System.Drawing.Size(888, 460)
        Me.MetroTabPage1.TabIndex = 0
        Me.MetroTabPage1.Text = "Daily Deals"
        Me.MetroTabPage1.VerticalScrollbarBarColor = True
        '
        'C1TrueDBGrid4
        '
        Me.C1TrueDBGrid4.AlternatingRows = True
        Me.C1TrueDBGrid4.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid4.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid4.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid4.CaptionHeight = 20
        Me.C1TrueDBGrid4.DataSource = Me.DailyDealBindingSource
        Me.C1TrueDBGrid4.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid4.ExtendRightColumn = True
        Me.C1TrueDBGrid4.FilterBar = True
        Me.C1TrueDBGrid4.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid4.Images.Add(CType(resources.GetObject("C1TrueDBGrid4.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid4.Location = New System.Drawing.Point(0, 10)
        Me.C1TrueDBGrid4.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid4.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid4.Name = "C1TrueDBGrid4"
        Me.C1TrueDBGrid4.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid4.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid4.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid4.RecordSelectors = False
        Me.C1TrueDBGrid4.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid4.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid4.RowHeight = 35
        Me.C1TrueDBGrid4.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid4.Size = New System.Drawing.Size(888, 450)
        Me.C1TrueDBGrid4.TabIndex = 18
        Me.C1TrueDBGrid4.Text = "C1TrueDBGrid4"
        Me.C1TrueDBGrid4.PropBag = resources.GetString("C1TrueDBGrid4.PropBag")
        '
        'MetroTabPage2
        '
        Me.MetroTabPage2.Controls.Add(Me.C1TrueDBGrid1)
        Me.MetroTabPage2.HorizontalScrollbarBarColor = True
        Me.MetroTabPage2.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage2.Name = "MetroTabPage2"
        Me.MetroTabPage2.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage2.Size = New System.Drawing.Size(888, 460)
        Me.MetroTabPage2.TabIndex = 1
        Me.MetroTabPage2.Text = "Deals Sold"
        Me.MetroTabPage2.VerticalScrollbarBarColor = True
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.DailyDealAlreadySoldBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 10)
        Me.C1TrueDBGrid1.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid1.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.RecordSelectors = False
        Me.C1TrueDBGrid1.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid1.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid1.RowHeight = 35
        Me.C1TrueDBGrid1.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(888, 450)
        Me.C1TrueDBGrid1.TabIndex = 18
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'MetroTabPage3
        '
        Me.MetroTabPage3.Controls.Add(Me.C1TrueDBGrid2)
        Me.MetroTabPage3.HorizontalScrollbarBarColor = True
        Me.MetroTabPage3.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage3.Name = "MetroTabPage3"
        Me.MetroTabPage3.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage3.Size = New System.Drawing.Size(888, 460)
        Me.MetroTabPage3.TabIndex = 2
        Me.MetroTabPage3.Text = "Deals Expired"
        Me.MetroTabPage3.VerticalScrollbarBarColor = True
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.AlternatingRows = True
        Me.C1TrueDBGrid2.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid2.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid2.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid2.CaptionHeight = 20
        Me.C1TrueDBGrid2.DataSource = Me.DailyDealExpBindingSource
        Me.C1TrueDBGrid2.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.ExtendRightColumn = True
        Me.C1TrueDBGrid2.FilterBar = True
        Me.C1TrueDBGrid2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(0, 10)
        Me.C1TrueDBGrid2.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid2.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.RecordSelectors = False
        Me.C1TrueDBGrid2.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid2.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid2.RowHeight = 35
        Me.C1TrueDBGrid2.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(888, 450)
        Me.C1TrueDBGrid2.TabIndex = 18
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdCancel)
        Me.Panel3.Controls.Add(Me.cmdSelect)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 533)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(896, 59)
        Me.Panel3.TabIndex = 22
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(729, 6)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(143, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.TabIndex = 20
        Me.cmdCancel.Text = "&Close"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdSelect
        '
        Me.cmdSelect.AutoSize = True
        Me.cmdSelect.Highlight = True
        Me.cmdSelect.Location = New System.Drawing.Point(14, 6)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(143, 46)
        Me.cmdSelect.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSelect.TabIndex = 19
        Me.cmdSelect.Text = "&Select"
        Me.cmdSelect.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'frmDailyDeal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(896, 592)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MetroTabControl1)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmDailyDeal"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DailyDealBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailyDealAlreadySoldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailyDealExpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.MetroTabControl1.ResumeLayout(False)
        Me.MetroTabPage1.ResumeLayout(False)
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroTabPage2.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroTabPage3.ResumeLayout(False)
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents DailyDealExpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DailyDealExpTableAdapter As CalneLix.POSDataSetTableAdapters.DailyDealExpTableAdapter
    Friend WithEvents DailyDealAlreadySoldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DailyDealAlreadySoldTableAdapter As CalneLix.POSDataSetTableAdapters.DailyDealAlreadySoldTableAdapter
    Friend WithEvents POSDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DailyDealBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DailyDealTableAdapter As CalneLix.POSDataSetTableAdapters.DailyDealTableAdapter
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents MetroTabControl1 As MetroFramework.Controls.MetroTabControl
    Friend WithEvents MetroTabPage1 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents C1TrueDBGrid4 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents MetroTabPage2 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents MetroTabPage3 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents C1TrueDBGrid2 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSelect As MetroFramework.Controls.MetroButton
End Class
