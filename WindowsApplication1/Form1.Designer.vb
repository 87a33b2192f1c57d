Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdSave = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtJPGQuality = New System.Windows.Forms.TextBox
        Me.cboFormat = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Option5 = New System.Windows.Forms.RadioButton
        Me.Option4 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.cmdBrowse = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdZoomByHeight = New System.Windows.Forms.Button
        Me.cmdZoomByWidth = New System.Windows.Forms.Button
        Me.cmdZoomToFit = New System.Windows.Forms.Button
        Me.cmdZoomOut = New System.Windows.Forms.Button
        Me.cmdZoomIn = New System.Windows.Forms.Button
        Me.TiffViewer1 = New AxTIFFVIEWERLib.AxTiffViewer
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdRotateByAngle = New System.Windows.Forms.Button
        Me.cmdVFlip = New System.Windows.Forms.Button
        Me.txtAngle = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdHFlip = New System.Windows.Forms.Button
        Me.cmdRotate270 = New System.Windows.Forms.Button
        Me.cmdRotate180 = New System.Windows.Forms.Button
        Me.cmdRotate90 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.cmdBlackWhite = New System.Windows.Forms.Button
        Me.cmdGrayScale = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.cmdResize = New System.Windows.Forms.Button
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.chkItalic = New System.Windows.Forms.CheckBox
        Me.chkBold = New System.Windows.Forms.CheckBox
        Me.cmdDrawRotateText = New System.Windows.Forms.Button
        Me.cmdDrawText = New System.Windows.Forms.Button
        Me.cmdTextColor = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDrawPosY = New System.Windows.Forms.TextBox
        Me.txtTextAngle = New System.Windows.Forms.TextBox
        Me.txtDrawPosX = New System.Windows.Forms.TextBox
        Me.txtFontSize = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPrinterName = New System.Windows.Forms.TextBox
        Me.txtServerName = New System.Windows.Forms.TextBox
        Me.cmdSelectPrinterBySize = New System.Windows.Forms.Button
        Me.cmdSelectPrinter = New System.Windows.Forms.Button
        Me.cmdDefaultPrinterBySize = New System.Windows.Forms.Button
        Me.cmdDefaultPrinter = New System.Windows.Forms.Button
        Me.cmdPrintBySize = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.cboAlign = New System.Windows.Forms.ComboBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.chkShowBorder = New System.Windows.Forms.CheckBox
        Me.cmdBorderColor = New System.Windows.Forms.Button
        Me.txtBorderWidth = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboBackStyle = New System.Windows.Forms.ComboBox
        Me.cmdBackColor = New System.Windows.Forms.Button
        Me.cmdForeColor = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtMousePosY = New System.Windows.Forms.TextBox
        Me.txtMousePosX = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtVResolution = New System.Windows.Forms.TextBox
        Me.txtHResolution = New System.Windows.Forms.TextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtPixelColor = New System.Windows.Forms.TextBox
        Me.txtB = New System.Windows.Forms.TextBox
        Me.txtG = New System.Windows.Forms.TextBox
        Me.txtR = New System.Windows.Forms.TextBox
        Me.cmdUndo = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.chkSelectionMode = New System.Windows.Forms.CheckBox
        Me.chkMovementMode = New System.Windows.Forms.CheckBox
        Me.cmdOriginal = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TiffViewer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmdSave)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.cboFormat)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Text2)
        Me.GroupBox1.Controls.Add(Me.Text1)
        Me.GroupBox1.Controls.Add(Me.cmdBrowse)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 160)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Image File"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(8, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(211, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "JPEG Quality - use for JPEG format only."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(8, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(231, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "TIFF Compression - use for TIFF format only."
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Location = New System.Drawing.Point(352, 112)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(96, 30)
        Me.cmdSave.TabIndex = 13
        Me.cmdSave.Text = "SAVE"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtJPGQuality)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(360, 70)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(88, 40)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "JPG Quality"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(40, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "(0-100)"
        '
        'txtJPGQuality
        '
        Me.txtJPGQuality.Location = New System.Drawing.Point(8, 16)
        Me.txtJPGQuality.Name = "txtJPGQuality"
        Me.txtJPGQuality.Size = New System.Drawing.Size(32, 20)
        Me.txtJPGQuality.TabIndex = 5
        Me.txtJPGQuality.Text = "100"
        Me.txtJPGQuality.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboFormat
        '
        Me.cboFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormat.Location = New System.Drawing.Point(360, 40)
        Me.cboFormat.Name = "cboFormat"
        Me.cboFormat.Size = New System.Drawing.Size(88, 21)
        Me.cboFormat.TabIndex = 10
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Option5)
        Me.GroupBox2.Controls.Add(Me.Option4)
        Me.GroupBox2.Controls.Add(Me.Option3)
        Me.GroupBox2.Controls.Add(Me.Option2)
        Me.GroupBox2.Controls.Add(Me.Option1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(8, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(344, 40)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "TIFF Compression"
        '
        'Option5
        '
        Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.Location = New System.Drawing.Point(232, 16)
        Me.Option5.Name = "Option5"
        Me.Option5.Size = New System.Drawing.Size(104, 16)
        Me.Option5.TabIndex = 13
        Me.Option5.Text = "Uncompressed"
        '
        'Option4
        '
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(184, 16)
        Me.Option4.Name = "Option4"
        Me.Option4.Size = New System.Drawing.Size(48, 16)
        Me.Option4.TabIndex = 12
        Me.Option4.Text = "RLE"
        '
        'Option3
        '
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(120, 16)
        Me.Option3.Name = "Option3"
        Me.Option3.Size = New System.Drawing.Size(64, 16)
        Me.Option3.TabIndex = 11
        Me.Option3.Text = "CCITT4"
        '
        'Option2
        '
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(58, 16)
        Me.Option2.Name = "Option2"
        Me.Option2.Size = New System.Drawing.Size(62, 16)
        Me.Option2.TabIndex = 10
        Me.Option2.Text = "CCITT3"
        '
        'Option1
        '
        Me.Option1.Checked = True
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(8, 16)
        Me.Option1.Name = "Option1"
        Me.Option1.Size = New System.Drawing.Size(48, 16)
        Me.Option1.TabIndex = 9
        Me.Option1.TabStop = True
        Me.Option1.Text = "LZW"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Output:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Input:"
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(48, 40)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.Size = New System.Drawing.Size(304, 20)
        Me.Text2.TabIndex = 5
        Me.Text2.Text = ""
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(48, 16)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.Size = New System.Drawing.Size(304, 20)
        Me.Text1.TabIndex = 4
        Me.Text1.Text = ""
        '
        'cmdBrowse
        '
        Me.cmdBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowse.Location = New System.Drawing.Point(360, 13)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(88, 24)
        Me.cmdBrowse.TabIndex = 3
        Me.cmdBrowse.Text = "Browse..."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmdZoomByHeight)
        Me.GroupBox4.Controls.Add(Me.cmdZoomByWidth)
        Me.GroupBox4.Controls.Add(Me.cmdZoomToFit)
        Me.GroupBox4.Controls.Add(Me.cmdZoomOut)
        Me.GroupBox4.Controls.Add(Me.cmdZoomIn)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox4.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(456, 56)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Zoom"
        '
        'cmdZoomByHeight
        '
        Me.cmdZoomByHeight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomByHeight.Location = New System.Drawing.Point(352, 20)
        Me.cmdZoomByHeight.Name = "cmdZoomByHeight"
        Me.cmdZoomByHeight.Size = New System.Drawing.Size(88, 24)
        Me.cmdZoomByHeight.TabIndex = 4
        Me.cmdZoomByHeight.Text = "ZoomByHeight"
        '
        'cmdZoomByWidth
        '
        Me.cmdZoomByWidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomByWidth.Location = New System.Drawing.Point(256, 20)
        Me.cmdZoomByWidth.Name = "cmdZoomByWidth"
        Me.cmdZoomByWidth.Size = New System.Drawing.Size(88, 24)
        Me.cmdZoomByWidth.TabIndex = 3
        Me.cmdZoomByWidth.Text = "ZoomByWidth"
        '
        'cmdZoomToFit
        '
        Me.cmdZoomToFit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomToFit.Location = New System.Drawing.Point(160, 20)
        Me.cmdZoomToFit.Name = "cmdZoomToFit"
        Me.cmdZoomToFit.Size = New System.Drawing.Size(88, 24)
        Me.cmdZoomToFit.TabIndex = 2
        Me.cmdZoomToFit.Text = "Zoom To Fit"
        '
        'cmdZoomOut
        '
        Me.cmdZoomOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomOut.Location = New System.Drawing.Point(88, 20)
        Me.cmdZoomOut.Name = "cmdZoomOut"
        Me.cmdZoomOut.Size = New System.Drawing.Size(64, 24)
        Me.cmdZoomOut.TabIndex = 1
        Me.cmdZoomOut.Text = "Zoom Out"
        '
        'cmdZoomIn
        '
        Me.cmdZoomIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomIn.Location = New System.Drawing.Point(16, 20)
        Me.cmdZoomIn.Name = "cmdZoomIn"
        Me.cmdZoomIn.Size = New System.Drawing.Size(64, 24)
        Me.cmdZoomIn.TabIndex = 0
        Me.cmdZoomIn.Text = "Zoom In"
        '
        'TiffViewer1
        '
        Me.TiffViewer1.Location = New System.Drawing.Point(472, 8)
        Me.TiffViewer1.Name = "TiffViewer1"
        Me.TiffViewer1.OcxState = CType(resources.GetObject("TiffViewer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.TiffViewer1.Size = New System.Drawing.Size(480, 440)
        Me.TiffViewer1.TabIndex = 5
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdRotateByAngle)
        Me.GroupBox5.Controls.Add(Me.cmdVFlip)
        Me.GroupBox5.Controls.Add(Me.txtAngle)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.cmdHFlip)
        Me.GroupBox5.Controls.Add(Me.cmdRotate270)
        Me.GroupBox5.Controls.Add(Me.cmdRotate180)
        Me.GroupBox5.Controls.Add(Me.cmdRotate90)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox5.Location = New System.Drawing.Point(8, 224)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(456, 80)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Rotate and Flip"
        '
        'cmdRotateByAngle
        '
        Me.cmdRotateByAngle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotateByAngle.Location = New System.Drawing.Point(96, 49)
        Me.cmdRotateByAngle.Name = "cmdRotateByAngle"
        Me.cmdRotateByAngle.Size = New System.Drawing.Size(120, 24)
        Me.cmdRotateByAngle.TabIndex = 7
        Me.cmdRotateByAngle.Text = "Rotate By Angle"
        '
        'cmdVFlip
        '
        Me.cmdVFlip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVFlip.Location = New System.Drawing.Point(360, 22)
        Me.cmdVFlip.Name = "cmdVFlip"
        Me.cmdVFlip.Size = New System.Drawing.Size(80, 24)
        Me.cmdVFlip.TabIndex = 6
        Me.cmdVFlip.Text = "V-Flip"
        '
        'txtAngle
        '
        Me.txtAngle.Location = New System.Drawing.Point(48, 51)
        Me.txtAngle.Name = "txtAngle"
        Me.txtAngle.Size = New System.Drawing.Size(40, 20)
        Me.txtAngle.TabIndex = 5
        Me.txtAngle.Text = "45"
        Me.txtAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(16, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Angle"
        '
        'cmdHFlip
        '
        Me.cmdHFlip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHFlip.Location = New System.Drawing.Point(272, 22)
        Me.cmdHFlip.Name = "cmdHFlip"
        Me.cmdHFlip.Size = New System.Drawing.Size(80, 24)
        Me.cmdHFlip.TabIndex = 3
        Me.cmdHFlip.Text = "H-Flip"
        '
        'cmdRotate270
        '
        Me.cmdRotate270.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotate270.Location = New System.Drawing.Point(184, 22)
        Me.cmdRotate270.Name = "cmdRotate270"
        Me.cmdRotate270.Size = New System.Drawing.Size(80, 24)
        Me.cmdRotate270.TabIndex = 2
        Me.cmdRotate270.Text = "Rotate 270"
        '
        'cmdRotate180
        '
        Me.cmdRotate180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotate180.Location = New System.Drawing.Point(96, 22)
        Me.cmdRotate180.Name = "cmdRotate180"
        Me.cmdRotate180.Size = New System.Drawing.Size(80, 24)
        Me.cmdRotate180.TabIndex = 1
        Me.cmdRotate180.Text = "Rotate 180"
        '
        'cmdRotate90
        '
        Me.cmdRotate90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotate90.Location = New System.Drawing.Point(8, 22)
        Me.cmdRotate90.Name = "cmdRotate90"
        Me.cmdRotate90.Size = New System.Drawing.Size(80, 24)
        Me.cmdRotate90.TabIndex = 0
        Me.cmdRotate90.Text = "Rotate 90"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmdBlackWhite)
        Me.GroupBox7.Controls.Add(Me.cmdGrayScale)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox7.Location = New System.Drawing.Point(8, 304)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(216, 56)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Change Color"
        '
        'cmdBlackWhite
        '
        Me.cmdBlackWhite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBlackWhite.Location = New System.Drawing.Point(112, 22)
        Me.cmdBlackWhite.Name = "cmdBlackWhite"
        Me.cmdBlackWhite.Size = New System.Drawing.Size(96, 24)
        Me.cmdBlackWhite.TabIndex = 1
        Me.cmdBlackWhite.Text = "Black White"
        '
        'cmdGrayScale
        '
        Me.cmdGrayScale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGrayScale.Location = New System.Drawing.Point(8, 22)
        Me.cmdGrayScale.Name = "cmdGrayScale"
        Me.cmdGrayScale.Size = New System.Drawing.Size(96, 24)
        Me.cmdGrayScale.TabIndex = 0
        Me.cmdGrayScale.Text = "Gray Scale"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.cmdResize)
        Me.GroupBox8.Controls.Add(Me.txtHeight)
        Me.GroupBox8.Controls.Add(Me.txtWidth)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox8.Location = New System.Drawing.Point(232, 304)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(232, 56)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Resize"
        '
        'cmdResize
        '
        Me.cmdResize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdResize.Location = New System.Drawing.Point(160, 21)
        Me.cmdResize.Name = "cmdResize"
        Me.cmdResize.Size = New System.Drawing.Size(64, 24)
        Me.cmdResize.TabIndex = 9
        Me.cmdResize.Text = "Resize"
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(120, 24)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(32, 20)
        Me.txtHeight.TabIndex = 8
        Me.txtHeight.Text = ""
        Me.txtHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(40, 24)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(32, 20)
        Me.txtWidth.TabIndex = 7
        Me.txtWidth.Text = ""
        Me.txtWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(80, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Height"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Width"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.chkItalic)
        Me.GroupBox9.Controls.Add(Me.chkBold)
        Me.GroupBox9.Controls.Add(Me.cmdDrawRotateText)
        Me.GroupBox9.Controls.Add(Me.cmdDrawText)
        Me.GroupBox9.Controls.Add(Me.cmdTextColor)
        Me.GroupBox9.Controls.Add(Me.Label14)
        Me.GroupBox9.Controls.Add(Me.txtDrawPosY)
        Me.GroupBox9.Controls.Add(Me.txtTextAngle)
        Me.GroupBox9.Controls.Add(Me.txtDrawPosX)
        Me.GroupBox9.Controls.Add(Me.txtFontSize)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.Label11)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox9.Location = New System.Drawing.Point(8, 360)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(264, 128)
        Me.GroupBox9.TabIndex = 10
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Draw Text"
        '
        'chkItalic
        '
        Me.chkItalic.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkItalic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkItalic.Location = New System.Drawing.Point(123, 24)
        Me.chkItalic.Name = "chkItalic"
        Me.chkItalic.Size = New System.Drawing.Size(24, 24)
        Me.chkItalic.TabIndex = 18
        Me.chkItalic.Text = "I"
        Me.chkItalic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkBold
        '
        Me.chkBold.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBold.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBold.Location = New System.Drawing.Point(99, 24)
        Me.chkBold.Name = "chkBold"
        Me.chkBold.Size = New System.Drawing.Size(24, 24)
        Me.chkBold.TabIndex = 17
        Me.chkBold.Text = "B"
        Me.chkBold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdDrawRotateText
        '
        Me.cmdDrawRotateText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDrawRotateText.Location = New System.Drawing.Point(152, 82)
        Me.cmdDrawRotateText.Name = "cmdDrawRotateText"
        Me.cmdDrawRotateText.Size = New System.Drawing.Size(104, 24)
        Me.cmdDrawRotateText.TabIndex = 16
        Me.cmdDrawRotateText.Text = "Draw Rotate Text"
        '
        'cmdDrawText
        '
        Me.cmdDrawText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDrawText.Location = New System.Drawing.Point(152, 53)
        Me.cmdDrawText.Name = "cmdDrawText"
        Me.cmdDrawText.Size = New System.Drawing.Size(104, 24)
        Me.cmdDrawText.TabIndex = 15
        Me.cmdDrawText.Text = "Draw Text"
        '
        'cmdTextColor
        '
        Me.cmdTextColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTextColor.Location = New System.Drawing.Point(152, 24)
        Me.cmdTextColor.Name = "cmdTextColor"
        Me.cmdTextColor.Size = New System.Drawing.Size(104, 24)
        Me.cmdTextColor.TabIndex = 14
        Me.cmdTextColor.Text = "Text Color"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(96, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(12, 16)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Y"
        '
        'txtDrawPosY
        '
        Me.txtDrawPosY.Location = New System.Drawing.Point(112, 53)
        Me.txtDrawPosY.Name = "txtDrawPosY"
        Me.txtDrawPosY.Size = New System.Drawing.Size(32, 20)
        Me.txtDrawPosY.TabIndex = 12
        Me.txtDrawPosY.Text = "5"
        Me.txtDrawPosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTextAngle
        '
        Me.txtTextAngle.Location = New System.Drawing.Point(64, 82)
        Me.txtTextAngle.Name = "txtTextAngle"
        Me.txtTextAngle.Size = New System.Drawing.Size(32, 20)
        Me.txtTextAngle.TabIndex = 11
        Me.txtTextAngle.Text = "45"
        Me.txtTextAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDrawPosX
        '
        Me.txtDrawPosX.Location = New System.Drawing.Point(64, 53)
        Me.txtDrawPosX.Name = "txtDrawPosX"
        Me.txtDrawPosX.Size = New System.Drawing.Size(32, 20)
        Me.txtDrawPosX.TabIndex = 10
        Me.txtDrawPosX.Text = "40"
        Me.txtDrawPosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFontSize
        '
        Me.txtFontSize.Location = New System.Drawing.Point(64, 24)
        Me.txtFontSize.Name = "txtFontSize"
        Me.txtFontSize.Size = New System.Drawing.Size(32, 20)
        Me.txtFontSize.TabIndex = 9
        Me.txtFontSize.Text = "20"
        Me.txtFontSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(48, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(12, 16)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "X"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 82)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 16)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Angle"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Position:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 16)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Font Size"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label25)
        Me.GroupBox10.Controls.Add(Me.Label15)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.txtPrinterName)
        Me.GroupBox10.Controls.Add(Me.txtServerName)
        Me.GroupBox10.Controls.Add(Me.cmdSelectPrinterBySize)
        Me.GroupBox10.Controls.Add(Me.cmdSelectPrinter)
        Me.GroupBox10.Controls.Add(Me.cmdDefaultPrinterBySize)
        Me.GroupBox10.Controls.Add(Me.cmdDefaultPrinter)
        Me.GroupBox10.Controls.Add(Me.cmdPrintBySize)
        Me.GroupBox10.Controls.Add(Me.cmdPrint)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox10.Location = New System.Drawing.Point(8, 488)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(456, 160)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Print"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(8, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(198, 16)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "If you have not Print Server, let it blank"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(8, 106)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 16)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Printer Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 82)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Print Server"
        '
        'txtPrinterName
        '
        Me.txtPrinterName.Location = New System.Drawing.Point(80, 106)
        Me.txtPrinterName.Name = "txtPrinterName"
        Me.txtPrinterName.Size = New System.Drawing.Size(144, 20)
        Me.txtPrinterName.TabIndex = 7
        Me.txtPrinterName.Text = ""
        '
        'txtServerName
        '
        Me.txtServerName.Location = New System.Drawing.Point(80, 82)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(144, 20)
        Me.txtServerName.TabIndex = 6
        Me.txtServerName.Text = ""
        '
        'cmdSelectPrinterBySize
        '
        Me.cmdSelectPrinterBySize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectPrinterBySize.Location = New System.Drawing.Point(344, 82)
        Me.cmdSelectPrinterBySize.Name = "cmdSelectPrinterBySize"
        Me.cmdSelectPrinterBySize.Size = New System.Drawing.Size(104, 40)
        Me.cmdSelectPrinterBySize.TabIndex = 5
        Me.cmdSelectPrinterBySize.Text = "To Selected Printer By Size"
        '
        'cmdSelectPrinter
        '
        Me.cmdSelectPrinter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectPrinter.Location = New System.Drawing.Point(232, 82)
        Me.cmdSelectPrinter.Name = "cmdSelectPrinter"
        Me.cmdSelectPrinter.Size = New System.Drawing.Size(104, 40)
        Me.cmdSelectPrinter.TabIndex = 4
        Me.cmdSelectPrinter.Text = "To Selected Printer"
        '
        'cmdDefaultPrinterBySize
        '
        Me.cmdDefaultPrinterBySize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDefaultPrinterBySize.Location = New System.Drawing.Point(344, 24)
        Me.cmdDefaultPrinterBySize.Name = "cmdDefaultPrinterBySize"
        Me.cmdDefaultPrinterBySize.Size = New System.Drawing.Size(104, 40)
        Me.cmdDefaultPrinterBySize.TabIndex = 3
        Me.cmdDefaultPrinterBySize.Text = "To Default Printer By Size"
        '
        'cmdDefaultPrinter
        '
        Me.cmdDefaultPrinter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDefaultPrinter.Location = New System.Drawing.Point(232, 24)
        Me.cmdDefaultPrinter.Name = "cmdDefaultPrinter"
        Me.cmdDefaultPrinter.Size = New System.Drawing.Size(104, 40)
        Me.cmdDefaultPrinter.TabIndex = 2
        Me.cmdDefaultPrinter.Text = "To Default Printer"
        '
        'cmdPrintBySize
        '
        Me.cmdPrintBySize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrintBySize.Location = New System.Drawing.Point(120, 24)
        Me.cmdPrintBySize.Name = "cmdPrintBySize"
        Me.cmdPrintBySize.Size = New System.Drawing.Size(104, 40)
        Me.cmdPrintBySize.TabIndex = 1
        Me.cmdPrintBySize.Text = "Display Print Dialog By Size"
        '
        'cmdPrint
        '
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Location = New System.Drawing.Point(8, 24)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(104, 40)
        Me.cmdPrint.TabIndex = 0
        Me.cmdPrint.Text = "Display Print Dialog"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Button3)
        Me.GroupBox11.Controls.Add(Me.Button1)
        Me.GroupBox11.Controls.Add(Me.Button2)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox11.Location = New System.Drawing.Point(280, 360)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(184, 128)
        Me.GroupBox11.TabIndex = 12
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Clipboard/HBITMAP/PictureBox"
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(8, 88)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(168, 32)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Paste From Clipboard       (Press <Ctrl> <Prt Scr> before)"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(8, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 32)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Copy Selection To Clipboard"
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(8, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(168, 32)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Copy To Clipboard"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.cboAlign)
        Me.GroupBox12.Controls.Add(Me.GroupBox15)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox12.Location = New System.Drawing.Point(472, 504)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(104, 72)
        Me.GroupBox12.TabIndex = 14
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Alignment"
        '
        'cboAlign
        '
        Me.cboAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAlign.Location = New System.Drawing.Point(8, 24)
        Me.cboAlign.Name = "cboAlign"
        Me.cboAlign.Size = New System.Drawing.Size(88, 21)
        Me.cboAlign.TabIndex = 0
        '
        'GroupBox15
        '
        Me.GroupBox15.Location = New System.Drawing.Point(0, 104)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(104, 24)
        Me.GroupBox15.TabIndex = 17
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "GroupBox15"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.chkShowBorder)
        Me.GroupBox13.Controls.Add(Me.cmdBorderColor)
        Me.GroupBox13.Controls.Add(Me.txtBorderWidth)
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox13.Location = New System.Drawing.Point(584, 504)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(128, 72)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Border"
        '
        'chkShowBorder
        '
        Me.chkShowBorder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkShowBorder.Location = New System.Drawing.Point(56, 48)
        Me.chkShowBorder.Name = "chkShowBorder"
        Me.chkShowBorder.Size = New System.Drawing.Size(56, 16)
        Me.chkShowBorder.TabIndex = 13
        Me.chkShowBorder.Text = "Show"
        '
        'cmdBorderColor
        '
        Me.cmdBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderColor.Location = New System.Drawing.Point(48, 16)
        Me.cmdBorderColor.Name = "cmdBorderColor"
        Me.cmdBorderColor.Size = New System.Drawing.Size(72, 24)
        Me.cmdBorderColor.TabIndex = 12
        Me.cmdBorderColor.Text = "Color"
        '
        'txtBorderWidth
        '
        Me.txtBorderWidth.Location = New System.Drawing.Point(8, 40)
        Me.txtBorderWidth.Name = "txtBorderWidth"
        Me.txtBorderWidth.Size = New System.Drawing.Size(32, 20)
        Me.txtBorderWidth.TabIndex = 11
        Me.txtBorderWidth.Text = "1"
        Me.txtBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(8, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 16)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Width"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label16)
        Me.GroupBox14.Controls.Add(Me.cboBackStyle)
        Me.GroupBox14.Controls.Add(Me.cmdBackColor)
        Me.GroupBox14.Controls.Add(Me.cmdForeColor)
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox14.Location = New System.Drawing.Point(720, 504)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(232, 72)
        Me.GroupBox14.TabIndex = 16
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Color"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(88, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Back Style"
        '
        'cboBackStyle
        '
        Me.cboBackStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBackStyle.Location = New System.Drawing.Point(88, 40)
        Me.cboBackStyle.Name = "cboBackStyle"
        Me.cboBackStyle.Size = New System.Drawing.Size(136, 21)
        Me.cboBackStyle.TabIndex = 2
        '
        'cmdBackColor
        '
        Me.cmdBackColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBackColor.Location = New System.Drawing.Point(8, 40)
        Me.cmdBackColor.Name = "cmdBackColor"
        Me.cmdBackColor.Size = New System.Drawing.Size(72, 24)
        Me.cmdBackColor.TabIndex = 1
        Me.cmdBackColor.Text = "Back Color"
        '
        'cmdForeColor
        '
        Me.cmdForeColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdForeColor.Location = New System.Drawing.Point(8, 16)
        Me.cmdForeColor.Name = "cmdForeColor"
        Me.cmdForeColor.Size = New System.Drawing.Size(72, 24)
        Me.cmdForeColor.TabIndex = 0
        Me.cmdForeColor.Text = "Fore Color"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label19)
        Me.GroupBox16.Controls.Add(Me.Label18)
        Me.GroupBox16.Controls.Add(Me.txtMousePosY)
        Me.GroupBox16.Controls.Add(Me.txtMousePosX)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox16.Location = New System.Drawing.Point(472, 576)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(104, 72)
        Me.GroupBox16.TabIndex = 17
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Mouse Position"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(8, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(12, 16)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Y"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(8, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(12, 16)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "X"
        '
        'txtMousePosY
        '
        Me.txtMousePosY.Location = New System.Drawing.Point(36, 40)
        Me.txtMousePosY.Name = "txtMousePosY"
        Me.txtMousePosY.ReadOnly = True
        Me.txtMousePosY.Size = New System.Drawing.Size(52, 20)
        Me.txtMousePosY.TabIndex = 13
        Me.txtMousePosY.Text = "0"
        Me.txtMousePosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMousePosX
        '
        Me.txtMousePosX.Location = New System.Drawing.Point(36, 16)
        Me.txtMousePosX.Name = "txtMousePosX"
        Me.txtMousePosX.ReadOnly = True
        Me.txtMousePosX.Size = New System.Drawing.Size(52, 20)
        Me.txtMousePosX.TabIndex = 12
        Me.txtMousePosX.Text = "0"
        Me.txtMousePosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label20)
        Me.GroupBox17.Controls.Add(Me.txtVResolution)
        Me.GroupBox17.Controls.Add(Me.txtHResolution)
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox17.Location = New System.Drawing.Point(584, 576)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(128, 72)
        Me.GroupBox17.TabIndex = 18
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Resolution (dpi)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(64, 29)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 16)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "X"
        '
        'txtVResolution
        '
        Me.txtVResolution.Location = New System.Drawing.Point(80, 26)
        Me.txtVResolution.Name = "txtVResolution"
        Me.txtVResolution.ReadOnly = True
        Me.txtVResolution.Size = New System.Drawing.Size(40, 20)
        Me.txtVResolution.TabIndex = 13
        Me.txtVResolution.Text = "0"
        Me.txtVResolution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHResolution
        '
        Me.txtHResolution.Location = New System.Drawing.Point(16, 26)
        Me.txtHResolution.Name = "txtHResolution"
        Me.txtHResolution.ReadOnly = True
        Me.txtHResolution.Size = New System.Drawing.Size(40, 20)
        Me.txtHResolution.TabIndex = 12
        Me.txtHResolution.Text = "0"
        Me.txtHResolution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label24)
        Me.GroupBox18.Controls.Add(Me.Label23)
        Me.GroupBox18.Controls.Add(Me.Label22)
        Me.GroupBox18.Controls.Add(Me.txtPixelColor)
        Me.GroupBox18.Controls.Add(Me.txtB)
        Me.GroupBox18.Controls.Add(Me.txtG)
        Me.GroupBox18.Controls.Add(Me.txtR)
        Me.GroupBox18.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox18.Location = New System.Drawing.Point(720, 576)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(232, 72)
        Me.GroupBox18.TabIndex = 19
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Mouse Down to Get Pixel Color"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(128, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 16)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Pixel Color"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(88, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 16)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "Blue"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(48, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 16)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "Green"
        '
        'txtPixelColor
        '
        Me.txtPixelColor.Location = New System.Drawing.Point(128, 32)
        Me.txtPixelColor.Name = "txtPixelColor"
        Me.txtPixelColor.ReadOnly = True
        Me.txtPixelColor.Size = New System.Drawing.Size(88, 20)
        Me.txtPixelColor.TabIndex = 17
        Me.txtPixelColor.Text = "0"
        Me.txtPixelColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(88, 32)
        Me.txtB.Name = "txtB"
        Me.txtB.ReadOnly = True
        Me.txtB.Size = New System.Drawing.Size(32, 20)
        Me.txtB.TabIndex = 16
        Me.txtB.Text = "0"
        Me.txtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG
        '
        Me.txtG.Location = New System.Drawing.Point(48, 32)
        Me.txtG.Name = "txtG"
        Me.txtG.ReadOnly = True
        Me.txtG.Size = New System.Drawing.Size(32, 20)
        Me.txtG.TabIndex = 15
        Me.txtG.Text = "0"
        Me.txtG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtR
        '
        Me.txtR.Location = New System.Drawing.Point(8, 32)
        Me.txtR.Name = "txtR"
        Me.txtR.ReadOnly = True
        Me.txtR.Size = New System.Drawing.Size(32, 20)
        Me.txtR.TabIndex = 14
        Me.txtR.Text = "0"
        Me.txtR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdUndo
        '
        Me.cmdUndo.Enabled = False
        Me.cmdUndo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUndo.Location = New System.Drawing.Point(472, 456)
        Me.cmdUndo.Name = "cmdUndo"
        Me.cmdUndo.Size = New System.Drawing.Size(104, 40)
        Me.cmdUndo.TabIndex = 21
        Me.cmdUndo.Text = "UNDO"
        '
        'chkSelectionMode
        '
        Me.chkSelectionMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSelectionMode.BackgroundImage = CType(resources.GetObject("chkSelectionMode.BackgroundImage"), System.Drawing.Image)
        Me.chkSelectionMode.Location = New System.Drawing.Point(840, 464)
        Me.chkSelectionMode.Name = "chkSelectionMode"
        Me.chkSelectionMode.Size = New System.Drawing.Size(32, 32)
        Me.chkSelectionMode.TabIndex = 24
        '
        'chkMovementMode
        '
        Me.chkMovementMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkMovementMode.BackgroundImage = CType(resources.GetObject("chkMovementMode.BackgroundImage"), System.Drawing.Image)
        Me.chkMovementMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.chkMovementMode.Location = New System.Drawing.Point(704, 464)
        Me.chkMovementMode.Name = "chkMovementMode"
        Me.chkMovementMode.Size = New System.Drawing.Size(32, 32)
        Me.chkMovementMode.TabIndex = 23
        '
        'cmdOriginal
        '
        Me.cmdOriginal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOriginal.Location = New System.Drawing.Point(584, 456)
        Me.cmdOriginal.Name = "cmdOriginal"
        Me.cmdOriginal.Size = New System.Drawing.Size(104, 40)
        Me.cmdOriginal.TabIndex = 25
        Me.cmdOriginal.Text = "Back to Original"
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(740, 456)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 40)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "- Drag and drop the image when scroll bar occur"
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(879, 456)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(81, 40)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "- Make a selection of the image"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(960, 654)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmdOriginal)
        Me.Controls.Add(Me.chkSelectionMode)
        Me.Controls.Add(Me.chkMovementMode)
        Me.Controls.Add(Me.cmdUndo)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.TiffViewer1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.TiffViewer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
