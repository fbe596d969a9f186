Imports System.IO
Imports Xunit

Public Class FlagsTests

    Public Sub New()
        ' Under Mono a path such as c:\images\brazil.png names a file in the current folder, so the
        ' pictures are laid out there under those names, as ./start 001 does.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        For Each picture As String In Directory.GetFiles(Path.Combine("..", "..", "..", "..", "images"), "*.png")
            File.Copy(picture, "c:\images\" & Path.GetFileName(picture), True)
        Next
    End Sub

    Private Shared Function Shown(ByVal typed As String) As String
        Using flags As New Form1()
            flags.Show()
            flags.TextBox1.Text = typed
            flags.Button1.PerformClick()
            Assert.NotNull(flags.PictureBox1.Image)
            Return flags.PictureBox1.ImageLocation
        End Using
    End Function

    <Fact>
    Public Sub AListedCountryShowsItsPicture()
        Assert.Equal("c:\images\brazil.png", Shown("البرازيل"))
    End Sub

    <Fact>
    Public Sub AnyOtherTextShowsTheWrongPicture()
        Assert.Equal("c:\images\wrong.png", Shown(""))
    End Sub

    <Fact>
    Public Sub TheWindowOpensWithTheTitleFlags()
        Using flags As New Form1()
            flags.Show()
            Assert.Equal("Flags", flags.Text)
        End Using
    End Sub
End Class
