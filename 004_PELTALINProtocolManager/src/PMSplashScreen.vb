''' <summary>
''' Splash form that fills its version label from the global application version when it loads.
''' </summary>
Public NotInheritable Class PMSplashScreen

#Region "Load PMSplashScreen"

   ''' <summary>
   ''' The label text is set on the form's Load event, before the form is first shown.
   ''' </summary>
   Private Sub PMSplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

      Me.lblVersion.Text = String.Format("Version {0}", My.Application.gbl_Application_Version)

   End Sub

#End Region

End Class 'PMSplashScreen 
