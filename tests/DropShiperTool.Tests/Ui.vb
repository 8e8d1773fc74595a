Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives frmMain as a user does: through its own controls and their events. The form's private
''' steps are reached by reflection only where a user's way in is out of reach in a test.
''' </summary>
Friend Module Ui
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Function OpenForm() As DropShiperTool.frmMain
        Dim form As New DropShiperTool.frmMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The form with its main menu showing, as after the start button.</summary>
    Function OpenMenu() As DropShiperTool.frmMain
        Dim form = OpenForm()
        form.tlpHatchala.Visible = False
        form.tlpMenu.Visible = True
        Return form
    End Function

    Function Raise(target As Object, method As String, ParamArray args() As Object) As Object
        Dim found = target.GetType().GetMethods(Hidden).First(Function(m) m.Name = method AndAlso m.GetParameters().Length = args.Length)
        Return found.Invoke(target, args)
    End Function

    Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Sub ClickLink(link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    Sub PressEnter(box As Control)
        Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>True when the box lets the typed character through.</summary>
    Function Accepts(box As Control, typed As Char) As Boolean
        Dim e As New KeyPressEventArgs(typed)
        Raise(box, "OnKeyPress", e)
        Return Not e.Handled
    End Function

    ''' <summary>Keeps the window alive until the condition holds, for ten seconds at most.</summary>
    Sub WaitFor(condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(10)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Runs the action, closing each message box it opens; returns their texts.</summary>
    Function ClosingMessages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box)))
                    box.Close()
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return texts
    End Function
End Module
