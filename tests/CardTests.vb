''' <summary>
''' Tests that the main window, built through the application's own start path, shows the right
''' card: its title and, for the start and each button, the label word and picture; forms are
''' disposed by Using.
''' </summary>
Public Class CardTests

    ' Makes the main window as the program's start does, through My.MyApplication.OnCreateMainForm.
    Private Class StartedApplication
        Inherits IXRIFEN.My.MyApplication

        Public Function CreateMainForm() As IXRIFEN.Form1
            OnCreateMainForm()
            Return CType(MainForm, IXRIFEN.Form1)
        End Function
    End Class

    ''' <summary>
    ''' The picture check compares only size and the top-left pixel, so two images alike in both
    ''' would pass.
    ''' </summary>
    Private Shared Sub AssertShows(form As IXRIFEN.Form1, word As String, picture As Bitmap)
        Assert.Equal(word, form.Label1.Text)
        Dim shown = CType(form.PictureBox1.Image, Bitmap)
        Assert.Equal(picture.Size, shown.Size)
        Assert.Equal(picture.GetPixel(0, 0), shown.GetPixel(0, 0))
    End Sub

    <Fact>
    Public Sub StartShowsTheMonkeyCard()
        Using form = New StartedApplication().CreateMainForm()
            Assert.Equal("識字卡", form.Text)
            AssertShows(form, "猴子", IXRIFEN.My.Resources.monkey)
        End Using
    End Sub

    <Fact>
    Public Sub EachButtonShowsItsWordAndPicture()
        Using form = New StartedApplication().CreateMainForm()
            ' Show comes first because PerformClick raises Click only when the button can be
            ' selected, which needs a visible form.
            form.Show()
            form.Button2.PerformClick()
            AssertShows(form, "企鵝", IXRIFEN.My.Resources.peng)
            form.Button3.PerformClick()
            AssertShows(form, "大象", IXRIFEN.My.Resources.elephant)
            form.Button1.PerformClick()
            AssertShows(form, "猴子", IXRIFEN.My.Resources.monkey)
        End Using
    End Sub
End Class
