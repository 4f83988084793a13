Namespace My

    Partial Friend Class MyApplication

        ' The licence agreement comes before the main window at every start, above the splash
        ' screen; anything but Accept ends the program without a main window.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Using licence As New frmLicenseAgreement()
                licence.txtLicenseAgreement.Text = IO.File.ReadAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, "License.txt"))
                e.Cancel = licence.ShowDialog(Me.SplashScreen) <> DialogResult.Yes
            End Using
        End Sub

    End Class

End Namespace
