''' <summary>
''' Calls the application's protected main-form creation step through a subclass, then checks that
''' the resulting form shows six picture boxes holding 32 by 32 images.
''' </summary>
Public Class StartTests
    Private Class StartedApplication
        Inherits My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub MainFormShowsTheSixImages()
        Dim images = New StartedApplication().CreateMainForm().Controls(0).Controls.OfType(Of PictureBox)()
        Assert.Equal(6, images.Count(Function(box) box.Image IsNot Nothing AndAlso box.Image.Size = New Size(32, 32)))
    End Sub
End Class
