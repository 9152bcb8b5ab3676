' Fills in the About box's caption and version label when the form loads, and opens external web
' pages from link labels. Each handler sends any exception to the shared logging helpers instead
' of letting it escape the event.
Imports PELTALIN.Utilities
Imports PELTALIN.ErrorModule
Imports System.IO

Public NotInheritable Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim applicationTitle As String

            ' When no assembly title is set, the caption falls back to the assembly name without
            ' its extension; for example, a name "Foo.Bar" gives "About Foo".
            If My.Application.Info.Title <> "" Then

                applicationTitle = My.Application.Info.Title

            Else

                applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)

            End If

            Me.Text = String.Format("About {0}", applicationTitle)

            ' The version text comes from an application-level value, not from the assembly's
            ' version info.
            Me.lblVersion.Text = String.Format("Version {0}", My.Application.gbl_Application_Version)

        Catch ex As Exception
            LogExceptionInFormLoad(ex)
        End Try
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub lblLinkFRAMES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLinkFRAMES.Click
        Try
            ' Process.Start passes the URL to the shell's default handler, and a failure such as a
            ' missing handler is caught and logged below.
            System.Diagnostics.Process.Start("http://www.frames.gov/peltalin")
        Catch ex As Exception
            LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub lblLinkNIFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLinkNIFC.Click
        Try
            System.Diagnostics.Process.Start("http://www.nifc.gov/fuels/")
        Catch ex As Exception
            LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub lblLinkSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLinkSD.Click
        Try
            System.Diagnostics.Process.Start("http://www.softwarepartner.example/")
        Catch ex As Exception
            LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub lblLinkSEM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLinkSEM.Click
        Try
            System.Diagnostics.Process.Start("http://www.modelingpartner.example/")
        Catch ex As Exception
            LogExceptionInHandler(ex)
        End Try
    End Sub
End Class
