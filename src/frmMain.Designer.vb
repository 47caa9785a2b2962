<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ColorDlg = New System.Windows.Forms.ColorDialog
        Me.grpRGB = New System.Windows.Forms.GroupBox
        Me.nudAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.nudBlue = New System.Windows.Forms.NumericUpDown
        Me.nudGreen = New System.Windows.Forms.NumericUpDown
        Me.nudRed = New System.Windows.Forms.NumericUpDown
        Me.nudARGB = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.nudRGB = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblValue = New System.Windows.Forms.Label
        Me.radHex = New System.Windows.Forms.RadioButton
        Me.radDec = New System.Windows.Forms.RadioButton
        Me.btnColor = New System.Windows.Forms.Button
        Me.btnFocusKiller = New System.Windows.Forms.Button
        Me.grpYCbCr = New System.Windows.Forms.GroupBox
        Me.grpYCbCrSettings = New System.Windows.Forms.GroupBox
        Me.nudFootRoom = New System.Windows.Forms.NumericUpDown
        Me.nudOffset = New System.Windows.Forms.NumericUpDown
        Me.nudPrecision = New System.Windows.Forms.NumericUpDown
        Me.nudHeadRoom = New System.Windows.Forms.NumericUpDown
        Me.nudKr = New System.Windows.Forms.NumericUpDown
        Me.nudKb = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.nudChromaCr = New System.Windows.Forms.NumericUpDown
        Me.nudChromaCb = New System.Windows.Forms.NumericUpDown
        Me.nudLuma = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.grpView = New System.Windows.Forms.GroupBox
        Me.chkImport = New System.Windows.Forms.CheckBox
        Me.btnInfo = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.grpRGB.SuspendLayout()
        CType(Me.nudAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudARGB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRGB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpYCbCr.SuspendLayout()
        Me.grpYCbCrSettings.SuspendLayout()
        CType(Me.nudFootRoom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPrecision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHeadRoom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudKr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudKb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudChromaCr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudChromaCb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLuma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpView.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColorDlg
        '
        Me.ColorDlg.FullOpen = True
        '
        'grpRGB
        '
        Me.grpRGB.Controls.Add(Me.nudAlpha)
        Me.grpRGB.Controls.Add(Me.Label5)
        Me.grpRGB.Controls.Add(Me.nudBlue)
        Me.grpRGB.Controls.Add(Me.nudGreen)
        Me.grpRGB.Controls.Add(Me.nudRed)
        Me.grpRGB.Controls.Add(Me.nudARGB)
        Me.grpRGB.Controls.Add(Me.Label4)
        Me.grpRGB.Controls.Add(Me.nudRGB)
        Me.grpRGB.Controls.Add(Me.Label3)
        Me.grpRGB.Controls.Add(Me.Label2)
        Me.grpRGB.Controls.Add(Me.Label1)
        Me.grpRGB.Controls.Add(Me.lblValue)
        Me.grpRGB.Location = New System.Drawing.Point(12, 123)
        Me.grpRGB.Name = "grpRGB"
        Me.grpRGB.Size = New System.Drawing.Size(140, 182)
        Me.grpRGB.TabIndex = 1
        Me.grpRGB.TabStop = False
        Me.grpRGB.Text = "RGB"
        '
        'nudAlpha
        '
        Me.nudAlpha.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudAlpha.Location = New System.Drawing.Point(92, 75)
        Me.nudAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAlpha.Name = "nudAlpha"
        Me.nudAlpha.Size = New System.Drawing.Size(42, 20)
        Me.nudAlpha.TabIndex = 9
        Me.nudAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudAlpha.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Alpha:"
        '
        'nudBlue
        '
        Me.nudBlue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudBlue.Location = New System.Drawing.Point(92, 153)
        Me.nudBlue.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudBlue.Name = "nudBlue"
        Me.nudBlue.Size = New System.Drawing.Size(42, 20)
        Me.nudBlue.TabIndex = 7
        Me.nudBlue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudBlue.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'nudGreen
        '
        Me.nudGreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudGreen.Location = New System.Drawing.Point(92, 127)
        Me.nudGreen.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudGreen.Name = "nudGreen"
        Me.nudGreen.Size = New System.Drawing.Size(42, 20)
        Me.nudGreen.TabIndex = 6
        Me.nudGreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudGreen.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'nudRed
        '
        Me.nudRed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudRed.Location = New System.Drawing.Point(92, 101)
        Me.nudRed.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudRed.Name = "nudRed"
        Me.nudRed.Size = New System.Drawing.Size(42, 20)
        Me.nudRed.TabIndex = 5
        Me.nudRed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudRed.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'nudARGB
        '
        Me.nudARGB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudARGB.Location = New System.Drawing.Point(46, 45)
        Me.nudARGB.Maximum = New Decimal(New Integer() {0, 1, 0, 0})
        Me.nudARGB.Minimum = New Decimal(New Integer() {0, 1, 0, -2147483648})
        Me.nudARGB.Name = "nudARGB"
        Me.nudARGB.Size = New System.Drawing.Size(88, 20)
        Me.nudARGB.TabIndex = 4
        Me.nudARGB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudARGB.Value = New Decimal(New Integer() {42949672, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "ARGB:"
        '
        'nudRGB
        '
        Me.nudRGB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudRGB.Location = New System.Drawing.Point(61, 19)
        Me.nudRGB.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.nudRGB.Name = "nudRGB"
        Me.nudRGB.Size = New System.Drawing.Size(73, 20)
        Me.nudRGB.TabIndex = 2
        Me.nudRGB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudRGB.Value = New Decimal(New Integer() {16777215, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Blue:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Green:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Red:"
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.Location = New System.Drawing.Point(6, 21)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(33, 13)
        Me.lblValue.TabIndex = 0
        Me.lblValue.Text = "RGB:"
        '
        'radHex
        '
        Me.radHex.AutoSize = True
        Me.radHex.Location = New System.Drawing.Point(74, 19)
        Me.radHex.Name = "radHex"
        Me.radHex.Size = New System.Drawing.Size(86, 17)
        Me.radHex.TabIndex = 2
        Me.radHex.Text = "Hexadecimal"
        Me.radHex.UseVisualStyleBackColor = True
        '
        'radDec
        '
        Me.radDec.AutoSize = True
        Me.radDec.Checked = True
        Me.radDec.Location = New System.Drawing.Point(6, 19)
        Me.radDec.Name = "radDec"
        Me.radDec.Size = New System.Drawing.Size(63, 17)
        Me.radDec.TabIndex = 3
        Me.radDec.TabStop = True
        Me.radDec.Text = "Decimal"
        Me.radDec.UseVisualStyleBackColor = True
        '
        'btnColor
        '
        Me.btnColor.BackColor = System.Drawing.Color.Black
        Me.btnColor.Location = New System.Drawing.Point(12, 12)
        Me.btnColor.Name = "btnColor"
        Me.btnColor.Size = New System.Drawing.Size(308, 57)
        Me.btnColor.TabIndex = 0
        Me.btnColor.UseVisualStyleBackColor = False
        '
        'btnFocusKiller
        '
        Me.btnFocusKiller.Location = New System.Drawing.Point(12, 341)
        Me.btnFocusKiller.Name = "btnFocusKiller"
        Me.btnFocusKiller.Size = New System.Drawing.Size(76, 20)
        Me.btnFocusKiller.TabIndex = 4
        Me.btnFocusKiller.Text = "Refresh"
        Me.btnFocusKiller.UseVisualStyleBackColor = True
        Me.btnFocusKiller.Visible = False
        '
        'grpYCbCr
        '
        Me.grpYCbCr.Controls.Add(Me.grpYCbCrSettings)
        Me.grpYCbCr.Controls.Add(Me.nudChromaCr)
        Me.grpYCbCr.Controls.Add(Me.nudChromaCb)
        Me.grpYCbCr.Controls.Add(Me.nudLuma)
        Me.grpYCbCr.Controls.Add(Me.Label8)
        Me.grpYCbCr.Controls.Add(Me.Label9)
        Me.grpYCbCr.Controls.Add(Me.Label10)
        Me.grpYCbCr.Location = New System.Drawing.Point(158, 123)
        Me.grpYCbCr.Name = "grpYCbCr"
        Me.grpYCbCr.Size = New System.Drawing.Size(162, 269)
        Me.grpYCbCr.TabIndex = 5
        Me.grpYCbCr.TabStop = False
        Me.grpYCbCr.Text = "YCbCr"
        '
        'grpYCbCrSettings
        '
        Me.grpYCbCrSettings.Controls.Add(Me.Label13)
        Me.grpYCbCrSettings.Controls.Add(Me.nudFootRoom)
        Me.grpYCbCrSettings.Controls.Add(Me.nudOffset)
        Me.grpYCbCrSettings.Controls.Add(Me.nudPrecision)
        Me.grpYCbCrSettings.Controls.Add(Me.nudHeadRoom)
        Me.grpYCbCrSettings.Controls.Add(Me.nudKr)
        Me.grpYCbCrSettings.Controls.Add(Me.nudKb)
        Me.grpYCbCrSettings.Controls.Add(Me.Label14)
        Me.grpYCbCrSettings.Controls.Add(Me.Label12)
        Me.grpYCbCrSettings.Controls.Add(Me.Label11)
        Me.grpYCbCrSettings.Controls.Add(Me.Label7)
        Me.grpYCbCrSettings.Controls.Add(Me.Label6)
        Me.grpYCbCrSettings.Location = New System.Drawing.Point(6, 98)
        Me.grpYCbCrSettings.Name = "grpYCbCrSettings"
        Me.grpYCbCrSettings.Size = New System.Drawing.Size(150, 165)
        Me.grpYCbCrSettings.TabIndex = 8
        Me.grpYCbCrSettings.TabStop = False
        Me.grpYCbCrSettings.Text = "Settings"
        '
        'nudFootRoom
        '
        Me.nudFootRoom.Location = New System.Drawing.Point(11, 139)
        Me.nudFootRoom.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudFootRoom.Name = "nudFootRoom"
        Me.nudFootRoom.Size = New System.Drawing.Size(54, 20)
        Me.nudFootRoom.TabIndex = 13
        Me.nudFootRoom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudOffset
        '
        Me.nudOffset.Location = New System.Drawing.Point(87, 97)
        Me.nudOffset.Maximum = New Decimal(New Integer() {2048, 0, 0, 0})
        Me.nudOffset.Name = "nudOffset"
        Me.nudOffset.Size = New System.Drawing.Size(54, 20)
        Me.nudOffset.TabIndex = 12
        Me.nudOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudOffset.Value = New Decimal(New Integer() {128, 0, 0, 0})
        '
        'nudPrecision
        '
        Me.nudPrecision.Location = New System.Drawing.Point(87, 71)
        Me.nudPrecision.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudPrecision.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPrecision.Name = "nudPrecision"
        Me.nudPrecision.Size = New System.Drawing.Size(54, 20)
        Me.nudPrecision.TabIndex = 11
        Me.nudPrecision.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudPrecision.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'nudHeadRoom
        '
        Me.nudHeadRoom.Location = New System.Drawing.Point(87, 139)
        Me.nudHeadRoom.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudHeadRoom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudHeadRoom.Name = "nudHeadRoom"
        Me.nudHeadRoom.Size = New System.Drawing.Size(54, 20)
        Me.nudHeadRoom.TabIndex = 10
        Me.nudHeadRoom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudHeadRoom.Value = New Decimal(New Integer() {256, 0, 0, 0})
        '
        'nudKr
        '
        Me.nudKr.DecimalPlaces = 4
        Me.nudKr.Location = New System.Drawing.Point(87, 45)
        Me.nudKr.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudKr.Name = "nudKr"
        Me.nudKr.Size = New System.Drawing.Size(54, 20)
        Me.nudKr.TabIndex = 9
        Me.nudKr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKr.Value = New Decimal(New Integer() {299, 0, 0, 196608})
        '
        'nudKb
        '
        Me.nudKb.DecimalPlaces = 4
        Me.nudKb.Location = New System.Drawing.Point(87, 19)
        Me.nudKb.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudKb.Name = "nudKb"
        Me.nudKb.Size = New System.Drawing.Size(54, 20)
        Me.nudKb.TabIndex = 8
        Me.nudKb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKb.Value = New Decimal(New Integer() {114, 0, 0, 196608})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 123)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Value range:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Offset:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Precision(bits):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Kb:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Kr:"
        '
        'nudChromaCr
        '
        Me.nudChromaCr.Location = New System.Drawing.Point(93, 70)
        Me.nudChromaCr.Maximum = New Decimal(New Integer() {4096, 0, 0, 0})
        Me.nudChromaCr.Minimum = New Decimal(New Integer() {4096, 0, 0, -2147483648})
        Me.nudChromaCr.Name = "nudChromaCr"
        Me.nudChromaCr.Size = New System.Drawing.Size(54, 20)
        Me.nudChromaCr.TabIndex = 7
        Me.nudChromaCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudChromaCb
        '
        Me.nudChromaCb.Location = New System.Drawing.Point(93, 45)
        Me.nudChromaCb.Maximum = New Decimal(New Integer() {4096, 0, 0, 0})
        Me.nudChromaCb.Minimum = New Decimal(New Integer() {4096, 0, 0, -2147483648})
        Me.nudChromaCb.Name = "nudChromaCb"
        Me.nudChromaCb.Size = New System.Drawing.Size(54, 20)
        Me.nudChromaCb.TabIndex = 6
        Me.nudChromaCb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudLuma
        '
        Me.nudLuma.Location = New System.Drawing.Point(93, 19)
        Me.nudLuma.Maximum = New Decimal(New Integer() {4096, 0, 0, 0})
        Me.nudLuma.Minimum = New Decimal(New Integer() {4096, 0, 0, -2147483648})
        Me.nudLuma.Name = "nudLuma"
        Me.nudLuma.Size = New System.Drawing.Size(54, 20)
        Me.nudLuma.TabIndex = 5
        Me.nudLuma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Chroma (Cr):"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Chroma (Cb):"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Luma (Y):"
        '
        'grpView
        '
        Me.grpView.Controls.Add(Me.chkImport)
        Me.grpView.Controls.Add(Me.radDec)
        Me.grpView.Controls.Add(Me.radHex)
        Me.grpView.Location = New System.Drawing.Point(12, 75)
        Me.grpView.Name = "grpView"
        Me.grpView.Size = New System.Drawing.Size(308, 42)
        Me.grpView.TabIndex = 6
        Me.grpView.TabStop = False
        Me.grpView.Text = "View"
        '
        'chkImport
        '
        Me.chkImport.AutoSize = True
        Me.chkImport.Location = New System.Drawing.Point(212, 20)
        Me.chkImport.Name = "chkImport"
        Me.chkImport.Size = New System.Drawing.Size(87, 17)
        Me.chkImport.TabIndex = 4
        Me.chkImport.Text = "Image Import"
        Me.chkImport.UseVisualStyleBackColor = True
        '
        'btnInfo
        '
        Me.btnInfo.Location = New System.Drawing.Point(12, 367)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(63, 25)
        Me.btnInfo.TabIndex = 7
        Me.btnInfo.Text = "Info"
        Me.btnInfo.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(71, 141)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "-"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 404)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.grpView)
        Me.Controls.Add(Me.grpYCbCr)
        Me.Controls.Add(Me.btnFocusKiller)
        Me.Controls.Add(Me.btnColor)
        Me.Controls.Add(Me.grpRGB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RGBWorker"
        Me.grpRGB.ResumeLayout(False)
        Me.grpRGB.PerformLayout()
        CType(Me.nudAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudARGB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRGB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpYCbCr.ResumeLayout(False)
        Me.grpYCbCr.PerformLayout()
        Me.grpYCbCrSettings.ResumeLayout(False)
        Me.grpYCbCrSettings.PerformLayout()
        CType(Me.nudFootRoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPrecision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHeadRoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudKr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudKb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudChromaCr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudChromaCb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLuma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpView.ResumeLayout(False)
        Me.grpView.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColorDlg As System.Windows.Forms.ColorDialog
    Friend WithEvents grpRGB As System.Windows.Forms.GroupBox
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudRGB As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents radHex As System.Windows.Forms.RadioButton
    Friend WithEvents radDec As System.Windows.Forms.RadioButton
    Friend WithEvents nudBlue As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudGreen As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRed As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudARGB As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnColor As System.Windows.Forms.Button
    Friend WithEvents btnFocusKiller As System.Windows.Forms.Button
    Friend WithEvents grpYCbCr As System.Windows.Forms.GroupBox
    Friend WithEvents nudChromaCr As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudChromaCb As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLuma As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents grpView As System.Windows.Forms.GroupBox
    Friend WithEvents chkImport As System.Windows.Forms.CheckBox
    Friend WithEvents btnInfo As System.Windows.Forms.Button
    Friend WithEvents grpYCbCrSettings As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents nudFootRoom As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPrecision As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudHeadRoom As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudKr As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudKb As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label

End Class
