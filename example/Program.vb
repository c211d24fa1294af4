'Example host: a Form sized to the control, showing one UserControl1.
Module Program

    Sub Main()
        Dim panel As New ControlComponent3Brinetor.UserControl1()
        Dim form As New Form With {.ClientSize = panel.Size, .Text = "UserControl1"}
        form.Controls.Add(panel)
        Application.Run(form)
    End Sub

End Module
