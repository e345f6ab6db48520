Imports GalviLio.My
Imports Xunit

' The forms share My.Forms' default instances, so their tests run one at a time.
Public Class FormsTests

    ''' <summary>
    ''' Clicks go, checks that main is hidden and training shows with a background image, then
    ''' clicks back and checks that the swap is reversed.
    ''' </summary>
    Private Shared Sub RoundTrip(ByVal main As System.Windows.Forms.Form, ByVal go As System.Windows.Forms.Button, ByVal training As System.Windows.Forms.Form, ByVal back As System.Windows.Forms.Button)
        main.Show()
        go.PerformClick()
        Assert.False(main.Visible)
        Assert.True(training.Visible)
        Assert.NotNull(training.BackgroundImage)

        ' Main was only hidden, not closed, so the same default instance has to become visible
        ' again.
        back.PerformClick()
        Assert.False(training.Visible)
        Assert.True(main.Visible)
        Assert.NotNull(main.BackgroundImage)
        ' Closing disposes the default instance, so the next test that asks for it gets a fresh
        ' form.
        main.Close()
    End Sub

    <Fact>
    Public Sub PersianTrainingAndBack()
        RoundTrip(MyProject.Forms.Form2, MyProject.Forms.Form2.Button1, MyProject.Forms.Training_Persian, MyProject.Forms.Training_Persian.Button1)
    End Sub

    <Fact>
    Public Sub EnglishTrainingAndBack()
        RoundTrip(MyProject.Forms.Form3, MyProject.Forms.Form3.Button1, MyProject.Forms.Training_English, MyProject.Forms.Training_English.Button1)
    End Sub

    <Fact>
    Public Sub StartWindowOpensEachLanguage()
        ' Default instance, so the Form2 and Form3 opened below are the same objects that the
        ' other tests drive.
        Dim start As Form1 = MyProject.Forms.Form1
        start.Show()
        start.Button1.PerformClick()
        Assert.True(MyProject.Forms.Form2.Visible)
        start.Button2.PerformClick()
        Assert.True(MyProject.Forms.Form3.Visible)
        ' Unlike Form2 and Form3, the start window does not hide itself when it opens a language
        ' window.
        Assert.True(start.Visible)
        start.Close()
    End Sub
End Class
