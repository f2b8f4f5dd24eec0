Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the main form as a user would: shows it, answers its modal dialogs and raises the
' events that have no PerformClick.
Friend Module Ui

    Function OpenMainForm() As MainForm
        Dim form As New MainForm()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Runs an action that opens a modal dialog and hands the dialog's form to answer, which
    ''' must close it.
    ''' </summary>
    Sub WithDialog(ByVal act As Action, ByVal answer As Action(Of Form))
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                       If dialog IsNot Nothing Then
                                           timer.Stop()
                                           answer(dialog)
                                       End If
                                   End Sub
            timer.Start()
            act()
        End Using
    End Sub

    ''' <summary>The text of the message box that act shows.</summary>
    Function MessageOf(ByVal act As Action) As String
        Dim text As String = Nothing
        WithDialog(act, Sub(box)
                            text = Member(box, "msgbox_text")
                            box.DialogResult = DialogResult.OK
                        End Sub)
        Return text
    End Function

    ''' <summary>A private field of target or of one of its base classes.</summary>
    Function Member(ByVal target As Object, ByVal name As String) As Object
        Return Hidden(target, Function(type) type.GetField(name, Flags)).GetValue(target)
    End Function

    ''' <summary>Calls a private or protected method of target or of one of its base classes.</summary>
    Sub Invoke(ByVal target As Object, ByVal name As String, ParamArray args() As Object)
        Hidden(target, Function(type) type.GetMethod(name, Flags)).Invoke(target, args)
    End Sub

    Private Const Flags = BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly

    Private Function Hidden(ByVal target As Object, ByVal find As Func(Of Type, Object)) As Object
        Dim type = target.GetType()
        Do Until find(type) IsNot Nothing
            type = type.BaseType
        Loop
        Return find(type)
    End Function

End Module
