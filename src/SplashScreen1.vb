''' <summary>
''' Splash form whose load handler tests whether the application title is non-empty, while its
''' layout panel's paint handler adds no drawing.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Application.Info.Title <> "" Then

        End If

    End Sub

    Private Sub MainLayoutPanel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MainLayoutPanel.Paint

    End Sub
End Class
