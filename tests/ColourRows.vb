<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What both panels share: two kernel colour rows whose choices and palette edits the panel hands on.
Module ColourRows
    Function Names(ByVal row As Control) As Object()
        Return row.Controls.OfType(Of ComboBox)().Single().Items.Cast(Of Object)().ToArray()
    End Function

    Sub AssertHandsOn(ByVal row1 As Control, ByVal row2 As Control, ByVal log As List(Of String))
        Dim rows = {row1, row2}
        For i = 1 To 2
            log.Clear()
            rows(i - 1).Controls.OfType(Of ComboBox)().Single().SelectedIndex = 2
            Assert.Equal({"Setting" & i & "Changed"}, log)

            ' The palette edit opens a ColorDialog, which the timer cancels.
            log.Clear()
            Dim closer As New Timer With {.Interval = 300}
            AddHandler closer.Tick, Sub()
                                        closer.Stop()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            f.Close()
                                        Next
                                    End Sub
            closer.Start()
            rows(i - 1).Controls.OfType(Of Button)().Single().PerformClick()
            Assert.Equal({"BeginPalette" & i & "Changed", "EndPalette" & i & "Changed"}, log)
        Next
    End Sub
End Module
