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

    ''' <summary>Removes the saved user settings, as a first start would find them.</summary>
    Public Sub FreshSettings()
        ' Mono keeps the test run's user.config in LocalApplicationData\<company>\ValvoRo.Tests_<hash>.
        Dim data = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        For Each company In If(IO.Directory.Exists(data), IO.Directory.GetDirectories(data), New String() {})
            For Each folder In IO.Directory.GetDirectories(company, "ValvoRo.Tests*")
                IO.Directory.Delete(folder, True)
            Next
        Next
        ValvoRo.My.MySettings.Default.Reload()
    End Sub

End Module
