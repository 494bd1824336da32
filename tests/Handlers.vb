<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Calls a form's own event handlers, as a click or a text change would, and gives each test
''' fresh settings.
''' </summary>
Public Module Handlers

    ''' <summary>Runs the handler named, public or private, with no sender and empty event args.</summary>
    Public Sub Raise(ByVal target As Object, ByVal handler As String)
        target.GetType().GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or
            Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Returns every user setting to its default, as a first start would find them.</summary>
    Public Sub FreshSettings()
        ValvoRo.My.MySettings.Default.Reset()
    End Sub

End Module
