Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would. Every form a test opens is closed after it, and
''' the modal message boxes the handlers show are read and closed by Answering.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>
    ''' Runs the action while a timer on the same thread reads and closes each message box it shows;
    ''' returns their texts in order.
    ''' </summary>
    Protected Shared Function Answering(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible AndAlso answered.Add(box) Then
                            texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                            box.Close()
                        End If
                    Next
                End Sub
            closer.Start()
            action()
        End Using
        Return texts
    End Function

    Protected Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Raises an event as a mouse click raises it, for what has no PerformClick: a label's Click, a
    ''' status strip's ItemClicked.
    ''' </summary>
    Protected Shared Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal args As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    Protected Shared Sub ClickLabel(ByVal label As Label)
        Raise(label, "OnClick", EventArgs.Empty)
    End Sub

    Protected Shared Function Opened(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().Where(Function(f) f.Visible).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
