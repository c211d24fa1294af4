' Stand-in for the serial port (a device), compiled into the library where it is not built
' on Windows: Mono leaves SerialPort.ParityReplace unimplemented, so the real port would stop
' UserControl1 from being created. It keeps the values the designer sets and does nothing more.
Namespace Global.System.IO.Ports

    Friend Class SerialPort
        Inherits System.ComponentModel.Component

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property DtrEnable As Boolean
        Public Property ParityReplace As Byte
    End Class

End Namespace
