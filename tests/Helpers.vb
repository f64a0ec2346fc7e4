Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would, on the one thread that WinForms wants.
''' </summary>
Module Helpers

    ''' <summary>
    ''' Runs the message loop until the condition holds, or fails after the timeout.
    ''' </summary>
    Sub Pump(ByVal condition As Func(Of Boolean), Optional ByVal timeoutMs As Integer = 5000)
        Dim stopAt As Date = Date.Now.AddMilliseconds(timeoutMs)
        Do Until condition()
            If Date.Now > stopAt Then Throw New TimeoutException("condition not met in " & timeoutMs & " ms")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Calls opens (a ShowDialog or MessageBox.Show that blocks) and hands the window it opens
    ''' to handle, inside that window's own message loop.
    ''' </summary>
    Sub WithModal(ByVal opens As Action, ByVal handle As Action(Of Form))
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim done As Boolean = False
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim opened = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) Not before.Contains(f) AndAlso f.Visible)
                                   If opened Is Nothing OrElse done Then Return
                                   done = True
                                   timer.Stop()
                                   handle(opened)
                               End Sub
        timer.Start()
        opens()
        timer.Dispose()
        Assert.True(done, "no window opened")
    End Sub

    ''' <summary>
    ''' The text of a message box, read from the string fields of its form.
    ''' </summary>
    Function MessageText(ByVal box As Form) As String
        Return String.Join(vbLf, box.GetType.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public) _
            .Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(box))))
    End Function

    ''' <summary>
    ''' Shows the main window the way the program starts: behind the evaluation notice, which is
    ''' closed here and whose text is returned.
    ''' </summary>
    Function ShowMain(ByRef notice As String) As frmMain
        Dim main As New frmMain
        Dim text As String = Nothing
        WithModal(Sub() main.Show(), Sub(box)
                                         text = box.Text & vbLf & MessageText(box)
                                         box.Close()
                                     End Sub)
        notice = text
        Return main
    End Function

    ''' <summary>
    ''' A mouse click on a control, through its Click event.
    ''' </summary>
    Sub ClickOn(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Reads a private field of one of the program's forms.
    ''' </summary>
    Function Field(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(owner)
    End Function

End Module
