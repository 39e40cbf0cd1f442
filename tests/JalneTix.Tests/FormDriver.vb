Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 as the program does and reaches its private fields and routines by name. Message
''' boxes and dialogs that the form opens are answered and their text kept in Messages.
''' </summary>
Friend Class FormDriver
    Implements IDisposable

    Friend ReadOnly Form As JalneTix.Form1
    Friend ReadOnly Messages As New List(Of String)
    Friend DialogAnswer As DialogResult = DialogResult.OK
    Private WithEvents Answerer As New Timer With {.Interval = 50}

    Friend Sub New()
        Form = New JalneTix.Form1()
        Form.Show()
        Application.DoEvents()
        Answerer.Start()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If open IsNot Form AndAlso open.Modal Then
                Dim text = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, open.Text, CStr(text.GetValue(open))))
                open.DialogResult = DialogAnswer
            End If
        Next
    End Sub

    Friend Function GetField(name As String) As Object
        Return GetType(JalneTix.Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form)
    End Function

    Friend Sub SetField(name As String, value As Object)
        GetType(JalneTix.Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Form, value)
    End Sub

    Friend Function CallPrivate(name As String, ParamArray args() As Object) As Object
        Return GetType(JalneTix.Form1).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Form, args)
    End Function

    ''' <summary>Pumps the form's events until the condition holds or the time runs out.</summary>
    Friend Function WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 20) As Boolean
        Dim watch = Stopwatch.StartNew()
        Do Until condition()
            If watch.Elapsed.TotalSeconds > seconds Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Saves to another file, then loads the given one: the boxes bound to the file's setting show
    ''' each name at once.
    ''' </summary>
    Friend Sub AssertFileBoxesFollow(save As String, load As String, file As String, ParamArray boxes() As TextBox)
        Dim other = IO.Path.GetTempFileName()
        CallPrivate(save, other)
        Assert.All(boxes, Sub(box) Assert.Equal(other, box.Text))
        CallPrivate(load, file)
        Assert.All(boxes, Sub(box) Assert.Equal(file, box.Text))
    End Sub

    Friend Sub Dispose() Implements IDisposable.Dispose
        Answerer.Stop()
        Form.Close()
        Form.Dispose()
        Application.DoEvents()
    End Sub

End Class
