' Module1 is shared state and the forms want one thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Puts Module1's inputs back to the values it starts with and opens the main window as the
''' program does, so each test sets only what it changes.
''' </summary>
Friend Module Footing

    Sub Defaults()
        B = 2 : L = 3 : d = 0 : alpha = 0
        phi = 30 : coh = 5 : gam_u = 20 : gam_l = 20 : E_mod = 50 : Pois = 0.3
        beta = 0 : S = 999 : Qsur = 0 : H_rock = 999 : Hw = 999
        V = 1000 : Hx = 0 : Hy = 0 : Mx = 0 : Module1.My = 0 : xP = 0 : yP = 0
    End Sub

    Function OpenMain() As Form1
        Dim main As New Form1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Opens the main window on the default inputs with the given changes made first.</summary>
    Function NormalReport(ByVal changes As Action) As String
        Defaults()
        changes()
        Using main As Form1 = OpenMain()
            main.RadioButtonOutputNormal.Checked = True
            Return main.textboxResults.Text
        End Using
    End Function

    ''' <summary>
    ''' Clicks a button of the main window that opens a modal dialog, and works the dialog from a
    ''' timer once it is shown, as a user would.
    ''' </summary>
    Sub WhileShown(Of T As Form)(ByVal button As Button, ByVal work As Action(Of T))
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                       If dialog IsNot Nothing AndAlso dialog.Visible Then
                                           timer.Stop()
                                           work(dialog)
                                       End If
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Types the text into a box of an open dialog, as a user would, and answers each warning that
    ''' it brings up with OK. Returns how many warnings there were.
    ''' </summary>
    Function TypeAnsweringWarnings(ByVal box As TextBox, ByVal text As String) As Integer
        Dim warnings As Integer = 0
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each warning As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Text = "Προσοχή").ToList()
                                           warnings += 1
                                           warning.Close()
                                       Next
                                   End Sub
            timer.Start()
            box.Text = text
        End Using
        Return warnings
    End Function

End Module
