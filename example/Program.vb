' Example host: a form with both panels, given a kernel and a button's Raise mask, that writes each
' event the panels raise to standard output.
Module Program
    Sub Main()
        ' One kernel goes to both panels through SetKernel, so both read the same palette of named
        ' colours.
        Dim kernel As New LMHypKernelWrp11.CLMKernel()
        Dim button As New LibButton With {.Raise = New LMWebCreatorKernelRes11.SrcMask()}
        ' These two locations stack the panels 125 pixels apart inside the 300 by 300 client area.
        Dim standard As New UCButLibStandard With {.Location = New Point(5, 5)}
        Dim picto As New UCButLibPicto With {.Location = New Point(5, 130)}
        standard.SetKernel(kernel)
        standard.SetPreviewData(button.Raise)
        picto.SetKernel(kernel)
        picto.SetPreviewData(button.Raise)

        AddHandler standard.SettingChanged, Sub() Console.WriteLine("Standard.SettingChanged")
        AddHandler standard.Setting1Changed, Sub() Console.WriteLine("Standard.Setting1Changed")
        AddHandler standard.Setting2Changed, Sub() Console.WriteLine("Standard.Setting2Changed")
        AddHandler standard.BeginPalette1Changed, Sub() Console.WriteLine("Standard.BeginPalette1Changed")
        AddHandler standard.BeginPalette2Changed, Sub() Console.WriteLine("Standard.BeginPalette2Changed")
        AddHandler standard.EndPalette1Changed, Sub() Console.WriteLine("Standard.EndPalette1Changed")
        AddHandler standard.EndPalette2Changed, Sub() Console.WriteLine("Standard.EndPalette2Changed")
        AddHandler picto.SettingChanged, Sub() Console.WriteLine("Picto.SettingChanged")
        AddHandler picto.IconChanged, Sub(idx As Integer) Console.WriteLine("Picto.IconChanged " & idx)
        ' The index arrives ByRef; this handler leaves it unchanged, and the Picto tests expect an
        ' unchanged index to keep the current icon without further events.
        AddHandler picto.UseRaisedIcon, Sub(ByRef idx As Integer) Console.WriteLine("Picto.UseRaisedIcon " & idx)
        AddHandler picto.Setting1Changed, Sub() Console.WriteLine("Picto.Setting1Changed")
        AddHandler picto.Setting2Changed, Sub() Console.WriteLine("Picto.Setting2Changed")
        AddHandler picto.BeginPalette1Changed, Sub() Console.WriteLine("Picto.BeginPalette1Changed")
        AddHandler picto.BeginPalette2Changed, Sub() Console.WriteLine("Picto.BeginPalette2Changed")
        AddHandler picto.EndPalette1Changed, Sub() Console.WriteLine("Picto.EndPalette1Changed")
        AddHandler picto.EndPalette2Changed, Sub() Console.WriteLine("Picto.EndPalette2Changed")

        Dim form As New Form With {.Text = "Button library panels", .ClientSize = New Size(300, 300)}
        form.Controls.AddRange(New Control() {standard, picto})
        ' Application.Run blocks until the form closes, so the handlers attached above print every
        ' event raised meanwhile.
        Application.Run(form)
    End Sub
End Module
