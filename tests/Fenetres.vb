Imports System.Reflection

''' <summary>Drives the windows in the test's own thread, as their user would.</summary>
Module Fenetres
    ''' <summary>
    ''' Runs the action while a timer closes each message box that it opens, then returns
    ''' their texts. With until given, the timer also runs it on each tick till it is True.
    ''' </summary>
    Function Boites(ByVal action As Action, Optional ByVal jusqua As Func(Of Boolean) = Nothing) As List(Of String)
        Dim textes As New List(Of String)
        Dim limite As Date = Date.Now.AddSeconds(30)
        Using minuteur As New Timer With {.Interval = 200}
            AddHandler minuteur.Tick,
                Sub()
                    For Each boite In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        textes.Add(CStr(boite.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite)))
                        boite.Close()
                    Next
                    If jusqua IsNot Nothing AndAlso jusqua() Then
                        minuteur.Stop()
                    ElseIf Date.Now > limite Then
                        ' What never comes: the windows close, so the test fails instead of waiting.
                        minuteur.Stop()
                        For Each fenetre In Application.OpenForms.Cast(Of Form).ToList()
                            fenetre.Close()
                        Next
                    End If
                End Sub
            minuteur.Start()
            action()
            Application.DoEvents()
        End Using
        Return textes
    End Function
End Module
