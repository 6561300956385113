Imports System.Reflection

' WinForms under Mono keeps to one thread at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user does: the launcher, its buttons, keys and clicks, and
''' the modal windows they open.
''' </summary>
Module Ui
    Private ReadOnly started As New Lazy(Of JalbeVo.frmmain)(
        Function()
            Dim launcher As New JalbeVo.frmmain
            Modals(Sub() launcher.Show())
            Return launcher
        End Function)

    ''' <summary>The launcher, started once past its trial status dialog.</summary>
    Function Launcher() As JalbeVo.frmmain
        Return started.Value
    End Function

    ''' <summary>Clicks a launcher button and returns the window it opened.</summary>
    Function Open(ByVal button As Button, ByVal window As String) As Form
        button.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms(window)
    End Function

    ''' <summary>A calculator on a window's tab, with its tab brought to the front.</summary>
    Function Tab(ByVal window As Form, ByVal calculator As String) As Control
        Dim found As Control = window.Controls.Find(calculator, True)(0)
        Dim page As TabPage = DirectCast(found.Parent, TabPage)
        DirectCast(page.Parent, TabControl).SelectedTab = page
        Application.DoEvents()
        Return found
    End Function

    Function Find(Of T As Control)(ByVal root As Control, ByVal name As String) As T
        Return DirectCast(root.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Types each character into the box through its KeyPress handling; what is not swallowed
    ''' goes into the box, and Enter is only passed on.
    ''' </summary>
    Sub Type(ByVal box As TextBox, ByVal keys As String)
        Dim onKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each key As Char In keys
            Dim e As New KeyPressEventArgs(key)
            onKeyPress.Invoke(box, {e})
            If Not e.Handled AndAlso e.KeyChar <> vbCr Then box.AppendText(e.KeyChar)
        Next
    End Sub

    ''' <summary>Sets the box's text as a user would type it.</summary>
    Sub Fill(ByVal box As TextBox, ByVal text As String)
        box.Clear()
        Type(box, text)
    End Sub

    ''' <summary>
    ''' Runs action, answering the modal windows it opens in turn with answers and closing any
    ''' further ones, and returns the texts those windows showed.
    ''' </summary>
    Function Modals(ByVal action As Action, ByVal ParamArray answers() As DialogResult) As String
        Dim seen As New Text.StringBuilder
        Dim answered As New List(Of Form)
        Using watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick,
                Sub()
                    For Each window As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                        If Not window.Modal Then Continue For
                        If Not answered.Contains(window) Then
                            seen.AppendLine(Texts(window))
                            answered.Add(window)
                            If answered.Count <= answers.Length Then window.DialogResult = answers(answered.Count - 1)
                        ElseIf answered.IndexOf(window) >= answers.Length Then
                            ' Closed a tick after it was seen, once it has drawn itself.
                            window.Close()
                        End If
                    Next
                End Sub
            watch.Start()
            action()
        End Using
        Return seen.ToString()
    End Function

    ' Mono's message box draws its text rather than holding it in a control.
    Private Function Texts(ByVal shown As Control) As String
        Dim message As FieldInfo = shown.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim all As String = If(message Is Nothing, shown.Text, CStr(message.GetValue(shown)))
        For Each child As Control In shown.Controls
            all &= vbLf & Texts(child)
        Next
        Return all
    End Function
End Module
