Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The constructor builds every control through InitializeComponent before returning, so
    ''' Form1_Load and every handler below can use the control fields without null checks.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these fields' events; removing it from
    ''' a field stops any such handler from compiling.
    ''' </summary>
    Friend WithEvents txtR As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtPixelColor, txtR, txtG and txtB are written only by TiffViewer1_MouseDown. They show the
    ''' pixel under the last click.
    ''' </summary>
    Friend WithEvents txtPixelColor As System.Windows.Forms.TextBox
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button1, Button2 and Button3 are wired by their Handles clauses to copy the selection, copy
    ''' the image and paste from the clipboard.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' cmdUndo is enabled only while TiffViewer1.GetUndo() reports a count above zero. ShowUndo
    ''' keeps it in step after each edit, and cmdBrowse disables it when a new file loads.
    ''' </summary>
    Friend WithEvents cmdUndo As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' These dialogs are components rather than controls, but WithEvents still lets their events be
    ''' handled the same way.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents chkSelectionMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkMovementMode As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOriginal As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtJPGQuality As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The item order is fixed in Form1_Load and must match the extensions array in
    ''' cboFormat_SelectedIndexChanged and the Select Case in cmdSave_Click, because all three use
    ''' SelectedIndex directly.
    ''' </summary>
    Friend WithEvents cboFormat As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Option1 to Option5 only matter when saving as TIFF, where cmdSave_Click turns the checked
    ''' one into a TiffCompression code.
    ''' </summary>
    Friend WithEvents Option5 As System.Windows.Forms.RadioButton
    Friend WithEvents Option4 As System.Windows.Forms.RadioButton
    Friend WithEvents Option3 As System.Windows.Forms.RadioButton
    Friend WithEvents Option2 As System.Windows.Forms.RadioButton
    Friend WithEvents Option1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text2 holds the output path and Text1 the path of the loaded input file. Text1 is set only
    ''' after a file passes CheckValidFormat.
    ''' </summary>
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdZoomByHeight As System.Windows.Forms.Button
    Friend WithEvents cmdZoomByWidth As System.Windows.Forms.Button
    Friend WithEvents cmdZoomToFit As System.Windows.Forms.Button
    Friend WithEvents cmdZoomOut As System.Windows.Forms.Button
    Friend WithEvents cmdZoomIn As System.Windows.Forms.Button
    ''' <summary>
    ''' TiffViewer1 holds the image and performs every load, edit, zoom, save and print; the
    ''' handlers below only read fields and forward values to it.
    ''' </summary>
    Friend WithEvents TiffViewer1 As AxTIFFVIEWERLib.AxTiffViewer
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRotateByAngle As System.Windows.Forms.Button
    Friend WithEvents cmdVFlip As System.Windows.Forms.Button
    Friend WithEvents txtAngle As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdHFlip As System.Windows.Forms.Button
    Friend WithEvents cmdRotate270 As System.Windows.Forms.Button
    Friend WithEvents cmdRotate180 As System.Windows.Forms.Button
    Friend WithEvents cmdRotate90 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdBlackWhite As System.Windows.Forms.Button
    Friend WithEvents cmdGrayScale As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdResize As System.Windows.Forms.Button
    ''' <summary>
    ''' txtWidth and txtHeight are filled with the loaded image's size. They are shared by cmdResize
    ''' and by both by-size print handlers, which validate them through CheckSize.
    ''' </summary>
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents chkItalic As System.Windows.Forms.CheckBox
    Friend WithEvents chkBold As System.Windows.Forms.CheckBox
    Friend WithEvents cmdDrawRotateText As System.Windows.Forms.Button
    Friend WithEvents cmdDrawText As System.Windows.Forms.Button
    Friend WithEvents cmdTextColor As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtDrawPosY As System.Windows.Forms.TextBox
    Friend WithEvents txtTextAngle As System.Windows.Forms.TextBox
    Friend WithEvents txtDrawPosX As System.Windows.Forms.TextBox
    Friend WithEvents txtFontSize As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPrinterName As System.Windows.Forms.TextBox
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents cmdSelectPrinterBySize As System.Windows.Forms.Button
    Friend WithEvents cmdSelectPrinter As System.Windows.Forms.Button
    Friend WithEvents cmdDefaultPrinterBySize As System.Windows.Forms.Button
    Friend WithEvents cmdDefaultPrinter As System.Windows.Forms.Button
    Friend WithEvents cmdPrintBySize As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' cboAlign's SelectedIndex is written straight into TiffViewer1.Alignment, so the item order
    ''' must follow the control's own alignment numbering.
    ''' </summary>
    Friend WithEvents cboAlign As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents chkShowBorder As System.Windows.Forms.CheckBox
    Friend WithEvents cmdBorderColor As System.Windows.Forms.Button
    ''' <summary>
    ''' txtBorderWidth is validated on every text change rather than on a button press.
    ''' </summary>
    Friend WithEvents txtBorderWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboBackStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cmdBackColor As System.Windows.Forms.Button
    Friend WithEvents cmdForeColor As System.Windows.Forms.Button
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtMousePosY As System.Windows.Forms.TextBox
    Friend WithEvents txtMousePosX As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtVResolution As System.Windows.Forms.TextBox
    Friend WithEvents txtHResolution As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtG As System.Windows.Forms.TextBox
#End Region

    ''' <summary>
    ''' Load fills the three combo boxes and selects their starting items. Setting each
    ''' SelectedIndex raises its SelectedIndexChanged handler immediately.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboFormat.Items.AddRange(New Object() {"BMP", "GIF", "PNG", "JPEG", "TIFF"})
        ' Selecting index 0 runs cboFormat_SelectedIndexChanged, which does nothing while Text1 is
        ' still empty.
        cboFormat.SelectedIndex = 0
        cboAlign.Items.AddRange(New Object() {"Top Left", "Top Center", "Top Right", "Middle Left", "Middle Center", "Middle Right", "Bottom Left", "Bottom Center", "Bottom Right"})
        ' The starting selection is read from the control, so the handler it triggers writes back
        ' the same value. An Alignment outside 0 to 8 would make SelectedIndex throw
        ' ArgumentOutOfRangeException.
        cboAlign.SelectedIndex = TiffViewer1.Alignment
        cboBackStyle.Items.AddRange(New Object() {"Transparent", "Opaque"})
        cboBackStyle.SelectedIndex = TiffViewer1.BackStyle
    End Sub

    ' True when field holds a number from min to max (a whole one if whole); else a MsgBox names the field.
    Private Function CheckNumber(ByVal field As System.Windows.Forms.TextBox, ByVal name As String, ByVal min As Double, ByVal max As Double, Optional ByVal whole As Boolean = False) As Boolean
        ' AndAlso stops at the first false test, so CDbl never runs on text that IsNumeric
        ' rejected. For example, "12.5" with whole set fails because Int(12.5) = 12, and "-3" with
        ' min 1 fails the range test.
        If IsNumeric(field.Text) AndAlso CDbl(field.Text) >= min AndAlso CDbl(field.Text) <= max AndAlso (Not whole OrElse CDbl(field.Text) = Int(CDbl(field.Text))) Then Return True
        ' With whole set, the message reads, for example, "Angle must be a whole number from -360
        ' to 360."
        MsgBox(name & " must be " & If(whole, "a whole number", "a number") & " from " & min & " to " & max & ".", MsgBoxStyle.Exclamation)
        Return False
    End Function

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        OpenFileDialog1.Filter = "Image Files|*.bmp;*.gif;*.png;*.jpg;*.jpeg;*.tif;*.tiff|All Files|*.*"
        ' Cancelling the dialog leaves the current image, paths and fields untouched.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The file is checked before loading, so a rejected file changes neither the viewer nor
        ' Text1.
        If Not TiffViewer1.CheckValidFormat(OpenFileDialog1.FileName) Then
            MsgBox("Not a valid image file: " & OpenFileDialog1.FileName, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        TiffViewer1.LoadImage(OpenFileDialog1.FileName)
        Text1.Text = OpenFileDialog1.FileName
        ' The format handler is called directly so Text2 gets a fresh output path built from the
        ' new input path. That handler ignores sender and e.
        cboFormat_SelectedIndexChanged(sender, e)
        ' The size and resolution fields are refreshed from the new image, so Resize and the
        ' by-size print buttons start from its real dimensions.
        txtWidth.Text = TiffViewer1.GetWidth()
        txtHeight.Text = TiffViewer1.GetHeight()
        txtHResolution.Text = TiffViewer1.GetHResolution()
        txtVResolution.Text = TiffViewer1.GetVResolution()
        cmdUndo.Enabled = False
    End Sub

    Private Sub cboFormat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFormat.SelectedIndexChanged
        ' No output path can be derived until an input file has been chosen.
        If Text1.Text = "" Then Exit Sub
        ' The entries follow the cboFormat item order, so "JPEG" maps to ".jpg" and "TIFF" to
        ' ".tif". For example, an input "scan.tiff" with GIF selected (index 1) gives "scan.gif".
        Dim extensions() As String = {".bmp", ".gif", ".png", ".jpg", ".tif"}
        ' Text2 is rebuilt from Text1 on every format change, so any output name typed by hand is
        ' replaced.
        Text2.Text = System.IO.Path.ChangeExtension(Text1.Text, extensions(cboFormat.SelectedIndex))
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Only Text1 is checked; the file is written to whatever path Text2 holds.
        If Text1.Text = "" Then
            MsgBox("Please browse for an input image first.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' saved starts False, so an index outside 0 to 4 matches no Case and ends in the failure
        ' message.
        Dim saved As Boolean
        Select Case cboFormat.SelectedIndex
            Case 0
                saved = TiffViewer1.SaveAsBmp(Text2.Text)
            Case 1
                saved = TiffViewer1.SaveAsGif(Text2.Text)
            Case 2
                saved = TiffViewer1.SaveAsPng(Text2.Text)
            Case 3
                ' The quality may be fractional, and CShort rounds it, so "85.6" becomes 86. The
                ' range check keeps the value within Short.
                If Not CheckNumber(txtJPGQuality, "JPG Quality", 0, 100) Then Exit Sub
                TiffViewer1.JpegQuality = CShort(txtJPGQuality.Text)
                saved = TiffViewer1.SaveAsJpeg(Text2.Text)
            Case 4
                ' The first checked button among Option1 to Option4 picks the compression code.
                ' Every other state, including Option5, falls to the Else branch and code 1.
                If Option1.Checked Then
                    TiffViewer1.TiffCompression = 5
                ElseIf Option2.Checked Then
                    TiffViewer1.TiffCompression = 3
                ElseIf Option3.Checked Then
                    TiffViewer1.TiffCompression = 4
                ElseIf Option4.Checked Then
                    TiffViewer1.TiffCompression = 2
                Else
                    TiffViewer1.TiffCompression = 1
                End If
                saved = TiffViewer1.SaveAsTiff(Text2.Text)
        End Select
        ' A single failure message covers all five formats; a successful save shows nothing.
        If Not saved Then MsgBox("Could not save " & Text2.Text, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub cmdOriginal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOriginal.Click
        ' The file named in Text1 is reloaded. ShowUndo then sets the Undo button from whatever
        ' count the control reports after the reload.
        TiffViewer1.LoadImage(Text1.Text)
        ShowUndo()
    End Sub

    Private Sub cmdZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomIn.Click
        ' Each click doubles the ratio, so 1 becomes 2 then 4. Zoom() is then called to apply the
        ' new value. No upper limit is checked here.
        TiffViewer1.ZoomRatio = TiffViewer1.ZoomRatio * 2
        TiffViewer1.Zoom()
    End Sub

    Private Sub cmdZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomOut.Click
        ' Each click halves the ratio, so 1 becomes 0.5 then 0.25, and no lower limit is checked
        ' here.
        TiffViewer1.ZoomRatio = TiffViewer1.ZoomRatio / 2
        TiffViewer1.Zoom()
    End Sub

    Private Sub cmdZoomToFit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomToFit.Click
        TiffViewer1.ZoomToFit()
    End Sub

    Private Sub cmdZoomByWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomByWidth.Click
        TiffViewer1.ZoomToFitByWidth()
    End Sub

    Private Sub cmdZoomByHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomByHeight.Click
        TiffViewer1.ZoomToFitByHeight()
    End Sub

    Private Sub cboAlign_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAlign.SelectedIndexChanged
        TiffViewer1.Alignment = cboAlign.SelectedIndex
    End Sub

    Private Sub chkShowBorder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowBorder.CheckedChanged
        TiffViewer1.ShowBorder = chkShowBorder.Checked
    End Sub

    Private Sub cmdBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        ' ColorDialog1 is shared by four color buttons, so it opens showing the last color picked
        ' for any of them. Cancel leaves the property unchanged.
        If ColorDialog1.ShowDialog() = DialogResult.OK Then TiffViewer1.BorderColor = ColorDialog1.Color
    End Sub

    Private Sub txtBorderWidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBorderWidth.TextChanged
        ' The check runs on each keystroke, so clearing the box to retype raises the message. A
        ' rejected value leaves BorderWidth at its previous setting.
        If CheckNumber(txtBorderWidth, "Border Width", 1, 100, True) Then TiffViewer1.BorderWidth = CInt(txtBorderWidth.Text)
    End Sub

    Private Sub cmdForeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForeColor.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then TiffViewer1.ForeColor = ColorDialog1.Color
    End Sub

    Private Sub cmdBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackColor.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then TiffViewer1.BackColor = ColorDialog1.Color
    End Sub

    Private Sub cboBackStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBackStyle.SelectedIndexChanged
        ' As with cboAlign, the index is used as the BackStyle value, so "Transparent" is 0 and
        ' "Opaque" is 1.
        TiffViewer1.BackStyle = cboBackStyle.SelectedIndex
    End Sub

    Private Sub TiffViewer1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TiffViewer1.MouseMove
        ' The position comes from the control's own getters rather than from e.X and e.Y.
        txtMousePosX.Text = TiffViewer1.GetMouseXpos()
        txtMousePosY.Text = TiffViewer1.GetMouseYpos()
    End Sub

    Private Sub TiffViewer1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TiffViewer1.MouseDown
        ' The position is read once and reused, so the color and the three channel values all
        ' describe the same pixel.
        Dim x As Integer = TiffViewer1.GetMouseXpos()
        Dim y As Integer = TiffViewer1.GetMouseYpos()
        txtPixelColor.Text = TiffViewer1.GetPixelColor(x, y)
        txtR.Text = TiffViewer1.GetPixelRed(x, y)
        txtG.Text = TiffViewer1.GetPixelGreen(x, y)
        txtB.Text = TiffViewer1.GetPixelBlue(x, y)
    End Sub

    Private Sub chkSelectionMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectionMode.CheckedChanged
        TiffViewer1.SelectionMode = chkSelectionMode.Checked
    End Sub

    Private Sub chkMovementMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMovementMode.CheckedChanged
        TiffViewer1.MovementMode = chkMovementMode.Checked
    End Sub

    Private Sub ShowUndo()
        ' Every handler that changes the image calls this afterwards. After cmdUndo_Click, a count
        ' that drops to 0 disables the button again.
        cmdUndo.Enabled = TiffViewer1.GetUndo() > 0
    End Sub

    Private Sub cmdRotate90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotate90.Click
        TiffViewer1.Rotate90()
        ShowUndo()
    End Sub

    Private Sub cmdRotate180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotate180.Click
        TiffViewer1.Rotate180()
        ShowUndo()
    End Sub

    Private Sub cmdRotate270_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotate270.Click
        TiffViewer1.Rotate270()
        ShowUndo()
    End Sub

    Private Sub cmdRotateByAngle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotateByAngle.Click
        ' Only whole angles from -360 to 360 pass, so the CInt below cannot round or overflow.
        If Not CheckNumber(txtAngle, "Angle", -360, 360, True) Then Exit Sub
        TiffViewer1.RotateByAngle(CInt(txtAngle.Text))
        ShowUndo()
    End Sub

    Private Sub cmdHFlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHFlip.Click
        ' The horizontal button passes False and the vertical button passes True.
        TiffViewer1.Flip(False)
        ShowUndo()
    End Sub

    Private Sub cmdVFlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVFlip.Click
        TiffViewer1.Flip(True)
        ShowUndo()
    End Sub

    Private Sub cmdGrayScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrayScale.Click
        TiffViewer1.ConvertImageToGrayScaled()
        ShowUndo()
    End Sub

    Private Sub cmdBlackWhite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBlackWhite.Click
        TiffViewer1.ConvertImageToBlackWhite()
        ShowUndo()
    End Sub

    ' True when txtWidth and txtHeight hold sizes; else a MsgBox names the bad one.
    Private Function CheckSize() As Boolean
        ' AndAlso skips the height check when the width fails, so at most one message appears.
        ' Both sizes must be whole numbers from 1 to 10000.
        Return CheckNumber(txtWidth, "Width", 1, 10000, True) AndAlso CheckNumber(txtHeight, "Height", 1, 10000, True)
    End Function

    Private Sub cmdResize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResize.Click
        If Not CheckSize() Then Exit Sub
        ' The new size comes from the text fields, which start at the loaded image's own
        ' dimensions.
        TiffViewer1.Resize(CInt(txtWidth.Text), CInt(txtHeight.Text))
        ShowUndo()
    End Sub

    Private Sub cmdTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTextColor.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then TiffViewer1.TextColor = ColorDialog1.Color
    End Sub

    ' Sets the viewer's font from the Draw Text fields; False after a MsgBox when a field is bad.
    Private Function SetTextFont() As Boolean
        ' The positions are range-checked here to Short limits, so the later CShort calls in both
        ' draw handlers cannot overflow. The font size may be fractional from 1 to 1000.
        If Not (CheckNumber(txtFontSize, "Font Size", 1, 1000) AndAlso CheckNumber(txtDrawPosX, "Position X", -32768, 32767, True) AndAlso CheckNumber(txtDrawPosY, "Position Y", -32768, 32767, True)) Then Return False
        Dim style As FontStyle = FontStyle.Regular
        ' The style flags combine with Or, so checking both boxes gives Bold Or Italic.
        If chkBold.Checked Then style = style Or FontStyle.Bold
        If chkItalic.Checked Then style = style Or FontStyle.Italic
        ' The control's current font family is kept; only the size and style are replaced, through
        ' a new Font object.
        TiffViewer1.Font = New Font(TiffViewer1.Font.FontFamily, CSng(txtFontSize.Text), style)
        Return True
    End Function

    Private Sub cmdDrawText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDrawText.Click
        If Not SetTextFont() Then Exit Sub
        ' InputBox returns an empty string both on Cancel and on an empty entry, so either one
        ' stops the draw.
        Dim drawn As String = InputBox("Text to draw:", "Draw Text")
        If drawn = "" Then Exit Sub
        TiffViewer1.DrawText(CShort(txtDrawPosX.Text), CShort(txtDrawPosY.Text), drawn)
        ShowUndo()
    End Sub

    Private Sub cmdDrawRotateText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDrawRotateText.Click
        ' SetTextFont runs first, so the new font is already applied when the angle check
        ' afterwards fails.
        If Not (SetTextFont() AndAlso CheckNumber(txtTextAngle, "Angle", -360, 360, True)) Then Exit Sub
        Dim drawn As String = InputBox("Text to draw:", "Draw Rotate Text")
        If drawn = "" Then Exit Sub
        ' The angle was checked as a whole number from -360 to 360, so the CShort calls here stay
        ' in range. The final argument is always True from this button.
        TiffViewer1.DrawRotateText(CShort(txtDrawPosX.Text), CShort(txtDrawPosY.Text), drawn, CShort(txtTextAngle.Text), True)
        ShowUndo()
    End Sub

    Private Sub cmdUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUndo.Click
        TiffViewer1.Undo()
        ' The count is re-read after undoing, so the button disables once nothing is left to undo.
        ShowUndo()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Copying leaves the image unchanged, so neither copy handler refreshes the Undo button;
        ' pasting does.
        TiffViewer1.CopyToClipboard()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TiffViewer1.CopySelectionToClipboard()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TiffViewer1.PasteFromClipboard()
        ShowUndo()
    End Sub

    Private Sub ReportPrint(ByVal printed As Boolean)
        ' Only a False result is reported; a successful print shows nothing.
        If Not printed Then MsgBox("The image was not printed.", MsgBoxStyle.Exclamation)
    End Sub

    ' True when txtPrinterName is filled; else a MsgBox asks for it.
    Private Function CheckPrinterName() As Boolean
        ' Only the printer name is required; txtServerName is passed through even when empty.
        If txtPrinterName.Text <> "" Then Return True
        MsgBox("Please enter the Printer Name.", MsgBoxStyle.Exclamation)
        Return False
    End Function

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ReportPrint(TiffViewer1.PrintImage())
    End Sub

    Private Sub cmdPrintBySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintBySize.Click
        ' The printed size comes from the same width and height fields used by Resize, and passes
        ' the same CheckSize rules.
        If Not CheckSize() Then Exit Sub
        ReportPrint(TiffViewer1.PrintImageBySize(CInt(txtWidth.Text), CInt(txtHeight.Text)))
    End Sub

    Private Sub cmdDefaultPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefaultPrinter.Click
        ReportPrint(TiffViewer1.PrintToDefaultPrinter())
    End Sub

    Private Sub cmdDefaultPrinterBySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefaultPrinterBySize.Click
        If Not CheckSize() Then Exit Sub
        ReportPrint(TiffViewer1.PrintToDefaultPrinterBySize(CInt(txtWidth.Text), CInt(txtHeight.Text)))
    End Sub

    Private Sub cmdSelectPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectPrinter.Click
        If Not CheckPrinterName() Then Exit Sub
        ReportPrint(TiffViewer1.PrintToPrintServer(txtServerName.Text, txtPrinterName.Text))
    End Sub

    Private Sub cmdSelectPrinterBySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectPrinterBySize.Click
        ' The printer name is checked first, so the size message appears only after a name has
        ' been entered.
        If Not (CheckPrinterName() AndAlso CheckSize()) Then Exit Sub
        ReportPrint(TiffViewer1.PrintToPrintServerBySize(txtServerName.Text, txtPrinterName.Text, CInt(txtWidth.Text), CInt(txtHeight.Text)))
    End Sub

End Class
