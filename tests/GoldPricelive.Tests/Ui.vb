Imports Gold_Price_live

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Opens the program's windows as it opens them, and closes the message boxes a click shows.
Friend Module Ui

    ' The main window, through the default instance that Form2 reads, shown as the program shows it.
    Function OpenForm1() As Form1
        Dim main As Form1 = Gold_Price_live.My.MyProject.Forms.Form1
        main.Show()
        Return main
    End Function

    Function OpenForm2() As Form2
        OpenForm1().btnCalculator.PerformClick()
        Return Gold_Price_live.My.MyProject.Forms.Form2
    End Function

    Function OpenForm3() As Form3
        OpenForm1().btnAddAccount.PerformClick()
        Return Gold_Price_live.My.MyProject.Forms.Form3
    End Function

    ' Runs the action, closes each MsgBox it shows, and returns their captions.
    Function Captions(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                            seen.Add(box.Text)
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return seen
    End Function

    Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub
End Module
