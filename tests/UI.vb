Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives Windows Forms controls the way a user's input would.
Module UI
    ' Calls a control's protected On... method, which raises the event its handlers listen to.
    Sub Raise(ByVal target As Object, ByVal onMethod As String, Optional ByVal e As EventArgs = Nothing)
        target.GetType().GetMethod(onMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ' Makes a window and shows it, as the program does.
    Function Shown(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Return form
    End Function

    ' Closes every open window, which frees the slots the windows keep for themselves.
    Sub CloseAllForms()
        For Each form In Application.OpenForms.Cast(Of Form).ToList
            form.Close()
        Next
    End Sub

    ' Runs action; each modal window (a dialog or a message box) that opens meanwhile is handed to
    ' answer. Returns the titles of the windows answered.
    Function AnswerDialogs(ByVal answer As Action(Of Form), ByVal action As Action) As List(Of String)
        Dim known As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim answered As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If Not known.Contains(f) AndAlso f.Modal Then
                                               known.Add(f)
                                               answered.Add(f.Text)
                                               answer(f)
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return answered
    End Function
End Module
