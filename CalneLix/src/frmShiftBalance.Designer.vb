<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShiftBalance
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
        Dim VirtualKeyboardColorTable1 As DevComponents.DotNetBar.Keyboard.VirtualKeyboardColorTable = New DevComponents.DotNetBar.Keyboard.VirtualKeyboardColorTable
        Dim FlatStyleRenderer1 As DevComponents.DotNetBar.Keyboard.FlatStyleRenderer = New DevComponents.DotNetBar.Keyboard.FlatStyleRenderer
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtQuar = New C1.Win.C1Input.C1NumericEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDime = New C1.Win.C1Input.C1NumericEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNick = New C1.Win.C1Input.C1NumericEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPen = New C1.Win.C1Input.C1NumericEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txt100 = New C1.Win.C1Input.C1NumericEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt50 = New C1.Win.C1Input.C1NumericEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt20 = New C1.Win.C1Input.C1NumericEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt10 = New C1.Win.C1Input.C1NumericEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt5 = New C1.Win.C1Input.C1NumericEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt1 = New C1.Win.C1Input.C1NumericEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.KeyboardControl1 = New DevComponents.DotNetBar.Keyboard.KeyboardControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.txtItem4 = New System.Windows.Forms.TextBox
        Me.txtItem4Description = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtItem3 = New System.Windows.Forms.TextBox
        Me.txtItem3Description = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtItem2 = New System.Windows.Forms.TextBox
        Me.txtItem2Description = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtItem1 = New System.Windows.Forms.TextBox
        Me.txtItem1Description = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmdClose = New C1.Win.C1Input.C1Button
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.txtReportTotal = New System.Windows.Forms.TextBox
        Me.txtTotalDue = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtQuar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txt100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label17)
        Me.GroupControl1.Controls.Add(Me.Label15)
        Me.GroupControl1.Controls.Add(Me.txtQuar)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.txtDime)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.txtNick)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.txtPen)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(296, 201)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Change"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semibold", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(6, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 20)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Type"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semibold", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(144, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 20)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Quantity"
        '
        'txtQuar
        '
        Me.txtQuar.AutoSize = False
        Me.txtQuar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuar.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtQuar.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtQuar.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtQuar.DataType = GetType(Integer)
        Me.txtQuar.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtQuar.Location = New System.Drawing.Point(148, 163)
        Me.txtQuar.Name = "txtQuar"
        Me.txtQuar.Size = New System.Drawing.Size(141, 34)
        Me.txtQuar.TabIndex = 7
        Me.txtQuar.Tag = Nothing
        Me.txtQuar.Value = 0
        Me.txtQuar.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txtQuar.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(5, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 30)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Quarters 25¢"
        '
        'txtDime
        '
        Me.txtDime.AutoSize = False
        Me.txtDime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDime.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtDime.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtDime.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtDime.DataType = GetType(Integer)
        Me.txtDime.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtDime.Location = New System.Drawing.Point(148, 123)
        Me.txtDime.Name = "txtDime"
        Me.txtDime.Size = New System.Drawing.Size(141, 34)
        Me.txtDime.TabIndex = 5
        Me.txtDime.Tag = Nothing
        Me.txtDime.Value = 0
        Me.txtDime.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txtDime.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(5, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 30)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Dimes 10¢"
        '
        'txtNick
        '
        Me.txtNick.AutoSize = False
        Me.txtNick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNick.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtNick.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtNick.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtNick.DataType = GetType(Integer)
        Me.txtNick.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtNick.Location = New System.Drawing.Point(148, 83)
        Me.txtNick.Name = "txtNick"
        Me.txtNick.Size = New System.Drawing.Size(141, 34)
        Me.txtNick.TabIndex = 3
        Me.txtNick.Tag = Nothing
        Me.txtNick.Value = 0
        Me.txtNick.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txtNick.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(5, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Nickles 5¢"
        '
        'txtPen
        '
        Me.txtPen.AutoSize = False
        Me.txtPen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPen.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtPen.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtPen.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtPen.DataType = GetType(Integer)
        Me.txtPen.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtPen.Location = New System.Drawing.Point(148, 43)
        Me.txtPen.Name = "txtPen"
        Me.txtPen.Size = New System.Drawing.Size(141, 34)
        Me.txtPen.TabIndex = 1
        Me.txtPen.Tag = Nothing
        Me.txtPen.Value = 0
        Me.txtPen.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txtPen.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(5, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pennies 1¢"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Label18)
        Me.GroupControl2.Controls.Add(Me.Label16)
        Me.GroupControl2.Controls.Add(Me.txt100)
        Me.GroupControl2.Controls.Add(Me.Label9)
        Me.GroupControl2.Controls.Add(Me.txt50)
        Me.GroupControl2.Controls.Add(Me.Label10)
        Me.GroupControl2.Controls.Add(Me.txt20)
        Me.GroupControl2.Controls.Add(Me.Label5)
        Me.GroupControl2.Controls.Add(Me.txt10)
        Me.GroupControl2.Controls.Add(Me.Label6)
        Me.GroupControl2.Controls.Add(Me.txt5)
        Me.GroupControl2.Controls.Add(Me.Label7)
        Me.GroupControl2.Controls.Add(Me.txt1)
        Me.GroupControl2.Controls.Add(Me.Label8)
        Me.GroupControl2.Location = New System.Drawing.Point(310, 6)
        Me.GroupControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(304, 308)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Denomination"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Semibold", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(8, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 20)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Type"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semibold", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(146, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 20)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Quantity"
        '
        'txt100
        '
        Me.txt100.AutoSize = False
        Me.txt100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt100.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt100.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt100.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt100.DataType = GetType(Integer)
        Me.txt100.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt100.Location = New System.Drawing.Point(149, 243)
        Me.txt100.Name = "txt100"
        Me.txt100.Size = New System.Drawing.Size(141, 34)
        Me.txt100.TabIndex = 19
        Me.txt100.Tag = Nothing
        Me.txt100.Value = 0
        Me.txt100.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txt100.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(6, 247)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(141, 25)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Hundreds $100"
        '
        'txt50
        '
        Me.txt50.AutoSize = False
        Me.txt50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt50.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt50.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt50.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt50.DataType = GetType(Integer)
        Me.txt50.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt50.Location = New System.Drawing.Point(149, 203)
        Me.txt50.Name = "txt50"
        Me.txt50.Size = New System.Drawing.Size(141, 34)
        Me.txt50.TabIndex = 17
        Me.txt50.Tag = Nothing
        Me.txt50.Value = 0
        Me.txt50.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txt50.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(6, 207)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 30)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Fifties $50"
        '
        'txt20
        '
        Me.txt20.AutoSize = False
        Me.txt20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt20.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt20.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt20.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt20.DataType = GetType(Integer)
        Me.txt20.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt20.Location = New System.Drawing.Point(150, 163)
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(141, 34)
        Me.txt20.TabIndex = 15
        Me.txt20.Tag = Nothing
        Me.txt20.Value = 0
        Me.txt20.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txt20.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(7, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 30)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Twenties $20"
        '
        'txt10
        '
        Me.txt10.AutoSize = False
        Me.txt10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt10.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt10.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt10.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt10.DataType = GetType(Integer)
        Me.txt10.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt10.Location = New System.Drawing.Point(150, 123)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(141, 34)
        Me.txt10.TabIndex = 13
        Me.txt10.Tag = Nothing
        Me.txt10.Value = 0
        Me.txt10.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txt10.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(7, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 30)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Tens $10"
        '
        'txt5
        '
        Me.txt5.AutoSize = False
        Me.txt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt5.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt5.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt5.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt5.DataType = GetType(Integer)
        Me.txt5.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt5.Location = New System.Drawing.Point(150, 83)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(141, 34)
        Me.txt5.TabIndex = 11
        Me.txt5.Tag = Nothing
        Me.txt5.Value = 0
        Me.txt5.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txt5.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(7, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 30)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Fives $5"
        '
        'txt1
        '
        Me.txt1.AutoSize = False
        Me.txt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt1.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt1.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt1.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txt1.DataType = GetType(Integer)
        Me.txt1.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt1.Location = New System.Drawing.Point(150, 43)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(141, 34)
        Me.txt1.TabIndex = 9
        Me.txt1.Tag = Nothing
        Me.txt1.Value = 0
        Me.txt1.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.txt1.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(7, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 30)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Dollars $1"
        '
        'KeyboardControl1
        '
        VirtualKeyboardColorTable1.BackgroundColor = System.Drawing.Color.Black
        VirtualKeyboardColorTable1.DarkKeysColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer))
        VirtualKeyboardColorTable1.DownKeysColor = System.Drawing.Color.White
        VirtualKeyboardColorTable1.DownTextColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        VirtualKeyboardColorTable1.KeysColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(55, Byte), Integer))
        VirtualKeyboardColorTable1.LightKeysColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(76, Byte), Integer))
        VirtualKeyboardColorTable1.PressedKeysColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(81, Byte), Integer))
        VirtualKeyboardColorTable1.TextColor = System.Drawing.Color.White
        VirtualKeyboardColorTable1.ToggleTextColor = System.Drawing.Color.Green
        VirtualKeyboardColorTable1.TopBarTextColor = System.Drawing.Color.White
        Me.KeyboardControl1.ColorTable = VirtualKeyboardColorTable1
        Me.KeyboardControl1.IsTopBarVisible = False
        Me.KeyboardControl1.Location = New System.Drawing.Point(8, 320)
        Me.KeyboardControl1.Name = "KeyboardControl1"
        FlatStyleRenderer1.ColorTable = VirtualKeyboardColorTable1
        FlatStyleRenderer1.ForceAntiAlias = False
        Me.KeyboardControl1.Renderer = FlatStyleRenderer1
        Me.KeyboardControl1.Size = New System.Drawing.Size(908, 281)
        Me.KeyboardControl1.TabIndex = 2
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.txtItem4)
        Me.GroupControl3.Controls.Add(Me.txtItem4Description)
        Me.GroupControl3.Controls.Add(Me.Label13)
        Me.GroupControl3.Controls.Add(Me.txtItem3)
        Me.GroupControl3.Controls.Add(Me.txtItem3Description)
        Me.GroupControl3.Controls.Add(Me.Label12)
        Me.GroupControl3.Controls.Add(Me.txtItem2)
        Me.GroupControl3.Controls.Add(Me.txtItem2Description)
        Me.GroupControl3.Controls.Add(Me.Label11)
        Me.GroupControl3.Controls.Add(Me.txtItem1)
        Me.GroupControl3.Controls.Add(Me.txtItem1Description)
        Me.GroupControl3.Controls.Add(Me.Label14)
        Me.GroupControl3.Location = New System.Drawing.Point(620, 6)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(296, 308)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "Bills - Mistakes"
        '
        'txtItem4
        '
        Me.txtItem4.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtItem4.Location = New System.Drawing.Point(156, 236)
        Me.txtItem4.Name = "txtItem4"
        Me.txtItem4.Size = New System.Drawing.Size(133, 35)
        Me.txtItem4.TabIndex = 26
        Me.txtItem4.Text = "0.00"
        Me.txtItem4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtItem4Description
        '
        Me.txtItem4Description.Font = New System.Drawing.Font("Segoe UI Semibold", 10.75!, System.Drawing.FontStyle.Bold)
        Me.txtItem4Description.Location = New System.Drawing.Point(10, 273)
        Me.txtItem4Description.Name = "txtItem4Description"
        Me.txtItem4Description.Size = New System.Drawing.Size(279, 27)
        Me.txtItem4Description.TabIndex = 27
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(5, 239)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 30)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Item 4"
        '
        'txtItem3
        '
        Me.txtItem3.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtItem3.Location = New System.Drawing.Point(156, 166)
        Me.txtItem3.Name = "txtItem3"
        Me.txtItem3.Size = New System.Drawing.Size(133, 35)
        Me.txtItem3.TabIndex = 24
        Me.txtItem3.Text = "0.00"
        Me.txtItem3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtItem3Description
        '
        Me.txtItem3Description.Font = New System.Drawing.Font("Segoe UI Semibold", 10.75!, System.Drawing.FontStyle.Bold)
        Me.txtItem3Description.Location = New System.Drawing.Point(10, 203)
        Me.txtItem3Description.Name = "txtItem3Description"
        Me.txtItem3Description.Size = New System.Drawing.Size(279, 27)
        Me.txtItem3Description.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(5, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 30)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Item 3"
        '
        'txtItem2
        '
        Me.txtItem2.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtItem2.Location = New System.Drawing.Point(156, 96)
        Me.txtItem2.Name = "txtItem2"
        Me.txtItem2.Size = New System.Drawing.Size(133, 35)
        Me.txtItem2.TabIndex = 22
        Me.txtItem2.Text = "0.00"
        Me.txtItem2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtItem2Description
        '
        Me.txtItem2Description.Font = New System.Drawing.Font("Segoe UI Semibold", 10.75!, System.Drawing.FontStyle.Bold)
        Me.txtItem2Description.Location = New System.Drawing.Point(10, 133)
        Me.txtItem2Description.Name = "txtItem2Description"
        Me.txtItem2Description.Size = New System.Drawing.Size(279, 27)
        Me.txtItem2Description.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(5, 99)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 30)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Item 2"
        '
        'txtItem1
        '
        Me.txtItem1.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtItem1.Location = New System.Drawing.Point(156, 24)
        Me.txtItem1.Name = "txtItem1"
        Me.txtItem1.Size = New System.Drawing.Size(133, 35)
        Me.txtItem1.TabIndex = 20
        Me.txtItem1.Text = "0.00"
        Me.txtItem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtItem1Description
        '
        Me.txtItem1Description.Font = New System.Drawing.Font("Segoe UI Semibold", 10.75!, System.Drawing.FontStyle.Bold)
        Me.txtItem1Description.Location = New System.Drawing.Point(10, 61)
        Me.txtItem1Description.Name = "txtItem1Description"
        Me.txtItem1Description.Size = New System.Drawing.Size(279, 27)
        Me.txtItem1Description.TabIndex = 21
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(5, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 30)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Item 1"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.Controls.Add(Me.cmdClose)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 618)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(928, 66)
        Me.Panel3.TabIndex = 25
        '
        'cmdClose
        '
        Me.cmdClose.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmdClose.Location = New System.Drawing.Point(8, 9)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(901, 51)
        Me.cmdClose.TabIndex = 18
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.txtReportTotal)
        Me.GroupControl4.Controls.Add(Me.txtTotalDue)
        Me.GroupControl4.Controls.Add(Me.Label23)
        Me.GroupControl4.Controls.Add(Me.Label24)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 209)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(296, 105)
        Me.GroupControl4.TabIndex = 10
        Me.GroupControl4.Text = "Total"
        '
        'txtReportTotal
        '
        Me.txtReportTotal.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtReportTotal.Location = New System.Drawing.Point(113, 67)
        Me.txtReportTotal.Name = "txtReportTotal"
        Me.txtReportTotal.ReadOnly = True
        Me.txtReportTotal.Size = New System.Drawing.Size(176, 35)
        Me.txtReportTotal.TabIndex = 27
        Me.txtReportTotal.Text = "0.00"
        Me.txtReportTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalDue
        '
        Me.txtTotalDue.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDue.Location = New System.Drawing.Point(113, 26)
        Me.txtTotalDue.Name = "txtTotalDue"
        Me.txtTotalDue.ReadOnly = True
        Me.txtTotalDue.Size = New System.Drawing.Size(176, 35)
        Me.txtTotalDue.TabIndex = 26
        Me.txtTotalDue.Text = "0.00"
        Me.txtTotalDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(5, 69)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(109, 30)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Shift Total"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(5, 29)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 30)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Total Due"
        '
        'frmShiftBalance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(928, 684)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.KeyboardControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "frmShiftBalance"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shift Balance"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtQuar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txt100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtQuar As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDime As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNick As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPen As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt100 As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt50 As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt20 As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt10 As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt5 As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt1 As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KeyboardControl1 As DevComponents.DotNetBar.Keyboard.KeyboardControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtItem4 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem4Description As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtItem3 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem3Description As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtItem2 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem2Description As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem1Description As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdClose As C1.Win.C1Input.C1Button
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtReportTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalDue As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
