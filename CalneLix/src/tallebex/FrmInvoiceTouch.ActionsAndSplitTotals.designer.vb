Namespace tallebex
Partial Class FrmInvoiceTouch
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInvoiceTouch))
        '
        'cmdDone
        '
        Me.cmdDone.Location = New System.Drawing.Point(3, 81)
        Me.cmdDone.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdDone.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdDone.Name = "cmdDone"
        Me.cmdDone.Size = New System.Drawing.Size(100, 39)
        Me.cmdDone.TabIndex = 108
        Me.cmdDone.Text = "Done"
        '
        'cmdGuest
        '
        Me.cmdGuest.Location = New System.Drawing.Point(3, 39)
        Me.cmdGuest.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdGuest.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdGuest.Name = "cmdGuest"
        Me.cmdGuest.Size = New System.Drawing.Size(100, 39)
        Me.cmdGuest.TabIndex = 107
        Me.cmdGuest.Text = "Guest# 1"
        '
        'C1Sizer3
        '
        Me.C1Sizer3.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.C1Sizer3.Controls.Add(Me.cmdNote)
        Me.C1Sizer3.Controls.Add(Me.cmdGiftCard)
        Me.C1Sizer3.Controls.Add(Me.cmdDiscount)
        Me.C1Sizer3.Controls.Add(Me.cmdCancel)
        Me.C1Sizer3.Controls.Add(Me.cmdMenu)
        Me.C1Sizer3.Controls.Add(Me.cmdTender)
        Me.C1Sizer3.Controls.Add(Me.cmdHold)
        Me.C1Sizer3.Controls.Add(Me.cmdRecall)
        Me.C1Sizer3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.C1Sizer3.ForeColor = System.Drawing.Color.Black
        Me.C1Sizer3.GridDefinition = "87.8787878787879:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "98.3122362869198:False:False;"
        Me.C1Sizer3.Location = New System.Drawing.Point(0, 176)
        Me.C1Sizer3.Name = "C1Sizer3"
        Me.C1Sizer3.Size = New System.Drawing.Size(474, 66)
        Me.C1Sizer3.TabIndex = 98
        Me.C1Sizer3.Text = "C1Sizer3"
        '
        'cmdNote
        '
        Me.cmdNote.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdNote.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdNote.Image = CType(resources.GetObject("cmdNote.Image"), System.Drawing.Image)
        Me.cmdNote.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdNote.Location = New System.Drawing.Point(405, 4)
        Me.cmdNote.Name = "cmdNote"
        Me.cmdNote.Size = New System.Drawing.Size(59, 58)
        Me.cmdNote.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdNote.TabIndex = 20
        Me.cmdNote.Text = "Note"
        Me.cmdNote.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        '
        'cmdGiftCard
        '
        Me.cmdGiftCard.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdGiftCard.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdGiftCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdGiftCard.Image = CType(resources.GetObject("cmdGiftCard.Image"), System.Drawing.Image)
        Me.cmdGiftCard.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdGiftCard.Location = New System.Drawing.Point(338, 3)
        Me.cmdGiftCard.Name = "cmdGiftCard"
        Me.cmdGiftCard.Size = New System.Drawing.Size(59, 58)
        Me.cmdGiftCard.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdGiftCard.TabIndex = 19
        Me.cmdGiftCard.Text = "Gift Card"
        Me.cmdGiftCard.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        '
        'cmdDiscount
        '
        Me.cmdDiscount.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDiscount.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdDiscount.Image = CType(resources.GetObject("cmdDiscount.Image"), System.Drawing.Image)
        Me.cmdDiscount.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdDiscount.Location = New System.Drawing.Point(271, 3)
        Me.cmdDiscount.Name = "cmdDiscount"
        Me.cmdDiscount.Size = New System.Drawing.Size(59, 58)
        Me.cmdDiscount.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdDiscount.TabIndex = 17
        Me.cmdDiscount.Text = "Discount F8"
        Me.cmdDiscount.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        '
        'cmdCancel
        '
        Me.cmdCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdCancel.Location = New System.Drawing.Point(137, 3)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(59, 58)
        Me.cmdCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdCancel.TabIndex = 13
        Me.cmdCancel.Text = "Cancel F5"
        Me.cmdCancel.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        '
        'cmdMenu
        '
        Me.cmdMenu.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdMenu.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdMenu.Image = CType(resources.GetObject("cmdMenu.Image"), System.Drawing.Image)
        Me.cmdMenu.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdMenu.Location = New System.Drawing.Point(70, 3)
        Me.cmdMenu.Name = "cmdMenu"
        Me.cmdMenu.Size = New System.Drawing.Size(59, 58)
        Me.cmdMenu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdMenu.TabIndex = 11
        Me.cmdMenu.Text = "Menu F2"
        Me.cmdMenu.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        '
        'cmdTender
        '
        Me.cmdTender.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdTender.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdTender.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdTender.Image = CType(resources.GetObject("cmdTender.Image"), System.Drawing.Image)
        Me.cmdTender.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdTender.Location = New System.Drawing.Point(3, 3)
        Me.cmdTender.Name = "cmdTender"
        Me.cmdTender.Size = New System.Drawing.Size(59, 58)
        Me.cmdTender.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdTender.TabIndex = 10
        Me.cmdTender.Text = "Tender F1"
        Me.cmdTender.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        '
        'cmdHold
        '
        Me.cmdHold.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdHold.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdHold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdHold.Image = CType(resources.GetObject("cmdHold.Image"), System.Drawing.Image)
        Me.cmdHold.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdHold.Location = New System.Drawing.Point(204, 4)
        Me.cmdHold.Name = "cmdHold"
        Me.cmdHold.Size = New System.Drawing.Size(59, 58)
        Me.cmdHold.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdHold.TabIndex = 15
        Me.cmdHold.Text = "Hold F7"
        Me.cmdHold.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        '
        'cmdRecall
        '
        Me.cmdRecall.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdRecall.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdRecall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdRecall.Image = CType(resources.GetObject("cmdRecall.Image"), System.Drawing.Image)
        Me.cmdRecall.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdRecall.Location = New System.Drawing.Point(204, 4)
        Me.cmdRecall.Name = "cmdRecall"
        Me.cmdRecall.Size = New System.Drawing.Size(59, 58)
        Me.cmdRecall.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdRecall.TabIndex = 16
        Me.cmdRecall.Text = "Recall F8"
        Me.cmdRecall.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.44533!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.ForeColor = System.Drawing.Color.Black
        Me.txtTotal.Location = New System.Drawing.Point(286, 116)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(182, 39)
        Me.txtTotal.TabIndex = 101
        Me.txtTotal.TabStop = False
        Me.txtTotal.Text = "0.00"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label9, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.542!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(250, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 16)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "TAX:"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.BackColor = System.Drawing.Color.Transparent
        Me.txtSubTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotal.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSubTotal.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtSubTotal.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtSubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSubTotal.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtSubTotal.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtSubTotal.Location = New System.Drawing.Point(313, 40)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.ReadOnly = True
        Me.txtSubTotal.Size = New System.Drawing.Size(155, 31)
        Me.txtSubTotal.TabIndex = 103
        Me.txtSubTotal.TabStop = False
        Me.txtSubTotal.Tag = Nothing
        Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSubTotal.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtSubTotal.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label13, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.542!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(232, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 16)
        Me.Label13.TabIndex = 102
        Me.Label13.Text = "TOTAL:"
        '
        'txtTax
        '
        Me.txtTax.BackColor = System.Drawing.Color.White
        Me.txtTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTax.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTax.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtTax.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtTax.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtTax.Location = New System.Drawing.Point(313, 74)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(155, 31)
        Me.txtTax.TabIndex = 16
        Me.txtTax.Tag = Nothing
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTax.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtTax.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'RadialMenu2
        '
        Me.RadialMenu2.BackColor = System.Drawing.Color.Transparent
        Me.RadialMenu2.Diameter = 200
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.RadialMenu2, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.RadialMenu2.ForeColor = System.Drawing.Color.Black
        Me.RadialMenu2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialRemoveItem, Me.RadialAdjustPrice, Me.RadialDiscount, Me.RadialClose, Me.RadialQty, Me.RadialModifier})
        Me.RadialMenu2.Location = New System.Drawing.Point(204, 383)
        Me.RadialMenu2.MaxItemPieAngle = 180
        Me.RadialMenu2.MaxItemRadialAngle = 180
        Me.RadialMenu2.Name = "RadialMenu2"
        Me.RadialMenu2.Size = New System.Drawing.Size(32, 32)
        Me.RadialMenu2.Symbol = Global.Microsoft.VisualBasic.ChrW(61530)
        Me.RadialMenu2.SymbolSize = 13.0!
        Me.RadialMenu2.TabIndex = 36
        Me.RadialMenu2.Text = "RadialMenu2"
        Me.RadialMenu2.Visible = False
        '
        'RadialRemoveItem
        '
        Me.RadialRemoveItem.Name = "RadialRemoveItem"
        Me.RadialRemoveItem.Symbol = Global.Microsoft.VisualBasic.ChrW(61527)
        Me.RadialRemoveItem.Text = "Remove"
        '
        'RadialAdjustPrice
        '
        Me.RadialAdjustPrice.Name = "RadialAdjustPrice"
        Me.RadialAdjustPrice.Symbol = Global.Microsoft.VisualBasic.ChrW(61781)
        Me.RadialAdjustPrice.Text = "Price"
        '
        'RadialDiscount
        '
        Me.RadialDiscount.Name = "RadialDiscount"
        Me.RadialDiscount.Symbol = Global.Microsoft.VisualBasic.ChrW(61483)
        Me.RadialDiscount.Text = "Discount"
        '
        'RadialClose
        '
        Me.RadialClose.Name = "RadialClose"
        Me.RadialClose.Symbol = Global.Microsoft.VisualBasic.ChrW(61453)
        Me.RadialClose.Text = "Close"
        '
        'RadialQty
        '
        Me.RadialQty.Name = "RadialQty"
        Me.RadialQty.Symbol = Global.Microsoft.VisualBasic.ChrW(61729)
        Me.RadialQty.Text = "QTY"
        '
        'RadialModifier
        '
        Me.RadialModifier.AutoCollapseOnClick = False
        Me.RadialModifier.Name = "RadialModifier"
        Me.RadialModifier.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadiaModifierPanel, Me.RadialPreModifier, Me.RadialNote})
        Me.RadialModifier.Symbol = Global.Microsoft.VisualBasic.ChrW(61450)
        Me.RadialModifier.Text = "Modifier"
        '
        'RadiaModifierPanel
        '
        Me.RadiaModifierPanel.Name = "RadiaModifierPanel"
        Me.RadiaModifierPanel.Symbol = Global.Microsoft.VisualBasic.ChrW(61450)
        Me.RadiaModifierPanel.Text = "Modifier Panel"
        '
        'RadialPreModifier
        '
        Me.RadialPreModifier.AutoCollapseOnClick = False
        Me.RadialPreModifier.Name = "RadialPreModifier"
        Me.RadialPreModifier.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialMod1, Me.RadialMod2, Me.RadialMod3, Me.RadialMod4, Me.RadialMod5, Me.RadialMod6})
        Me.RadialPreModifier.Symbol = Global.Microsoft.VisualBasic.ChrW(61500)
        Me.RadialPreModifier.Text = "Pre-Modifier"
        '
        'RadialMod1
        '
        Me.RadialMod1.Name = "RadialMod1"
        '
        'RadialMod2
        '
        Me.RadialMod2.Name = "RadialMod2"
        '
        'RadialMod3
        '
        Me.RadialMod3.Name = "RadialMod3"
        '
        'RadialMod4
        '
        Me.RadialMod4.Name = "RadialMod4"
        '
        'RadialMod5
        '
        Me.RadialMod5.Name = "RadialMod5"
        '
        'RadialMod6
        '
        Me.RadialMod6.Name = "RadialMod6"
        '
        'RadialNote
        '
        Me.RadialNote.Name = "RadialNote"
        Me.RadialNote.Symbol = Global.Microsoft.VisualBasic.ChrW(61508)
        Me.RadialNote.Text = "Item Note"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Controls.Add(Me.txtTotalSplit1)
        Me.Panel15.Controls.Add(Me.txtSubTotalSplit1)
        Me.Panel15.Controls.Add(Me.txtTaxSplit1)
        Me.Panel15.Controls.Add(Me.Label22)
        Me.Panel15.Controls.Add(Me.Label24)
        Me.Panel15.Controls.Add(Me.Panel19)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel15, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel15.ForeColor = System.Drawing.Color.Black
        Me.Panel15.Location = New System.Drawing.Point(0, 582)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(364, 111)
        Me.Panel15.TabIndex = 211
        '
        'txtTotalSplit1
        '
        Me.txtTotalSplit1.BackColor = System.Drawing.Color.White
        Me.txtTotalSplit1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalSplit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.44533!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSplit1.ForeColor = System.Drawing.Color.Black
        Me.txtTotalSplit1.Location = New System.Drawing.Point(179, 69)
        Me.txtTotalSplit1.Name = "txtTotalSplit1"
        Me.txtTotalSplit1.ReadOnly = True
        Me.txtTotalSplit1.Size = New System.Drawing.Size(182, 39)
        Me.txtTotalSplit1.TabIndex = 101
        Me.txtTotalSplit1.TabStop = False
        Me.txtTotalSplit1.Text = "0.00"
        Me.txtTotalSplit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubTotalSplit1
        '
        Me.txtSubTotalSplit1.BackColor = System.Drawing.Color.Transparent
        Me.txtSubTotalSplit1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalSplit1.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSubTotalSplit1.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtSubTotalSplit1.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtSubTotalSplit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSubTotalSplit1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtSubTotalSplit1.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtSubTotalSplit1.Location = New System.Drawing.Point(206, 7)
        Me.txtSubTotalSplit1.Name = "txtSubTotalSplit1"
        Me.txtSubTotalSplit1.ReadOnly = True
        Me.txtSubTotalSplit1.Size = New System.Drawing.Size(155, 31)
        Me.txtSubTotalSplit1.TabIndex = 103
        Me.txtSubTotalSplit1.TabStop = False
        Me.txtSubTotalSplit1.Tag = Nothing
        Me.txtSubTotalSplit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSubTotalSplit1.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtSubTotalSplit1.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'txtTaxSplit1
        '
        Me.txtTaxSplit1.BackColor = System.Drawing.Color.White
        Me.txtTaxSplit1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxSplit1.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTaxSplit1.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtTaxSplit1.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtTaxSplit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxSplit1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtTaxSplit1.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtTaxSplit1.Location = New System.Drawing.Point(206, 38)
        Me.txtTaxSplit1.Name = "txtTaxSplit1"
        Me.txtTaxSplit1.ReadOnly = True
        Me.txtTaxSplit1.Size = New System.Drawing.Size(155, 31)
        Me.txtTaxSplit1.TabIndex = 16
        Me.txtTaxSplit1.Tag = Nothing
        Me.txtTaxSplit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTaxSplit1.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtTaxSplit1.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label22, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(143, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 21)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "TAX:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label24, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(126, 82)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 21)
        Me.Label24.TabIndex = 102
        Me.Label24.Text = "TOTAL:"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.Controls.Add(Me.S1)
        Me.Panel19.Controls.Add(Me.Label33)
        Me.Panel19.Controls.Add(Me.Label34)
        Me.Panel19.Controls.Add(Me.Label35)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel19, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel19.ForeColor = System.Drawing.Color.Black
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(364, 111)
        Me.Panel19.TabIndex = 224
        '
        'S1
        '
        Me.S1.Controls.Add(Me.Switch1)
        Me.S1.Controls.Add(Me.MetroLabel5)
        Me.S1.Location = New System.Drawing.Point(3, 51)
        Me.S1.Name = "S1"
        Me.S1.Size = New System.Drawing.Size(98, 56)
        Me.S1.TabIndex = 232
        Me.S1.Visible = False
        '
        'Switch1
        '
        Me.Switch1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Switch1.Location = New System.Drawing.Point(0, 32)
        Me.Switch1.Name = "Switch1"
        Me.Switch1.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.Switch1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Switch1.Properties.OffText = "No"
        Me.Switch1.Properties.OnText = "Yes"
        Me.Switch1.Size = New System.Drawing.Size(98, 24)
        Me.Switch1.TabIndex = 232
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel5.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel5.ForeColor = System.Drawing.Color.Black
        Me.MetroLabel5.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel5.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel5.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel5.TabIndex = 231
        Me.MetroLabel5.Text = "Split Here"
        Me.MetroLabel5.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel5.UseStyleColors = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label33, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label33.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(92, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(94, 21)
        Me.Label33.TabIndex = 223
        Me.Label33.Text = "SUB TOTAL:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label34, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label34.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(143, 45)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 21)
        Me.Label34.TabIndex = 100
        Me.Label34.Text = "TAX:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label35, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label35.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(126, 82)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 21)
        Me.Label35.TabIndex = 102
        Me.Label35.Text = "TOTAL:"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Controls.Add(Me.S2)
        Me.Panel16.Controls.Add(Me.Label21)
        Me.Panel16.Controls.Add(Me.Label25)
        Me.Panel16.Controls.Add(Me.Label26)
        Me.Panel16.Controls.Add(Me.txtTotalSplit2)
        Me.Panel16.Controls.Add(Me.txtSubTotalSplit2)
        Me.Panel16.Controls.Add(Me.txtTaxSplit2)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel16, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel16.ForeColor = System.Drawing.Color.Black
        Me.Panel16.Location = New System.Drawing.Point(0, 582)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(364, 111)
        Me.Panel16.TabIndex = 211
        '
        'S2
        '
        Me.S2.Controls.Add(Me.Switch2)
        Me.S2.Controls.Add(Me.MetroLabel6)
        Me.S2.Location = New System.Drawing.Point(0, 55)
        Me.S2.Name = "S2"
        Me.S2.Size = New System.Drawing.Size(98, 56)
        Me.S2.TabIndex = 233
        Me.S2.Visible = False
        '
        'Switch2
        '
        Me.Switch2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Switch2.Location = New System.Drawing.Point(0, 32)
        Me.Switch2.Name = "Switch2"
        Me.Switch2.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.Switch2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Switch2.Properties.OffText = "No"
        Me.Switch2.Properties.OnText = "Yes"
        Me.Switch2.Size = New System.Drawing.Size(98, 24)
        Me.Switch2.TabIndex = 232
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel6.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel6.ForeColor = System.Drawing.Color.Black
        Me.MetroLabel6.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel6.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel6.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel6.TabIndex = 231
        Me.MetroLabel6.Text = "Split Here"
        Me.MetroLabel6.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel6.UseStyleColors = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label21, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(91, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 21)
        Me.Label21.TabIndex = 226
        Me.Label21.Text = "SUB TOTAL:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label25, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label25.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(142, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 21)
        Me.Label25.TabIndex = 224
        Me.Label25.Text = "TAX:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label26, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label26.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(125, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 21)
        Me.Label26.TabIndex = 225
        Me.Label26.Text = "TOTAL:"
        '
        'txtTotalSplit2
        '
        Me.txtTotalSplit2.BackColor = System.Drawing.Color.White
        Me.txtTotalSplit2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalSplit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.44533!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSplit2.ForeColor = System.Drawing.Color.Black
        Me.txtTotalSplit2.Location = New System.Drawing.Point(179, 68)
        Me.txtTotalSplit2.Name = "txtTotalSplit2"
        Me.txtTotalSplit2.ReadOnly = True
        Me.txtTotalSplit2.Size = New System.Drawing.Size(182, 39)
        Me.txtTotalSplit2.TabIndex = 101
        Me.txtTotalSplit2.TabStop = False
        Me.txtTotalSplit2.Text = "0.00"
        Me.txtTotalSplit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubTotalSplit2
        '
        Me.txtSubTotalSplit2.BackColor = System.Drawing.Color.Transparent
        Me.txtSubTotalSplit2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalSplit2.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSubTotalSplit2.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtSubTotalSplit2.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtSubTotalSplit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSubTotalSplit2.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtSubTotalSplit2.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtSubTotalSplit2.Location = New System.Drawing.Point(206, 7)
        Me.txtSubTotalSplit2.Name = "txtSubTotalSplit2"
        Me.txtSubTotalSplit2.ReadOnly = True
        Me.txtSubTotalSplit2.Size = New System.Drawing.Size(155, 31)
        Me.txtSubTotalSplit2.TabIndex = 103
        Me.txtSubTotalSplit2.TabStop = False
        Me.txtSubTotalSplit2.Tag = Nothing
        Me.txtSubTotalSplit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSubTotalSplit2.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtSubTotalSplit2.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'txtTaxSplit2
        '
        Me.txtTaxSplit2.BackColor = System.Drawing.Color.White
        Me.txtTaxSplit2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxSplit2.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTaxSplit2.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtTaxSplit2.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtTaxSplit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxSplit2.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtTaxSplit2.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtTaxSplit2.Location = New System.Drawing.Point(206, 38)
        Me.txtTaxSplit2.Name = "txtTaxSplit2"
        Me.txtTaxSplit2.ReadOnly = True
        Me.txtTaxSplit2.Size = New System.Drawing.Size(155, 31)
        Me.txtTaxSplit2.TabIndex = 16
        Me.txtTaxSplit2.Tag = Nothing
        Me.txtTaxSplit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTaxSplit2.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtTaxSplit2.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Controls.Add(Me.S3)
        Me.Panel17.Controls.Add(Me.Label27)
        Me.Panel17.Controls.Add(Me.Label28)
        Me.Panel17.Controls.Add(Me.Label29)
        Me.Panel17.Controls.Add(Me.txtTotalSplit3)
        Me.Panel17.Controls.Add(Me.txtSubTotalSplit3)
        Me.Panel17.Controls.Add(Me.txtTaxSplit3)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel17, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel17.ForeColor = System.Drawing.Color.Black
        Me.Panel17.Location = New System.Drawing.Point(0, 582)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(364, 111)
        Me.Panel17.TabIndex = 211
        '
        'S3
        '
        Me.S3.Controls.Add(Me.Switch3)
        Me.S3.Controls.Add(Me.MetroLabel7)
        Me.S3.Location = New System.Drawing.Point(0, 55)
        Me.S3.Name = "S3"
        Me.S3.Size = New System.Drawing.Size(98, 56)
        Me.S3.TabIndex = 234
        Me.S3.Visible = False
        '
        'Switch3
        '
        Me.Switch3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Switch3.Location = New System.Drawing.Point(0, 32)
        Me.Switch3.Name = "Switch3"
        Me.Switch3.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.Switch3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Switch3.Properties.OffText = "No"
        Me.Switch3.Properties.OnText = "Yes"
        Me.Switch3.Size = New System.Drawing.Size(98, 24)
        Me.Switch3.TabIndex = 232
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel7.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel7.ForeColor = System.Drawing.Color.Black
        Me.MetroLabel7.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel7.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel7.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel7.TabIndex = 231
        Me.MetroLabel7.Text = "Split Here"
        Me.MetroLabel7.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel7.UseStyleColors = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label27, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(79, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(94, 21)
        Me.Label27.TabIndex = 226
        Me.Label27.Text = "SUB TOTAL:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label28, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label28.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(130, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 21)
        Me.Label28.TabIndex = 224
        Me.Label28.Text = "TAX:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label29, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label29.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(113, 83)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 21)
        Me.Label29.TabIndex = 225
        Me.Label29.Text = "TOTAL:"
        '
        'txtTotalSplit3
        '
        Me.txtTotalSplit3.BackColor = System.Drawing.Color.White
        Me.txtTotalSplit3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalSplit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.44533!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSplit3.ForeColor = System.Drawing.Color.Black
        Me.txtTotalSplit3.Location = New System.Drawing.Point(179, 68)
        Me.txtTotalSplit3.Name = "txtTotalSplit3"
        Me.txtTotalSplit3.ReadOnly = True
        Me.txtTotalSplit3.Size = New System.Drawing.Size(182, 39)
        Me.txtTotalSplit3.TabIndex = 101
        Me.txtTotalSplit3.TabStop = False
        Me.txtTotalSplit3.Text = "0.00"
        Me.txtTotalSplit3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubTotalSplit3
        '
        Me.txtSubTotalSplit3.BackColor = System.Drawing.Color.Transparent
        Me.txtSubTotalSplit3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalSplit3.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSubTotalSplit3.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtSubTotalSplit3.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtSubTotalSplit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSubTotalSplit3.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtSubTotalSplit3.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtSubTotalSplit3.Location = New System.Drawing.Point(206, 7)
        Me.txtSubTotalSplit3.Name = "txtSubTotalSplit3"
        Me.txtSubTotalSplit3.ReadOnly = True
        Me.txtSubTotalSplit3.Size = New System.Drawing.Size(155, 31)
        Me.txtSubTotalSplit3.TabIndex = 103
        Me.txtSubTotalSplit3.TabStop = False
        Me.txtSubTotalSplit3.Tag = Nothing
        Me.txtSubTotalSplit3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSubTotalSplit3.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtSubTotalSplit3.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'txtTaxSplit3
        '
        Me.txtTaxSplit3.BackColor = System.Drawing.Color.White
        Me.txtTaxSplit3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxSplit3.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTaxSplit3.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtTaxSplit3.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtTaxSplit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxSplit3.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtTaxSplit3.ImagePadding = New System.Windows.Forms.Padding(0)
    End Sub

End Class
End Namespace
