Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The installer's own default form instances (My.Forms inside BrareLia), its buttons, and answers to
''' its message boxes (under Mono a MessageBox is a managed Form with its text in msgbox_text).
''' </summary>
Module Wizard
    ReadOnly forms As Object = GetType(BrareLia.Screen1).Assembly.GetType("BrareLia.My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
    Dim answering As Timer

    Function Page(name As String) As Form
        Return CallByName(forms, name, CallType.Get)
    End Function

    Sub Click(form As Form, button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Answers the coming message boxes in turn with these buttons, and any further box with its first
    ''' button, so that a box no test looked for shows in the returned texts instead of blocking.
    ''' </summary>
    Function Answer(ParamArray buttons() As String) As List(Of String)
        Dim texts As New List(Of String)
        answering?.Dispose()
        answering = New Timer With {.Interval = 50}
        AddHandler answering.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name = "MessageBoxForm" AndAlso box.Tag Is Nothing Then
                        box.Tag = "answered"
                        texts.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        Dim reply = If(texts.Count <= buttons.Length, buttons(texts.Count - 1), Nothing)
                        box.Controls.OfType(Of Button).First(Function(b) reply Is Nothing OrElse b.Text.Replace("&", "") = reply).PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        answering.Start()
        Return texts
    End Function

    ''' <summary>Types the text into the coming input box (InputBox) and presses its OK.</summary>
    Sub TypeIn(text As String)
        Dim typing As New Timer With {.Interval = 50}
        AddHandler typing.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType() Is GetType(Form) AndAlso box.Controls.OfType(Of TextBox).Any() Then
                        typing.Dispose()
                        box.Controls.OfType(Of TextBox).First().Text = text
                        box.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        typing.Start()
    End Sub

    ''' <summary>Disposes every default instance, so the next use builds it afresh as at the program's start.</summary>
    Sub Reset()
        answering?.Dispose()
        For Each name In {"Screen1", "Screen2", "Screen3", "screen4"}
            CallByName(forms, name, CallType.Set, New Object() {Nothing})
        Next
    End Sub
End Module
