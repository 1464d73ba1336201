' Stand-in for AG_load.exe, the scanner maker's loader of a scan program into the scanner, a device
' program that can't be had here. The first of the comma-separated arguments is the program file;
' it is loaded into the scanner's stand-in, the file apparaat.agx in the working folder.
Module AG_load

    Sub Main(ByVal args() As String)
        IO.File.Copy(String.Join(" ", args).Split(","c)(0), "apparaat.agx", True)
    End Sub
End Module
