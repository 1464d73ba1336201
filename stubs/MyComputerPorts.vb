' Stand-in for My.Computer.Ports.SerialPortNames of Visual Basic's runtime, compiled into the program:
' under Mono that member lists /dev/ttyS0 and the like and never a COM name.
Namespace My

    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property Ports As New SerialPorts

        Public Class SerialPorts

            ''' <summary>
            ''' Each /dev/ttyS&lt;n&gt; under the PC's name for it, COM&lt;n+1&gt;.
            ''' </summary>
            Public ReadOnly Property SerialPortNames As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
                Get
                    Return System.IO.Directory.GetFiles("/dev", "ttyS*").Select(Function(f) "COM" & (CInt(f.Substring(9)) + 1)).ToList().AsReadOnly()
                End Get
            End Property
        End Class
    End Class
End Namespace
