Imports System.IO

Partial Public NotInheritable Class SplashScreen

#Region " Méthodes privées "

    '******************************************************************************
    '
    'Nom de la procédure : SplashScreen1_Load
    'Description :	- Charge le Splash Screen
    '
    '******************************************************************************
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Configuration des cahmp texte
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' When the assembly title is empty, the assembly name is shown without its extension.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' The designer text supplies the placeholders, filled in order with Major, Minor, Build
        ' and Revision. This consumes them, so running this again leaves the text unchanged.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
        Copyright.Text = My.Application.Info.Copyright
    End Sub

#End Region

End Class
