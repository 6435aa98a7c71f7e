Namespace tallebex
Partial Class FrmInvoiceTouch
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInvoiceTouch))
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        '
        'txtTaxSplit3
        '
        Me.txtTaxSplit3.Location = New System.Drawing.Point(206, 38)
        Me.txtTaxSplit3.Name = "txtTaxSplit3"
        Me.txtTaxSplit3.ReadOnly = True
        Me.txtTaxSplit3.Size = New System.Drawing.Size(155, 31)
        Me.txtTaxSplit3.TabIndex = 16
        Me.txtTaxSplit3.Tag = Nothing
        Me.txtTaxSplit3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTaxSplit3.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtTaxSplit3.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Controls.Add(Me.S4)
        Me.Panel18.Controls.Add(Me.Label30)
        Me.Panel18.Controls.Add(Me.Label31)
        Me.Panel18.Controls.Add(Me.Label32)
        Me.Panel18.Controls.Add(Me.txtTotalSplit4)
        Me.Panel18.Controls.Add(Me.txtSubTotalSplit4)
        Me.Panel18.Controls.Add(Me.txtTaxSplit4)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel18, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel18.ForeColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(0, 582)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(364, 111)
        Me.Panel18.TabIndex = 211
        '
        'S4
        '
        Me.S4.Controls.Add(Me.Switch4)
        Me.S4.Controls.Add(Me.MetroLabel8)
        Me.S4.Location = New System.Drawing.Point(0, 55)
        Me.S4.Name = "S4"
        Me.S4.Size = New System.Drawing.Size(98, 56)
        Me.S4.TabIndex = 234
        Me.S4.Visible = False
        '
        'Switch4
        '
        Me.Switch4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Switch4.Location = New System.Drawing.Point(0, 32)
        Me.Switch4.Name = "Switch4"
        '
        '
        '
        Me.Switch4.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.Switch4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Switch4.Properties.OffText = "No"
        Me.Switch4.Properties.OnText = "Yes"
        Me.Switch4.Size = New System.Drawing.Size(98, 24)
        Me.Switch4.TabIndex = 232
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel8.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel8.ForeColor = System.Drawing.Color.Black
        Me.MetroLabel8.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel8.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel8.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel8.TabIndex = 231
        Me.MetroLabel8.Text = "Split Here"
        Me.MetroLabel8.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel8.UseStyleColors = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label30, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label30.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(79, 14)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(94, 21)
        Me.Label30.TabIndex = 226
        Me.Label30.Text = "SUB TOTAL:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label31, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label31.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(130, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 21)
        Me.Label31.TabIndex = 224
        Me.Label31.Text = "TAX:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label32, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label32.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(113, 84)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 21)
        Me.Label32.TabIndex = 225
        Me.Label32.Text = "TOTAL:"
        '
        'txtTotalSplit4
        '
        Me.txtTotalSplit4.BackColor = System.Drawing.Color.White
        Me.txtTotalSplit4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalSplit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.44533!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSplit4.ForeColor = System.Drawing.Color.Black
        Me.txtTotalSplit4.Location = New System.Drawing.Point(179, 68)
        Me.txtTotalSplit4.Name = "txtTotalSplit4"
        Me.txtTotalSplit4.ReadOnly = True
        Me.txtTotalSplit4.Size = New System.Drawing.Size(182, 39)
        Me.txtTotalSplit4.TabIndex = 101
        Me.txtTotalSplit4.TabStop = False
        Me.txtTotalSplit4.Text = "0.00"
        Me.txtTotalSplit4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubTotalSplit4
        '
        Me.txtSubTotalSplit4.BackColor = System.Drawing.Color.Transparent
        Me.txtSubTotalSplit4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalSplit4.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSubTotalSplit4.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtSubTotalSplit4.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtSubTotalSplit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSubTotalSplit4.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtSubTotalSplit4.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtSubTotalSplit4.Location = New System.Drawing.Point(206, 7)
        Me.txtSubTotalSplit4.Name = "txtSubTotalSplit4"
        Me.txtSubTotalSplit4.ReadOnly = True
        Me.txtSubTotalSplit4.Size = New System.Drawing.Size(155, 31)
        Me.txtSubTotalSplit4.TabIndex = 103
        Me.txtSubTotalSplit4.TabStop = False
        Me.txtSubTotalSplit4.Tag = Nothing
        Me.txtSubTotalSplit4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSubTotalSplit4.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtSubTotalSplit4.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        '
        'txtTaxSplit4
        '
        Me.txtTaxSplit4.BackColor = System.Drawing.Color.White
        Me.txtTaxSplit4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxSplit4.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTaxSplit4.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtTaxSplit4.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtTaxSplit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxSplit4.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtTaxSplit4.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtTaxSplit4.Location = New System.Drawing.Point(206, 38)
        Me.txtTaxSplit4.Name = "txtTaxSplit4"
        Me.txtTaxSplit4.ReadOnly = True
        Me.txtTaxSplit4.Size = New System.Drawing.Size(155, 31)
        Me.txtTaxSplit4.TabIndex = 16
        Me.txtTaxSplit4.Tag = Nothing
        Me.txtTaxSplit4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTaxSplit4.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtTaxSplit4.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Controls.Add(Me.SplitPanel1)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelEx2)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelEx3)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelEx4)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.FlowLayoutPanel1, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.ForeColor = System.Drawing.Color.Black
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 93)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1476, 696)
        Me.FlowLayoutPanel1.TabIndex = 211
        '
        'SplitPanel1
        '
        Me.SplitPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.SplitPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SplitPanel1.Controls.Add(Me.FlexSplit1)
        Me.SplitPanel1.Controls.Add(Me.MetroLabel3)
        Me.SplitPanel1.Controls.Add(Me.Panel15)
        Me.SplitPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.SplitPanel1.Location = New System.Drawing.Point(3, 3)
        Me.SplitPanel1.Name = "SplitPanel1"
        Me.SplitPanel1.Size = New System.Drawing.Size(364, 693)
        Me.SplitPanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.SplitPanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.SplitPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.SplitPanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.SplitPanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.SplitPanel1.Style.GradientAngle = 90
        Me.SplitPanel1.TabIndex = 211
        '
        'FlexSplit1
        '
        Me.FlexSplit1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FlexSplit1.AllowEditing = False
        Me.FlexSplit1.BackColor = System.Drawing.Color.Transparent
        Me.FlexSplit1.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.FlexSplit1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FlexSplit1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.FlexSplit1.ColumnInfo = resources.GetString("FlexSplit1.ColumnInfo")
        Me.FlexSplit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlexSplit1.ExtendLastCol = True
        Me.FlexSplit1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FlexSplit1.Font = New System.Drawing.Font("Lucida Sans Typewriter", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FlexSplit1.ForeColor = System.Drawing.Color.Black
        Me.FlexSplit1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.FlexSplit1.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FlexSplit1.Location = New System.Drawing.Point(0, 25)
        Me.FlexSplit1.Name = "FlexSplit1"
        Me.FlexSplit1.Rows.Count = 1
        Me.FlexSplit1.Rows.DefaultSize = 22
        Me.FlexSplit1.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.ShowScrollTips Or C1.Win.C1FlexGrid.ScrollFlags.ScrollByRowColumn Or C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.FlexSplit1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FlexSplit1.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.FocusCell
        Me.FlexSplit1.ShowCursor = True
        Me.FlexSplit1.ShowSortPosition = C1.Win.C1FlexGrid.ShowSortPositionEnum.None
        Me.FlexSplit1.ShowThemedHeaders = C1.Win.C1FlexGrid.ShowThemedHeadersEnum.Columns
        Me.FlexSplit1.Size = New System.Drawing.Size(364, 557)
        Me.FlexSplit1.StyleInfo = resources.GetString("FlexSplit1.StyleInfo")
        Me.FlexSplit1.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.FlexSplit1.TabIndex = 212
        Me.FlexSplit1.TabStop = False
        Me.FlexSplit1.Tree.LineColor = System.Drawing.Color.Transparent
        Me.FlexSplit1.Tree.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.FlexSplit1.Tree.Style = C1.Win.C1FlexGrid.TreeStyleFlags.None
        Me.FlexSplit1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel3.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel3.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel3.ForeColor = System.Drawing.Color.Black
        Me.MetroLabel3.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(364, 25)
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel3.TabIndex = 209
        Me.MetroLabel3.Text = "Check #1"
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel3.UseStyleColors = True
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.FlexSplit2)
        Me.PanelEx2.Controls.Add(Me.MetroLabel1)
        Me.PanelEx2.Controls.Add(Me.Panel16)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(373, 3)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(364, 693)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 212
        '
        'FlexSplit2
        '
        Me.FlexSplit2.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FlexSplit2.AllowEditing = False
        Me.FlexSplit2.BackColor = System.Drawing.Color.Transparent
        Me.FlexSplit2.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.FlexSplit2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FlexSplit2.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.FlexSplit2.ColumnInfo = resources.GetString("FlexSplit2.ColumnInfo")
        Me.FlexSplit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlexSplit2.ExtendLastCol = True
        Me.FlexSplit2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FlexSplit2.Font = New System.Drawing.Font("Lucida Sans Typewriter", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FlexSplit2.ForeColor = System.Drawing.Color.Black
        Me.FlexSplit2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.FlexSplit2.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FlexSplit2.Location = New System.Drawing.Point(0, 25)
        Me.FlexSplit2.Name = "FlexSplit2"
        Me.FlexSplit2.Rows.Count = 1
        Me.FlexSplit2.Rows.DefaultSize = 22
        Me.FlexSplit2.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.ShowScrollTips Or C1.Win.C1FlexGrid.ScrollFlags.ScrollByRowColumn Or C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.FlexSplit2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FlexSplit2.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.FocusCell
        Me.FlexSplit2.ShowCursor = True
        Me.FlexSplit2.ShowSortPosition = C1.Win.C1FlexGrid.ShowSortPositionEnum.None
        Me.FlexSplit2.ShowThemedHeaders = C1.Win.C1FlexGrid.ShowThemedHeadersEnum.Columns
        Me.FlexSplit2.Size = New System.Drawing.Size(364, 557)
        Me.FlexSplit2.StyleInfo = resources.GetString("FlexSplit2.StyleInfo")
        Me.FlexSplit2.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.FlexSplit2.TabIndex = 214
        Me.FlexSplit2.TabStop = False
        Me.FlexSplit2.Tree.LineColor = System.Drawing.Color.Transparent
        Me.FlexSplit2.Tree.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.FlexSplit2.Tree.Style = C1.Win.C1FlexGrid.TreeStyleFlags.None
        Me.FlexSplit2.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel1.ForeColor = System.Drawing.Color.Black
        Me.MetroLabel1.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(364, 25)
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel1.TabIndex = 209
        Me.MetroLabel1.Text = "Check #2"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel1.UseStyleColors = True
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.FlexSplit3)
        Me.PanelEx3.Controls.Add(Me.MetroLabel2)
        Me.PanelEx3.Controls.Add(Me.Panel17)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(743, 3)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(364, 693)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 213
        '
        'FlexSplit3
        '
        Me.FlexSplit3.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FlexSplit3.AllowEditing = False
        Me.FlexSplit3.BackColor = System.Drawing.Color.Transparent
        Me.FlexSplit3.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.FlexSplit3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FlexSplit3.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.FlexSplit3.ColumnInfo = resources.GetString("FlexSplit3.ColumnInfo")
        Me.FlexSplit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlexSplit3.ExtendLastCol = True
        Me.FlexSplit3.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FlexSplit3.Font = New System.Drawing.Font("Lucida Sans Typewriter", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FlexSplit3.ForeColor = System.Drawing.Color.Black
        Me.FlexSplit3.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.FlexSplit3.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FlexSplit3.Location = New System.Drawing.Point(0, 25)
        Me.FlexSplit3.Name = "FlexSplit3"
        Me.FlexSplit3.Rows.Count = 1
        Me.FlexSplit3.Rows.DefaultSize = 22
        Me.FlexSplit3.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.ShowScrollTips Or C1.Win.C1FlexGrid.ScrollFlags.ScrollByRowColumn Or C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.FlexSplit3.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FlexSplit3.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.FocusCell
        Me.FlexSplit3.ShowCursor = True
        Me.FlexSplit3.ShowSortPosition = C1.Win.C1FlexGrid.ShowSortPositionEnum.None
        Me.FlexSplit3.ShowThemedHeaders = C1.Win.C1FlexGrid.ShowThemedHeadersEnum.Columns
        Me.FlexSplit3.Size = New System.Drawing.Size(364, 557)
        Me.FlexSplit3.StyleInfo = resources.GetString("FlexSplit3.StyleInfo")
        Me.FlexSplit3.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.FlexSplit3.TabIndex = 217
        Me.FlexSplit3.TabStop = False
        Me.FlexSplit3.Tree.LineColor = System.Drawing.Color.Transparent
        Me.FlexSplit3.Tree.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.FlexSplit3.Tree.Style = C1.Win.C1FlexGrid.TreeStyleFlags.None
        Me.FlexSplit3.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel2.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel2.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel2.ForeColor = System.Drawing.Color.Black
        Me.MetroLabel2.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(364, 25)
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel2.TabIndex = 209
        Me.MetroLabel2.Text = "Check #3"
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel2.UseStyleColors = True
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.FlexSplit4)
        Me.PanelEx4.Controls.Add(Me.MetroLabel4)
        Me.PanelEx4.Controls.Add(Me.Panel18)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Location = New System.Drawing.Point(1113, 3)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(364, 693)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 214
        '
        'FlexSplit4
        '
        Me.FlexSplit4.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FlexSplit4.AllowEditing = False
        Me.FlexSplit4.BackColor = System.Drawing.Color.Transparent
        Me.FlexSplit4.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.FlexSplit4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FlexSplit4.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.FlexSplit4.ColumnInfo = resources.GetString("FlexSplit4.ColumnInfo")
        Me.FlexSplit4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlexSplit4.ExtendLastCol = True
        Me.FlexSplit4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FlexSplit4.Font = New System.Drawing.Font("Lucida Sans Typewriter", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FlexSplit4.ForeColor = System.Drawing.Color.Black
        Me.FlexSplit4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.FlexSplit4.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FlexSplit4.Location = New System.Drawing.Point(0, 25)
        Me.FlexSplit4.Name = "FlexSplit4"
        Me.FlexSplit4.Rows.Count = 1
        Me.FlexSplit4.Rows.DefaultSize = 22
        Me.FlexSplit4.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.ShowScrollTips Or C1.Win.C1FlexGrid.ScrollFlags.ScrollByRowColumn Or C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.FlexSplit4.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FlexSplit4.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.FocusCell
        Me.FlexSplit4.ShowCursor = True
        Me.FlexSplit4.ShowSortPosition = C1.Win.C1FlexGrid.ShowSortPositionEnum.None
        Me.FlexSplit4.ShowThemedHeaders = C1.Win.C1FlexGrid.ShowThemedHeadersEnum.Columns
        Me.FlexSplit4.Size = New System.Drawing.Size(364, 557)
        Me.FlexSplit4.StyleInfo = resources.GetString("FlexSplit4.StyleInfo")
        Me.FlexSplit4.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.FlexSplit4.TabIndex = 218
        Me.FlexSplit4.TabStop = False
        Me.FlexSplit4.Tree.LineColor = System.Drawing.Color.Transparent
        Me.FlexSplit4.Tree.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.FlexSplit4.Tree.Style = C1.Win.C1FlexGrid.TreeStyleFlags.None
        Me.FlexSplit4.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'MetroLabel4
        '
        Me.MetroLabel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel4.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel4.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel4.ForeColor = System.Drawing.Color.Black
        Me.MetroLabel4.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel4.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(364, 25)
        Me.MetroLabel4.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel4.TabIndex = 209
        Me.MetroLabel4.Text = "Check #4"
        Me.MetroLabel4.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel4.UseStyleColors = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel12.Controls.Add(Me.UserControl12)
        Me.Panel12.Controls.Add(Me.Label8)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel12, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel12.ForeColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1476, 93)
        Me.Panel12.TabIndex = 10
        '
        'UserControl12
        '
        Me.UserControl12.BackColor = System.Drawing.Color.Transparent
        Me.UserControl12.BackgroundImage = CType(resources.GetObject("UserControl12.BackgroundImage"), System.Drawing.Image)
        Me.UserControl12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl12.ForeColor = System.Drawing.Color.Black
        Me.UserControl12.Location = New System.Drawing.Point(17, 23)
        Me.UserControl12.Name = "UserControl12"
        Me.UserControl12.Size = New System.Drawing.Size(45, 45)
        Me.UserControl12.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label8, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(68, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(186, 46)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Split Check"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel7.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.Panel7.Controls.Add(Me.C1FlexGrid1)
        Me.Panel7.Controls.Add(Me.RadialMenu2)
        Me.Panel7.Controls.Add(Me.flexGridInvoice)
        Me.Panel7.Controls.Add(Me.Panel5)
        Me.Panel7.Controls.Add(Me.Panel2)
        Me.Panel7.Controls.Add(Me.panel1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.ForeColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(474, 846)
        Me.Panel7.TabIndex = 33
        '
        'flexGridInvoice
        '
        Me.flexGridInvoice.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.flexGridInvoice.AllowEditing = False
        Me.flexGridInvoice.BackColor = System.Drawing.Color.Transparent
        Me.flexGridInvoice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.flexGridInvoice.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.flexGridInvoice.ColumnInfo = resources.GetString("flexGridInvoice.ColumnInfo")
        Me.flexGridInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flexGridInvoice.ExtendLastCol = True
        Me.flexGridInvoice.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.flexGridInvoice.Font = New System.Drawing.Font("Lucida Sans Typewriter", 9.75!, System.Drawing.FontStyle.Bold)
        Me.flexGridInvoice.ForeColor = System.Drawing.Color.Black
        Me.flexGridInvoice.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.flexGridInvoice.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.flexGridInvoice.Location = New System.Drawing.Point(0, 232)
        Me.flexGridInvoice.Name = "flexGridInvoice"
        Me.flexGridInvoice.Rows.Count = 1
        Me.flexGridInvoice.Rows.DefaultSize = 22
        Me.flexGridInvoice.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.ShowScrollTips Or C1.Win.C1FlexGrid.ScrollFlags.ScrollByRowColumn Or C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.flexGridInvoice.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.flexGridInvoice.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.FocusCell
        Me.flexGridInvoice.ShowCursor = True
        Me.flexGridInvoice.ShowSortPosition = C1.Win.C1FlexGrid.ShowSortPositionEnum.None
        Me.flexGridInvoice.ShowThemedHeaders = C1.Win.C1FlexGrid.ShowThemedHeadersEnum.Columns
        Me.flexGridInvoice.Size = New System.Drawing.Size(474, 372)
        Me.flexGridInvoice.StyleInfo = resources.GetString("flexGridInvoice.StyleInfo")
        Me.flexGridInvoice.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.flexGridInvoice.TabIndex = 35
        Me.flexGridInvoice.TabStop = False
        Me.flexGridInvoice.Tree.LineColor = System.Drawing.Color.Transparent
        Me.flexGridInvoice.Tree.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.flexGridInvoice.Tree.Style = C1.Win.C1FlexGrid.TreeStyleFlags.None
        Me.flexGridInvoice.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'C1DockingTab3
        '
        Me.C1DockingTab3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab3.Controls.Add(Me.C1DockingTabMain)
        Me.C1DockingTab3.Controls.Add(Me.C1DockingTabMenu)
        Me.C1DockingTab3.Controls.Add(Me.C1DockingTabSplitCheck)
        Me.C1DockingTab3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab3.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTab3.Location = New System.Drawing.Point(0, 1)
        Me.C1DockingTab3.Name = "C1DockingTab3"
        Me.C1DockingTab3.Size = New System.Drawing.Size(1476, 870)
        Me.C1DockingTab3.TabIndex = 37
        Me.C1DockingTab3.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'C1DockingTabMain
        '
        Me.C1DockingTabMain.Controls.Add(Me.Panel10)
        Me.C1DockingTabMain.Controls.Add(Me.Panel7)
        Me.C1DockingTabMain.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTabMain.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabMain.Name = "C1DockingTabMain"
        Me.C1DockingTabMain.Size = New System.Drawing.Size(1476, 846)
        Me.C1DockingTabMain.TabIndex = 0
        Me.C1DockingTabMain.Text = "Main"
        '
        'C1DockingTabMenu
        '
        Me.C1DockingTabMenu.BackColor = System.Drawing.Color.White
        Me.C1DockingTabMenu.Controls.Add(Me.TileControl1)
        Me.C1DockingTabMenu.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTabMenu.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabMenu.Name = "C1DockingTabMenu"
        Me.C1DockingTabMenu.Size = New System.Drawing.Size(1476, 846)
        Me.C1DockingTabMenu.TabIndex = 1
        Me.C1DockingTabMenu.Text = "Menu"
        '
        'TileControl1
        '
        Me.TileControl1.AllowDrag = False
        Me.TileControl1.AllowGroupHighlighting = True
        Me.TileControl1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileControl1.AllowItemHover = True
        Me.TileControl1.AppearanceGroupText.ForeColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceGroupText.Options.UseForeColor = True
        Me.TileControl1.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.Gray
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Selected.BorderColor = System.Drawing.Color.Black
        Me.TileControl1.AppearanceItem.Selected.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Selected.Options.UseBorderColor = True
        Me.TileControl1.AppearanceText.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceText.ForeColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceText.Options.UseFont = True
        Me.TileControl1.AppearanceText.Options.UseForeColor = True
        Me.TileControl1.BackColor = System.Drawing.Color.Transparent
        Me.TileControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.Groups.Add(Me.TileGroup2)
        Me.TileControl1.Groups.Add(Me.TileGroup3)
        Me.TileControl1.Groups.Add(Me.TileGroup4)
        Me.TileControl1.Location = New System.Drawing.Point(0, 0)
        Me.TileControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TileControl1.MaxId = 52
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileControl1.ShowGroupText = True
        Me.TileControl1.ShowText = True
        Me.TileControl1.Size = New System.Drawing.Size(1476, 846)
        Me.TileControl1.TabIndex = 5
        Me.TileControl1.Text = "POS Main Menu"
        '
        'TileGroup2
        '
        Me.TileGroup2.Items.Add(Me.cmdNoSale)
        Me.TileGroup2.Items.Add(Me.cmdPrintLastInv)
        Me.TileGroup2.Items.Add(Me.cmdTimeClock)
        Me.TileGroup2.Items.Add(Me.cmdElectronicJournal)
        Me.TileGroup2.Items.Add(Me.cmdSearchforInv)
        Me.TileGroup2.Items.Add(Me.cmdSplitCheck)
        Me.TileGroup2.Items.Add(Me.TileOnlineOrder)
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = "POS Items"
        '
        'cmdNoSale
        '
        Me.cmdNoSale.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdNoSale.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdNoSale.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdNoSale.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement1.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement1.Text = "<size=15> Open Drawer</size>"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdNoSale.Elements.Add(TileItemElement1)
        Me.cmdNoSale.Id = 2
        Me.cmdNoSale.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdNoSale.Name = "cmdNoSale"
        '
        'cmdPrintLastInv
        '
        Me.cmdPrintLastInv.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdPrintLastInv.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdPrintLastInv.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdPrintLastInv.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement2.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement2.Text = "<size=15> Print Last Invoice"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdPrintLastInv.Elements.Add(TileItemElement2)
        Me.cmdPrintLastInv.Id = 4
        Me.cmdPrintLastInv.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdPrintLastInv.Name = "cmdPrintLastInv"
        '
        'cmdTimeClock
        '
        Me.cmdTimeClock.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdTimeClock.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdTimeClock.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdTimeClock.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement3.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement3.Text = "<size=15>Time Clock"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdTimeClock.Elements.Add(TileItemElement3)
        Me.cmdTimeClock.Id = 32
        Me.cmdTimeClock.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdTimeClock.Name = "cmdTimeClock"
        '
        'cmdElectronicJournal
        '
        Me.cmdElectronicJournal.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdElectronicJournal.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdElectronicJournal.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdElectronicJournal.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement4.Text = "<size=15>Electronic Journal"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdElectronicJournal.Elements.Add(TileItemElement4)
        Me.cmdElectronicJournal.Id = 43
        Me.cmdElectronicJournal.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdElectronicJournal.Name = "cmdElectronicJournal"
        '
        'cmdSearchforInv
        '
        Me.cmdSearchforInv.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdSearchforInv.AppearanceItem.Hovered.Options.UseBackColor = True
        TileItemElement5.Text = "<size=15>Search for Invoice"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdSearchforInv.Elements.Add(TileItemElement5)
        Me.cmdSearchforInv.Id = 48
        Me.cmdSearchforInv.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdSearchforInv.Name = "cmdSearchforInv"
        '
        'cmdSplitCheck
        '
        TileItemElement6.Text = "<size=15> Split Check</size>"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdSplitCheck.Elements.Add(TileItemElement6)
        Me.cmdSplitCheck.Id = 49
        Me.cmdSplitCheck.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdSplitCheck.Name = "cmdSplitCheck"
        '
        'TileOnlineOrder
        '
        TileItemElement7.Text = "<size=15>Online Order</size>"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileOnlineOrder.Elements.Add(TileItemElement7)
        Me.TileOnlineOrder.Id = 51
        Me.TileOnlineOrder.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileOnlineOrder.Name = "TileOnlineOrder"
        '
        'TileGroup3
        '
        Me.TileGroup3.Items.Add(Me.cmdShiftReport)
        Me.TileGroup3.Items.Add(Me.cmdCloseDay)
        Me.TileGroup3.Items.Add(Me.cmdFinancials)
        Me.TileGroup3.Items.Add(Me.cmdWorkOrder)
        Me.TileGroup3.Items.Add(Me.cmdBalance)
        Me.TileGroup3.Name = "TileGroup3"
        Me.TileGroup3.Text = "Financials"
        '
        'cmdShiftReport
        '
        Me.cmdShiftReport.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdShiftReport.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdShiftReport.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdShiftReport.AppearanceItem.Normal.Options.UseBackColor = True

    End Sub

End Class
End Namespace
