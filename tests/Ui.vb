Imports System.Reflection

' Windows Forms under Mono wants one thread: the tests run in series.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises what a click, a mouse press or a key press raises, and lets the message loop run.
''' </summary>
Module Ui
    Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Sub Pump(ByVal ms As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < ms AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Function ShowOn(Of T As Control)(ByVal f As Form, ByVal c As T) As T
        f.Controls.Add(c)
        f.Show()
        Pump(200)
        Return c
    End Function
End Module
