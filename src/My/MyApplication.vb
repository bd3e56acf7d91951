Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_UnhandledException(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MessageBox.Show(e.Exception.Message)
            Dim f As String = Now.ToString("yyMMdd_HHmmss") & "_errorlog.txt"
            ' WriteAllText does not create the "Log" folder beside the program, so it must already
            ' exist.
            System.IO.File.WriteAllText(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log", f), e.Exception.Message & Environment.NewLine & e.Exception.StackTrace)
        End Sub

    End Class

End Namespace
