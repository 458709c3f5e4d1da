Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            ' Milliseconds; set before the base call, which shows the splash screen using this
            ' value.
            Me.MinimumSplashScreenDisplayTime = 2000
            Return MyBase.OnInitialize(commandLineArgs)
        End Function

        Protected Overrides Function OnUnhandledException(ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) As Boolean
            MsgBox("Strange problem occured. Please report error to developer.", MsgBoxStyle.OkOnly)
            ' The base result decides whether the application keeps running.
            Return MyBase.OnUnhandledException(e)
        End Function

        ' Handling the event is what hands an error in the main window's event handlers, such as a
        ' Commit that breaks a key, on to OnUnhandledException; the report itself is made there.
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
        End Sub

    End Class

End Namespace
