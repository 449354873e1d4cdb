' Forms under Mono share one message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs an action that may show message boxes and closes each one as a user would, returning the
''' text of each. Under Mono a message box is a modal form in Application.OpenForms; a Forms timer
''' on the test's thread ticks during its modal loop.
''' </summary>
Module Mensajes
    Function CierraMensajes(accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        Using reloj As New Timer With {.Interval = 200}
            AddHandler reloj.Tick,
                Sub()
                    For Each caja In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                        ' The message is held in a field of Mono's message box form.
                        textos.Add(String.Join(" ", caja.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                            Where(Function(c) c.FieldType Is GetType(String)).Select(Function(c) CStr(c.GetValue(caja)))))
                        caja.Close()
                    Next
                End Sub
            reloj.Start()
            accion()
        End Using
        Return textos
    End Function
End Module
