''' <summary>
''' The calling code's part: works through the items on the command line, one a tick, in a ProgressForm.
''' </summary>
Module Example

    Private items As String()
    Private progress As ProgressForm
    Private WithEvents ticker As New Timer With {.Interval = 500}

    Sub Main(args As String())
        items = args
        progress = New ProgressForm()
        progress.pb.Maximum = items.Length
        AddHandler progress.btn_stop.Click, Sub() progress.Close()
        ticker.Start()
        Application.Run(progress)
        Console.WriteLine(progress.pb.Value & " of " & progress.pb.Maximum)
    End Sub

    Private Sub ticker_Tick(sender As Object, e As EventArgs) Handles ticker.Tick
        If progress.pb.Value = items.Length Then
            progress.Close()
            Return
        End If
        progress.lblProcessStatus.Text = items(progress.pb.Value)
        progress.pb.Increment(1)
    End Sub

End Module
