' Drives Form1 as a user does: shows it, clicks its buttons and answers the dialogs it opens.
Public Module FormDriver

    Public Function OpenForm() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Runs answer on the first dialog that opens after this call, from a timer, while the caller's
    ' click shows that dialog modally.
    Public Sub WhenDialogOpens(ByVal answer As Action(Of Form))
        Dim timer As New Timer
        timer.Interval = 100
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If Not TypeOf open Is Form1 AndAlso open.Visible Then
                                           timer.Stop()
                                           answer(open)
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ' Clicks the dialog's accept button and remembers its text, e.g. a MsgBox's message.
    Public Function Accept(ByVal dialog As Form) As String
        Dim text As String = String.Join(" ", dialog.Controls.Cast(Of Control)().Select(Function(c) c.Text))
        CType(dialog.AcceptButton, Button).PerformClick()
        Return text
    End Function

    ' Clicks button; returns the text of the MsgBox it shows, or Nothing when none opens.
    Public Function ClickForMessage(ByVal button As Button) As String
        Dim message As String = Nothing
        WhenDialogOpens(Sub(dialog) message = dialog.Text & " " & Accept(dialog))
        button.PerformClick()
        Application.DoEvents()
        Return message
    End Function

    ' A bitmap of width x height filled with fill, saved as PNG under a new temp folder.
    Public Function MakeImage(ByVal width As Integer, ByVal height As Integer, ByVal fill As Color) As String
        Dim folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(folder)
        Dim path As String = System.IO.Path.Combine(folder, "made.png")
        Using bmp As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(fill)
            End Using
            bmp.Save(path, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

End Module
