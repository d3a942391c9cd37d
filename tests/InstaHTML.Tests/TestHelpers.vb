' The tests share one update address and one desktop, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestHelpers

    ' Opens a fresh main window as the compiler-made Sub Main does: Application.Run(My.Forms.Form1).
    Function ShowMain() As Global.InstaHTML.Form1
        Global.InstaHTML.My.MyProject.Forms.Form1 = Nothing
        Dim form = Global.InstaHTML.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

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

    ' Runs answer on the modal dialog that the next click opens, from its message loop.
    Sub AnswerDialog(answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick,
            Sub()
                timer.Dispose()
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If dialog IsNot Nothing Then answer(dialog)
            End Sub
        timer.Start()
    End Sub

    Sub Press(dialog As Form, button As String)
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
    End Sub

    ' Types path as the file name into the next file dialog, then presses button; answers the
    ' dialog that this opens with thenAnswer, if given.
    Sub AnswerFileDialog(path As String, button As String, Optional thenAnswer As Action(Of Form) = Nothing)
        AnswerDialog(
            Sub(dialog)
                dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                If thenAnswer IsNot Nothing Then AnswerDialog(thenAnswer)
                Press(dialog, button)
            End Sub)
    End Sub

    ' Mono's message box keeps its text in this field.
    Function MessageText(box As Form) As String
        Return box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
    End Function
End Module
