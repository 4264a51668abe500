''' <summary>
''' Checks that the splash screen's main layout panel gets a background image, and that every image
''' and icon resource loads.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub SplashScreenAndEveryResourceGetTheirPictures()
        Using splash As New usbShortcutRecover.SplashScreen1()
            Assert.NotNull(splash.MainLayoutPanel.BackgroundImage)
        End Using
        For Each resource In GetType(usbShortcutRecover.My.Resources.Resources).GetProperties(BindingFlags.NonPublic Or BindingFlags.Static)
            If resource.PropertyType Is GetType(Bitmap) OrElse resource.PropertyType Is GetType(Icon) Then
                ' GetValue(Nothing) suits static properties; passing resource.Name shows which
                ' resource failed.
                Assert.True(resource.GetValue(Nothing) IsNot Nothing, resource.Name)
            End If
        Next
    End Sub
End Class
