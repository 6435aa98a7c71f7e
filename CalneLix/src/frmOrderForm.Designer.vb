<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrderForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrderForm))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtUpcCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.txtItemDescription = New System.Windows.Forms.TextBox
        Me.cboDept = New C1.Win.C1List.C1Combo
        Me.DepartmentNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.cmdkeepshopping = New MetroFramework.Controls.MetroButton
        Me.cmdAddItem = New MetroFramework.Controls.MetroButton
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.DepartmentNameTableAdapter = New CalneLix.POSDataSetTableAdapters.DepartmentNameTableAdapter
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button2 = New MetroFramework.Controls.MetroButton
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.C1DockingTabPage3 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1TrueDBGrid3 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.C1DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.MetroButton2 = New MetroFramework.Controls.MetroButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.cmboCat = New C1.Win.C1List.C1Combo
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryTableAdapter = New CalneLix.POSDataSetTableAdapters.CategoryTableAdapter
        Me.Panel1.SuspendLayout()
        CType(Me.cboDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.C1DockingTabPage2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage3.SuspendLayout()
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.C1DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.cmboCat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtUpcCode)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmdSearch)
        Me.Panel1.Controls.Add(Me.txtItemDescription)
        Me.Panel1.Controls.Add(Me.cboDept)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(855, 79)
        Me.Panel1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(496, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Item Number"
        '
        'txtUpcCode
        '
        Me.txtUpcCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpcCode.Location = New System.Drawing.Point(500, 37)
        Me.txtUpcCode.Name = "txtUpcCode"
        Me.txtUpcCode.Size = New System.Drawing.Size(229, 26)
        Me.txtUpcCode.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(261, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "ItemDescription"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Department"
        '
        'cmdSearch
        '
        Me.cmdSearch.Location = New System.Drawing.Point(735, 36)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(113, 26)
        Me.cmdSearch.TabIndex = 2
        Me.cmdSearch.Text = "Search"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'txtItemDescription
        '
        Me.txtItemDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItemDescription.Location = New System.Drawing.Point(265, 37)
        Me.txtItemDescription.Name = "txtItemDescription"
        Me.txtItemDescription.Size = New System.Drawing.Size(229, 26)
        Me.txtItemDescription.TabIndex = 1
        '
        'cboDept
        '
        Me.cboDept.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cboDept.Caption = ""
        Me.cboDept.CaptionHeight = 17
        Me.cboDept.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboDept.ColumnCaptionHeight = 17
        Me.cboDept.ColumnFooterHeight = 17
        Me.cboDept.ColumnWidth = 255
        Me.cboDept.DataSource = Me.DepartmentNameBindingSource
        Me.cboDept.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cboDept.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cboDept.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDept.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDept.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDept.Images.Add(CType(resources.GetObject("cboDept.Images"), System.Drawing.Image))
        Me.cboDept.ItemHeight = 23
        Me.cboDept.Location = New System.Drawing.Point(12, 38)
        Me.cboDept.MatchEntryTimeout = CType(2000, Long)
        Me.cboDept.MaxDropDownItems = CType(5, Short)
        Me.cboDept.MaxLength = 32767
        Me.cboDept.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cboDept.Name = "cboDept"
        Me.cboDept.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cboDept.Size = New System.Drawing.Size(247, 27)
        Me.cboDept.TabIndex = 0
        Me.cboDept.PropBag = resources.GetString("cboDept.PropBag")
        '
        'DepartmentNameBindingSource
        '
        Me.DepartmentNameBindingSource.DataMember = "DepartmentName"
        Me.DepartmentNameBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.C1TrueDBGrid1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 79)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(855, 594)
        Me.Panel2.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.cmdkeepshopping)
        Me.Panel6.Controls.Add(Me.cmdAddItem)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 535)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(855, 59)
        Me.Panel6.TabIndex = 22
        '
        'cmdkeepshopping
        '
        Me.cmdkeepshopping.AutoSize = True
        Me.cmdkeepshopping.Highlight = True
        Me.cmdkeepshopping.Location = New System.Drawing.Point(12, 6)
        Me.cmdkeepshopping.Name = "cmdkeepshopping"
        Me.cmdkeepshopping.Size = New System.Drawing.Size(219, 46)
        Me.cmdkeepshopping.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdkeepshopping.TabIndex = 20
        Me.cmdkeepshopping.Text = "Add to Invoice and &Keep Shopping"
        Me.cmdkeepshopping.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdAddItem
        '
        Me.cmdAddItem.AutoSize = True
        Me.cmdAddItem.Highlight = True
        Me.cmdAddItem.Location = New System.Drawing.Point(627, 6)
        Me.cmdAddItem.Name = "cmdAddItem"
        Me.cmdAddItem.Size = New System.Drawing.Size(207, 46)
        Me.cmdAddItem.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdAddItem.TabIndex = 19
        Me.cmdAddItem.Text = "&Add to Invoice and Close"
        Me.cmdAddItem.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.C1TrueDBGrid1.CaptionHeight = 17
        Me.C1TrueDBGrid1.DirectionAfterEnter = C1.Win.C1TrueDBGrid.DirectionAfterEnterEnum.MoveDown
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.RowHeight = 20
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(855, 594)
        Me.C1TrueDBGrid1.TabIndex = 0
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'DepartmentNameTableAdapter
        '
        Me.DepartmentNameTableAdapter.ClearBeforeFill = True
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage3)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Indent = 2
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(861, 702)
        Me.C1DockingTab1.TabIndex = 3
        Me.C1DockingTab1.TabsSpacing = 4
        Me.C1DockingTab1.TabStyle = C1.Win.C1Command.TabStyleEnum.Classic
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.System
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.System
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.CaptionText = "Classic Order Entry "
        Me.C1DockingTabPage1.Controls.Add(Me.Panel2)
        Me.C1DockingTabPage1.Controls.Add(Me.Panel1)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(2, 25)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(855, 673)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "Order Entry - by Department"
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.Controls.Add(Me.Panel5)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(2, 25)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(855, 673)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Order Entry - Quantity"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Controls.Add(Me.C1TrueDBGrid2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(855, 673)
        Me.Panel5.TabIndex = 5
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 614)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(855, 59)
        Me.Panel3.TabIndex = 23
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Highlight = True
        Me.Button2.Location = New System.Drawing.Point(627, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(207, 46)
        Me.Button2.Style = MetroFramework.MetroColorStyle.Silver
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "&Add to Invoice and Close"
        Me.Button2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.AllowAddNew = True
        Me.C1TrueDBGrid2.AllowDelete = True
        Me.C1TrueDBGrid2.AlternatingRows = True
        Me.C1TrueDBGrid2.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid2.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.C1TrueDBGrid2.CaptionHeight = 17
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.ExtendRightColumn = True
        Me.C1TrueDBGrid2.FilterBar = True
        Me.C1TrueDBGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightCell
        Me.C1TrueDBGrid2.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.RowHeight = 25
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(855, 673)
        Me.C1TrueDBGrid2.TabIndex = 4
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'C1DockingTabPage3
        '
        Me.C1DockingTabPage3.Controls.Add(Me.C1TrueDBGrid3)
        Me.C1DockingTabPage3.Controls.Add(Me.Panel7)
        Me.C1DockingTabPage3.Controls.Add(Me.Panel4)
        Me.C1DockingTabPage3.Location = New System.Drawing.Point(2, 25)
        Me.C1DockingTabPage3.Name = "C1DockingTabPage3"
        Me.C1DockingTabPage3.Size = New System.Drawing.Size(855, 673)
        Me.C1DockingTabPage3.TabIndex = 2
        Me.C1DockingTabPage3.Text = "Category Filter"
        '
        'C1TrueDBGrid3
        '
        Me.C1TrueDBGrid3.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid3.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.C1TrueDBGrid3.CaptionHeight = 17
        Me.C1TrueDBGrid3.DirectionAfterEnter = C1.Win.C1TrueDBGrid.DirectionAfterEnterEnum.MoveDown
        Me.C1TrueDBGrid3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid3.ExtendRightColumn = True
        Me.C1TrueDBGrid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid3.Images.Add(CType(resources.GetObject("C1TrueDBGrid3.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid3.Location = New System.Drawing.Point(0, 79)
        Me.C1TrueDBGrid3.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid3.Name = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.ZoomFactor = 75
        Me.C1TrueDBGrid3.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid3.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid3.RowHeight = 20
        Me.C1TrueDBGrid3.Size = New System.Drawing.Size(855, 535)
        Me.C1TrueDBGrid3.TabIndex = 24
        Me.C1TrueDBGrid3.Text = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PropBag = resources.GetString("C1TrueDBGrid3.PropBag")
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.C1DateEdit1)
        Me.Panel7.Controls.Add(Me.MetroButton2)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(0, 614)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(855, 59)
        Me.Panel7.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 20)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "End Date"
        '
        'C1DateEdit1
        '
        Me.C1DateEdit1.EditValue = New Date(2005, 5, 30, 0, 0, 0, 0)
        Me.C1DateEdit1.Location = New System.Drawing.Point(133, 19)
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.C1DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.C1DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.C1DateEdit1.Size = New System.Drawing.Size(183, 20)
        Me.C1DateEdit1.TabIndex = 18
        '
        'MetroButton2
        '
        Me.MetroButton2.AutoSize = True
        Me.MetroButton2.Highlight = True
        Me.MetroButton2.Location = New System.Drawing.Point(627, 6)
        Me.MetroButton2.Name = "MetroButton2"
        Me.MetroButton2.Size = New System.Drawing.Size(207, 46)
        Me.MetroButton2.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton2.TabIndex = 19
        Me.MetroButton2.Text = "&Add to BuyDown and Close"
        Me.MetroButton2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Controls.Add(Me.cmboCat)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(855, 79)
        Me.Panel4.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(496, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Item Number"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(500, 37)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(229, 26)
        Me.TextBox1.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(261, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "ItemDescription"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 20)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Category"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(735, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 26)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(265, 37)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(229, 26)
        Me.TextBox2.TabIndex = 1
        '
        'cmboCat
        '
        Me.cmboCat.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmboCat.Caption = ""
        Me.cmboCat.CaptionHeight = 17
        Me.cmboCat.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmboCat.ColumnCaptionHeight = 17
        Me.cmboCat.ColumnFooterHeight = 17
        Me.cmboCat.ColumnWidth = 100
        Me.cmboCat.DataSource = Me.CategoryBindingSource
        Me.cmboCat.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cmboCat.DisplayMember = "Name"
        Me.cmboCat.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cmboCat.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboCat.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cmboCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboCat.Images.Add(CType(resources.GetObject("cmboCat.Images"), System.Drawing.Image))
        Me.cmboCat.ItemHeight = 23
        Me.cmboCat.Location = New System.Drawing.Point(12, 38)
        Me.cmboCat.MatchEntryTimeout = CType(2000, Long)
        Me.cmboCat.MaxDropDownItems = CType(5, Short)
        Me.cmboCat.MaxLength = 32767
        Me.cmboCat.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cmboCat.Name = "cmboCat"
        Me.cmboCat.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cmboCat.Size = New System.Drawing.Size(247, 27)
        Me.cmboCat.TabIndex = 0
        Me.cmboCat.PropBag = resources.GetString("cmboCat.PropBag")
        '
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.POSDataSet
        '
        'CategoryTableAdapter
        '
        Me.CategoryTableAdapter.ClearBeforeFill = True
        '
        'frmOrderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(861, 702)
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Name = "frmOrderForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order Form"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.cboDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.C1DockingTabPage2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage3.ResumeLayout(False)
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.C1DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.cmboCat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents cboDept As C1.Win.C1List.C1Combo
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents DepartmentNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DepartmentNameTableAdapter As CalneLix.POSDataSetTableAdapters.DepartmentNameTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUpcCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents txtItemDescription As System.Windows.Forms.TextBox
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents C1TrueDBGrid2 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Public WithEvents cmdkeepshopping As MetroFramework.Controls.MetroButton
    Public WithEvents cmdAddItem As MetroFramework.Controls.MetroButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents Button2 As MetroFramework.Controls.MetroButton
    Friend WithEvents C1DockingTabPage3 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents cmboCat As C1.Win.C1List.C1Combo
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryTableAdapter As CalneLix.POSDataSetTableAdapters.CategoryTableAdapter
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Public WithEvents MetroButton2 As MetroFramework.Controls.MetroButton
    Friend WithEvents C1TrueDBGrid3 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents C1DateEdit1 As DevExpress.XtraEditors.DateEdit
End Class
