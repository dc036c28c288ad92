Imports System.Reflection

Public Class ResourcesTests

    <Fact>
    Public Sub EachOfTheElevenPicturesReturnsItsBitmap()
        ' Resource accessors are shared Friend properties, hence Static and NonPublic; filtering
        ' by Bitmap type keeps this count in step with Form1's eleven-item array.
        Dim pictures = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(11, pictures.Count)
        For Each p In pictures
            Dim picture As Bitmap = p.GetValue(Nothing)
            Assert.True(picture IsNot Nothing AndAlso picture.Width > 0, p.Name)
        Next
    End Sub
End Class

Public Class StartTests

    <Fact>
    Public Sub StartShowsTheElevenPicturesAndSavesSettingsOnShutdown()
        Dim saved As Boolean
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        ' Starts at -1 so a form that never became visible fails distinctly from one showing zero
        ' pictures.
        Dim shown As Integer = -1
        Dim closeWhenShown As EventHandler =
            Sub()
                Dim form = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                ' Idle fires repeatedly, including before the form is shown; waiting for Visible
                ' ensures the pictures exist.
                If form Is Nothing OrElse Not form.Visible Then Return
                ' Controls(0) is the flow panel, the only control Form1 adds.
                shown = form.Controls(0).Controls.OfType(Of PictureBox)().Count(Function(b) b.Image IsNot Nothing)
                form.Close()
            End Sub
        AddHandler Application.Idle, closeWhenShown
        My.Application.Run({})
        RemoveHandler Application.Idle, closeWhenShown
        Assert.Equal(11, shown)
        Assert.True(saved)
    End Sub
End Class
