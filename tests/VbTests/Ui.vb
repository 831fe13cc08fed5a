Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' The forms share one UI thread and the USERSHARE_FILE variable.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    ' Points the stand-in at a fresh file holding these lines, and returns its path.
    Function Share(ParamArray lines As String()) As String
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "usershare-" & Guid.NewGuid().ToString("N") & ".txt")
        If lines.Length > 0 Then File.WriteAllLines(path, lines)
        Environment.SetEnvironmentVariable("USERSHARE_FILE", path)
        Return path
    End Function

    Function Lines(path As String) As String()
        If File.Exists(path) Then Return File.ReadAllLines(path)
        Return New String() {}
    End Function

    ' Pumps the message loop, so that the form's timer ticks, until done holds or 3 s pass.
    Function WaitFor(done As Func(Of Boolean)) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While Not done() AndAlso watch.ElapsedMilliseconds < 3000
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return done()
    End Function

    ' Clicks the button and closes the message box that the click opens; returns its text, or
    ' Nothing when none opened.
    Function ClickAndCloseMessage(button As Button) As String
        Dim text As String = Nothing
        Dim owner As Form = button.FindForm()
        Using closer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot owner AndAlso f.Visible)
                    If box Is Nothing Then Return
                    ' Mono's message box keeps its text in this field.
                    Dim field As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    text = CStr(field.GetValue(box))
                    box.Close()
                End Sub
            closer.Start()
            button.PerformClick()
        End Using
        Return text
    End Function
End Module
