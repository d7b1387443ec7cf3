<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX14 = New System.Windows.Forms.Label()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.txtTotalIn = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTotalDeb = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtRatio = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtOther_debt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtChild_sup = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtCredit = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtStudent = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtAuto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtWages = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBonus = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOther = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtChild = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.LabelX15)
        Me.GroupPanel1.Controls.Add(Me.LabelX14)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel4)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel2)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel3)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Location = New System.Drawing.Point(0, 0)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(316, 492)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 0
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        Me.LabelX14.Location = New System.Drawing.Point(9, 439)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(292, 41)
        Me.LabelX14.TabIndex = 9
        '
        'GroupPanel4
        '
        Me.GroupPanel4.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.LabelX11)
        Me.GroupPanel4.Controls.Add(Me.LabelX12)
        Me.GroupPanel4.Controls.Add(Me.LabelX13)
        Me.GroupPanel4.Controls.Add(Me.txtTotalIn)
        Me.GroupPanel4.Controls.Add(Me.txtTotalDeb)
        Me.GroupPanel4.Controls.Add(Me.txtRatio)
        Me.GroupPanel4.Location = New System.Drawing.Point(9, 328)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(292, 108)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 8
        Me.GroupPanel4.Text = "Summary"
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(19, 58)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(113, 23)
        Me.LabelX11.TabIndex = 11
        Me.LabelX11.Text = "Debt to Income Ratio"
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(19, 32)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(113, 23)
        Me.LabelX12.TabIndex = 10
        Me.LabelX12.Text = "Total Debt Payments"
        '
        'LabelX13
        '
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(19, 6)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(75, 23)
        Me.LabelX13.TabIndex = 9
        Me.LabelX13.Text = "Total Income"
        '
        'txtTotalIn
        '
        '
        '
        '
        Me.txtTotalIn.Border.Class = "TextBoxBorder"
        Me.txtTotalIn.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTotalIn.Location = New System.Drawing.Point(167, 6)
        Me.txtTotalIn.Name = "txtTotalIn"
        Me.txtTotalIn.ReadOnly = True
        Me.txtTotalIn.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalIn.TabIndex = 0
        Me.txtTotalIn.WatermarkText = "00.0"
        '
        'txtTotalDeb
        '
        '
        '
        '
        Me.txtTotalDeb.Border.Class = "TextBoxBorder"
        Me.txtTotalDeb.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTotalDeb.Location = New System.Drawing.Point(167, 32)
        Me.txtTotalDeb.Name = "txtTotalDeb"
        Me.txtTotalDeb.ReadOnly = True
        Me.txtTotalDeb.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalDeb.TabIndex = 1
        Me.txtTotalDeb.WatermarkText = "00.0"
        '
        'txtRatio
        '
        '
        '
        '
        Me.txtRatio.Border.Class = "TextBoxBorder"
        Me.txtRatio.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRatio.Location = New System.Drawing.Point(167, 58)
        Me.txtRatio.Name = "txtRatio"
        Me.txtRatio.ReadOnly = True
        Me.txtRatio.Size = New System.Drawing.Size(100, 20)
        Me.txtRatio.TabIndex = 2
        Me.txtRatio.WatermarkText = "00.0"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.LabelX10)
        Me.GroupPanel2.Controls.Add(Me.LabelX9)
        Me.GroupPanel2.Controls.Add(Me.LabelX8)
        Me.GroupPanel2.Controls.Add(Me.LabelX7)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.txtOther_debt)
        Me.GroupPanel2.Controls.Add(Me.txtChild_sup)
        Me.GroupPanel2.Controls.Add(Me.txtCredit)
        Me.GroupPanel2.Controls.Add(Me.txtStudent)
        Me.GroupPanel2.Controls.Add(Me.txtMort)
        Me.GroupPanel2.Controls.Add(Me.txtAuto)
        Me.GroupPanel2.Location = New System.Drawing.Point(9, 139)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(292, 186)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 6
        Me.GroupPanel2.Text = "Debt Payments"
        '
        'LabelX10
        '
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(19, 136)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(113, 23)
        Me.LabelX10.TabIndex = 11
        Me.LabelX10.Text = "Other Debt Payments"
        '
        'LabelX9
        '
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(19, 110)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(113, 23)
        Me.LabelX9.TabIndex = 10
        Me.LabelX9.Text = "Child Support/Alimony"
        '
        'LabelX8
        '
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(19, 84)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(75, 23)
        Me.LabelX8.TabIndex = 9
        Me.LabelX8.Text = "Mortgage"
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(19, 58)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(75, 23)
        Me.LabelX7.TabIndex = 8
        Me.LabelX7.Text = "Auto Loan"
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(19, 32)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(75, 23)
        Me.LabelX6.TabIndex = 7
        Me.LabelX6.Text = "Student Loans"
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(19, 6)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 6
        Me.LabelX5.Text = "Credit Cards"
        '
        'txtOther_debt
        '
        '
        '
        '
        Me.txtOther_debt.Border.Class = "TextBoxBorder"
        Me.txtOther_debt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOther_debt.Location = New System.Drawing.Point(167, 137)
        Me.txtOther_debt.Name = "txtOther_debt"
        Me.txtOther_debt.Size = New System.Drawing.Size(100, 20)
        Me.txtOther_debt.TabIndex = 5
        Me.txtOther_debt.WatermarkText = "00.0"
        '
        'txtChild_sup
        '
        '
        '
        '
        Me.txtChild_sup.Border.Class = "TextBoxBorder"
        Me.txtChild_sup.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtChild_sup.Location = New System.Drawing.Point(167, 111)
        Me.txtChild_sup.Name = "txtChild_sup"
        Me.txtChild_sup.Size = New System.Drawing.Size(100, 20)
        Me.txtChild_sup.TabIndex = 4
        Me.txtChild_sup.WatermarkText = "00.0"
        '
        'txtCredit
        '
        '
        '
        '
        Me.txtCredit.Border.Class = "TextBoxBorder"
        Me.txtCredit.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCredit.Location = New System.Drawing.Point(167, 7)
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.Size = New System.Drawing.Size(100, 20)
        Me.txtCredit.TabIndex = 0
        Me.txtCredit.WatermarkText = "00.0"
        '
        'txtStudent
        '
        '
        '
        '
        Me.txtStudent.Border.Class = "TextBoxBorder"
        Me.txtStudent.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtStudent.Location = New System.Drawing.Point(167, 33)
        Me.txtStudent.Name = "txtStudent"
        Me.txtStudent.Size = New System.Drawing.Size(100, 20)
        Me.txtStudent.TabIndex = 1
        Me.txtStudent.WatermarkText = "00.0"
        '
        'txtMort
        '
        '
        '
        '
        Me.txtMort.Border.Class = "TextBoxBorder"
        Me.txtMort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMort.Location = New System.Drawing.Point(167, 85)
        Me.txtMort.Name = "txtMort"
        Me.txtMort.Size = New System.Drawing.Size(100, 20)
        Me.txtMort.TabIndex = 3
        Me.txtMort.WatermarkText = "00.0"
        '
        'txtAuto
        '
        '
        '
        '
        Me.txtAuto.Border.Class = "TextBoxBorder"
        Me.txtAuto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAuto.Location = New System.Drawing.Point(167, 59)
        Me.txtAuto.Name = "txtAuto"
        Me.txtAuto.Size = New System.Drawing.Size(100, 20)
        Me.txtAuto.TabIndex = 2
        Me.txtAuto.WatermarkText = "00.0"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.LabelX4)
        Me.GroupPanel3.Controls.Add(Me.LabelX3)
        Me.GroupPanel3.Controls.Add(Me.LabelX2)
        Me.GroupPanel3.Controls.Add(Me.LabelX1)
        Me.GroupPanel3.Controls.Add(Me.txtWages)
        Me.GroupPanel3.Controls.Add(Me.txtBonus)
        Me.GroupPanel3.Controls.Add(Me.txtOther)
        Me.GroupPanel3.Controls.Add(Me.txtChild)
        Me.GroupPanel3.Location = New System.Drawing.Point(9, 3)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(292, 133)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 5
        Me.GroupPanel3.Text = "Monthly Income"
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(19, 84)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.TabIndex = 7
        Me.LabelX4.Text = "Other Income"
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(19, 58)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(113, 23)
        Me.LabelX3.TabIndex = 6
        Me.LabelX3.Text = "Child Support/Alimony"
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(19, 32)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 5
        Me.LabelX2.Text = "Bonuses/Overtime"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(19, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 23)
        Me.LabelX1.TabIndex = 4
        Me.LabelX1.Text = "Wages"
        '
        'txtWages
        '
        '
        '
        '
        Me.txtWages.Border.Class = "TextBoxBorder"
        Me.txtWages.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWages.Location = New System.Drawing.Point(167, 7)
        Me.txtWages.Name = "txtWages"
        Me.txtWages.Size = New System.Drawing.Size(100, 20)
        Me.txtWages.TabIndex = 0
        Me.txtWages.WatermarkText = "00.0"
        '
        'txtBonus
        '
        '
        '
        '
        Me.txtBonus.Border.Class = "TextBoxBorder"
        Me.txtBonus.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBonus.Location = New System.Drawing.Point(167, 33)
        Me.txtBonus.Name = "txtBonus"
        Me.txtBonus.Size = New System.Drawing.Size(100, 20)
        Me.txtBonus.TabIndex = 1
        Me.txtBonus.WatermarkText = "00.0"
        '
        'txtOther
        '
        '
        '
        '
        Me.txtOther.Border.Class = "TextBoxBorder"
        Me.txtOther.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOther.Location = New System.Drawing.Point(167, 85)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(100, 20)
        Me.txtOther.TabIndex = 3
        Me.txtOther.WatermarkText = "00.0"
        '
        'txtChild
        '
        '
        '
        '
        Me.txtChild.Border.Class = "TextBoxBorder"
        Me.txtChild.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtChild.Location = New System.Drawing.Point(167, 59)
        Me.txtChild.Name = "txtChild"
        Me.txtChild.Size = New System.Drawing.Size(100, 20)
        Me.txtChild.TabIndex = 2
        Me.txtChild.WatermarkText = "00.0"
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(60, 466)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(190, 23)
        Me.LabelX15.TabIndex = 10
        Me.LabelX15.Text = "Copy Write 2013 Northwind Advisors"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(316, 492)
        Me.Controls.Add(Me.GroupPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.Text = "Calculate Your Debt-to-Income Ratio"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtTotalIn As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtTotalDeb As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtRatio As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtOther_debt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtChild_sup As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtCredit As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtStudent As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtMort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtAuto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtWages As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtBonus As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtOther As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtChild As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX14 As System.Windows.Forms.Label
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX

End Class
