Imports System.Reflection
Imports System.Threading

' The forms' default instances belong to the thread that reaches them, and every test here drives
' windows on the one X display: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui

    ''' <summary>Runs a test on a new STA thread, so it starts with new default instances.</summary>
    Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         test()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception("The test failed on its UI thread.", failure)
    End Sub

    ''' <summary>
    ''' Clicks, while a timer waits for the MsgBox that the click opens (under Mono a form in
    ''' Application.OpenForms), reads its text and closes it. Nothing when no MsgBox opened.
    ''' </summary>
    Function MessageAfter(click As Action) As String
        Dim message As String = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   timer.Stop()
                                   message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                   box.Close()
                               End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return message
    End Function
End Module
