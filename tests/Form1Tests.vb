Public Class Form1Tests

    <Fact>
    Public Sub StartShowsTitleAndThirteenPictures()
        Using form As New Form1
            form.Show()
            Assert.Equal("NORAX1.3", form.Text)
            For n = 1 To 13
                Assert.NotNull(Box(form, n).Image)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EachButtonLoadsTheChosenPictureIntoItsBoxAndCancelKeepsIt()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Using form As New Form1
            form.Show()
            For n = 1 To 12
                ' Not .png: Mono's file dialog makes thumbnails of the pictures it lists, and its thumbnail
                ' thread can deadlock with the Open button.
                Dim path = IO.Path.Combine(folder, "slot" & n & ".pic")
                Using picture As New Bitmap(10 + n, 20 + n)
                    picture.Save(path, Imaging.ImageFormat.Png)
                End Using
                Dim before = Enumerable.Range(1, 13).Select(Function(i) Box(form, i).Image).ToArray()

                Choose(form, n, path, "Open")
                Assert.Equal(New Size(10 + n, 20 + n), Box(form, n).Image.Size)
                For i = 1 To 13
                    If i <> n Then Assert.Same(before(i - 1), Box(form, i).Image)
                Next

                Dim loaded = Box(form, n).Image
                Choose(form, n, path, "Cancel")
                Assert.Same(loaded, Box(form, n).Image)

                Dim notAPicture = IO.Path.Combine(folder, "text" & n & ".pic")
                IO.File.WriteAllText(notAPicture, "not a picture")
                Assert.Equal(1, Choose(form, n, notAPicture, "Open"))
                Assert.Same(loaded, Box(form, n).Image)
            Next
        End Using
        IO.Directory.Delete(folder, True)
    End Sub

    Private Shared Function Box(form As Form, n As Integer) As PictureBox
        Return CType(form.Controls("PictureBox" & n), PictureBox)
    End Function

    ' Clicks ButtonN; while its file dialog is open, types the path and presses the named button.
    ' Returns how many message boxes came up after it, each of them closed.
    Private Shared Function Choose(form As Form, n As Integer, path As String, answer As String) As Integer
        Dim answered = False, messages = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If dialog Is form OrElse Not dialog.Visible Then Continue For
                    Dim fileName = FindAll(dialog).OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    If fileName Is Nothing Then
                        messages += 1
                        dialog.Close()
                        Continue For
                    End If
                    If answered Then Continue For
                    ' Into the picture's folder first: Mono's dialog takes no file while the folder it
                    ' opened on, the last one used, is gone.
                    fileName.Text = IO.Path.GetDirectoryName(path)
                    FindAll(dialog).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                    fileName.Text = path
                    FindAll(dialog).OfType(Of Button).First(Function(b) b.Text = answer).PerformClick()
                    answered = True
                Next
            End Sub
        timer.Start()
        CType(form.Controls("Button" & n), Button).PerformClick()
        timer.Dispose()
        Assert.True(answered)
        Return messages
    End Function

    Private Shared Function FindAll(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(FindAll(c)))
    End Function

End Class
