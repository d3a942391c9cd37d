' The tests share one update address and one desktop, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestHelpers

    ' Answers every request on the tests' UpdateUrl (App.config) with body, until disposed.
    Function ServeVersion(body As String) As Net.HttpListener
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add("http://127.0.0.1:8732/")
        listener.Start()
        Threading.Tasks.Task.Run(
            Sub()
                Try
                    Do
                        Dim response = listener.GetContext().Response
                        Dim bytes = Text.Encoding.ASCII.GetBytes(body)
                        response.OutputStream.Write(bytes, 0, bytes.Length)
                        response.Close()
                    Loop
                Catch ex As Exception
                End Try
            End Sub)
        Return listener
    End Function

    ' Runs answer from the message loop once the modal dialog that the next click opens is up.
    Sub AnswerLater(answer As Action)
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                answer()
            End Sub
        timer.Start()
    End Sub
End Module
