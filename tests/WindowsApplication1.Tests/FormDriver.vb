' Drives Form1 as a user does: shows it, clicks its buttons and answers the dialogs it opens.
Public Module FormDriver

    Public Function OpenForm() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Runs answer on the first dialog that opens after this call, from a timer, while a click shows
    ' that dialog modally; dispose the timer after the click.
    Public Function WhenDialogOpens(ByVal answer As Action(Of Form)) As Timer
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New Timer
        timer.Interval = 100
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If Not before.Contains(open) AndAlso open.Visible Then
                                           timer.Stop()
                                           answer(open)
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

    ' Clicks the dialog's accept button (else its OK button); returns its message (Mono's MessageBoxForm keeps it in
    ' msgbox_text), or its title for other dialogs.
    Public Function Accept(ByVal dialog As Form) As String
        Dim field As System.Reflection.FieldInfo = dialog.GetType().GetField("msgbox_text", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
        Dim text As String = If(field Is Nothing, dialog.Text, CStr(field.GetValue(dialog)))
        Dim ok As Button = If(CType(dialog.AcceptButton, Button), Descendants(dialog).OfType(Of Button)().First(Function(b) b.Text = "OK"))
        ok.PerformClick()
        Return text
    End Function

    Private Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    ' Clicks button, answering the first dialog it opens with answerFirst if given; returns the
    ' message of the (next) dialog it shows, or Nothing when none opens.
    Public Function ClickForMessage(ByVal button As Button, Optional ByVal answerFirst As Action(Of Form) = Nothing) As String
        Dim message As String = Nothing
        Dim timers As New List(Of Timer)
        Dim readMessage As Action(Of Form) = Sub(dialog) message = Accept(dialog)
        If answerFirst Is Nothing Then
            timers.Add(WhenDialogOpens(readMessage))
        Else
            timers.Add(WhenDialogOpens(Sub(dialog)
                                           answerFirst(dialog)
                                           timers.Add(WhenDialogOpens(readMessage))
                                       End Sub))
        End If
        button.PerformClick()
        Application.DoEvents()
        timers.ForEach(Sub(t) t.Dispose())
        Return message
    End Function

    ' An answer for a dialog asking for text (InputBox): types text and accepts.
    Public Function Typing(ByVal text As String) As Action(Of Form)
        Return Sub(dialog)
                   Descendants(dialog).OfType(Of TextBox)().First().Text = text
                   Accept(dialog)
               End Sub
    End Function

    ' The viewer's image as SAVE writes it in BMP.
    Public Function Saved(ByVal form As Form1) As Bitmap
        form.cboFormat.SelectedIndex = 0
        Assert.Null(ClickForMessage(form.cmdSave))
        Using file As New Bitmap(form.Text2.Text)
            Return New Bitmap(file)
        End Using
    End Function

    ' Picks path in the file dialog that Browse... opens; returns the message shown after, if any.
    Public Function Browse(ByVal form As Form1, ByVal path As String) As String
        Return ClickForMessage(form.cmdBrowse, Sub(dialog)
                                                   Dim label As Control = dialog.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                                                   dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.Top = label.Top).Text = path
                                                   Accept(dialog)
                                               End Sub)
    End Function

    ' Sends a mouse event ("Down", "Move", "Up" or "Wheel", turned by delta) at (x, y) of control, as the window system does.
    Public Sub MouseAt(ByVal control As Control, ByVal kind As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal button As MouseButtons = MouseButtons.Left, Optional ByVal delta As Integer = 0)
        GetType(Control).GetMethod("OnMouse" & kind, System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(control, {New MouseEventArgs(button, 1, x, y, delta)})
    End Sub

    ' Lets the window system show what the program painted.
    Public Sub Settle()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    ' What control shows now.
    Public Function Painted(ByVal control As Control) As Bitmap
        Dim bmp As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(bmp, New Rectangle(Point.Empty, control.Size))
        Return bmp
    End Function

    ' Clicks a button that asks for a colour, picking color in the dialog.
    Public Sub PickColor(ByVal form As Form1, ByVal button As Button, ByVal color As Color)
        form.ColorDialog1.Color = color
        ClickForMessage(button, Sub(dialog) Accept(dialog))
    End Sub

    ' A bitmap of width x height filled with fill, then drawn on by draw, saved as PNG in a new temp folder.
    Public Function MakeImage(ByVal width As Integer, ByVal height As Integer, ByVal fill As Color, Optional ByVal draw As Action(Of Bitmap) = Nothing) As String
        Dim folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(folder)
        Dim path As String = System.IO.Path.Combine(folder, "made.png")
        Using bmp As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(fill)
            End Using
            If draw IsNot Nothing Then draw(bmp)
            bmp.Save(path, System.Drawing.Imaging.ImageFormat.Png)
            If bmp.HorizontalResolution <> 96 Then AddResolution(path, bmp.HorizontalResolution, bmp.VerticalResolution)
        End Using
        Return path
    End Function

    ' libgdiplus writes no resolution into a PNG: this puts a pHYs chunk (pixels per metre) after IHDR.
    Private Sub AddResolution(ByVal path As String, ByVal hdpi As Single, ByVal vdpi As Single)
        Dim png As New List(Of Byte)(System.IO.File.ReadAllBytes(path))
        Dim chunk As New List(Of Byte)(System.Text.Encoding.ASCII.GetBytes("pHYs"))
        chunk.AddRange(BigEndian(CUInt(Math.Round(hdpi / 0.0254))))
        chunk.AddRange(BigEndian(CUInt(Math.Round(vdpi / 0.0254))))
        chunk.Add(1)
        Dim crc As UInteger = &HFFFFFFFFUI
        For Each b As Byte In chunk
            crc = crc Xor b
            For bit As Integer = 1 To 8
                crc = If((crc And 1UI) = 1UI, (crc >> 1) Xor &HEDB88320UI, crc >> 1)
            Next
        Next
        chunk.AddRange(BigEndian(crc Xor &HFFFFFFFFUI))
        chunk.InsertRange(0, BigEndian(9))
        png.InsertRange(33, chunk)
        System.IO.File.WriteAllBytes(path, png.ToArray())
    End Sub

    Private Function BigEndian(ByVal value As UInteger) As Byte()
        Dim bytes() As Byte = BitConverter.GetBytes(value)
        Array.Reverse(bytes)
        Return bytes
    End Function

    ' Form1 with a made image opened through Browse...
    Public Function OpenWithImage(ByVal width As Integer, ByVal height As Integer, ByVal fill As Color, Optional ByVal draw As Action(Of Bitmap) = Nothing) As Form1
        Dim form As Form1 = OpenForm()
        Browse(form, MakeImage(width, height, fill, draw))
        Return form
    End Function

End Module
