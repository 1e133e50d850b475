Namespace My
    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main window shows the chart that the command line asks for; on a malformed command
        ''' line the program says what it expected and ends.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Try
                Me.MainForm = New Global.Bradaza2008.frmMain(Me.CommandLineArgs)
            Catch ex As ArgumentException
                Console.Error.WriteLine(ex.Message)
                System.Environment.Exit(2)
            End Try
        End Sub

    End Class
End Namespace
