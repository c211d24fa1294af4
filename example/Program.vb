'Example host: a Form sized to the control, showing one UserControl1.
Module Program

    Sub Main()
        Dim form As New Form With {.ClientSize = New Size(1098, 574), .Text = "UserControl1"}
        form.Controls.Add(New ControlComponent3Brinetor.UserControl1())
        Application.Run(form)
    End Sub

End Module
