' The windows are the fields of one module, so the tests share them and run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Programma
    ''' <summary>Starts the program once for all tests, as Sub Main does before its message loop.</summary>
    Sub Zapustit()
        If RunProj Is Nothing Then Zapusk.Nachat()
    End Sub
End Module
